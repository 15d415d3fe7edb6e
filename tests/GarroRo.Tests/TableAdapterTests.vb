' Integration tests that drive the typed table adapters against the database started by the
' SqlServerStandIn fixture and check the results with direct SQL through _server.Query. As an
' IClassFixture, one server is shared by every test in the class, so rows written by one test stay
' visible to the others. Adapters whose parameter lists are long are called by reflection, with
' Arguments numbering each value. InsertAndUpdate inserts with values numbered 1, finds the key by
' MAX, then updates to values numbered 2.
Imports System.Linq
Imports System.Reflection
Imports GarroRo.AdditionalInfoDataTableAdapters
Imports GarroRo.FreeSubjDtDataTableAdapters
Imports GarroRo.RepItemHDDataTableAdapters
Imports GarroRo.UsersDataTableAdapters

Public Class TableAdapterTests
    Implements IClassFixture(Of SqlServerStandIn)

    Private ReadOnly _server As SqlServerStandIn

    Public Sub New(server As SqlServerStandIn)
        _server = server
    End Sub

    <Fact>
    Public Sub FreeSubjDtInsertsUpdatesAndDeletes()
        Dim adapter As New FreeSubjDtTableAdapter()
        ' Insert returns the affected row count, not the new key, so the key is read back from
        ' GetData.
        Assert.Equal(1, adapter.Insert("S1", "Ali", Nothing, "f1", Nothing, Nothing))
        Dim table = adapter.GetData()
        Dim row = table.Select("FreeSubjSer = 'S1'").Single()
        Dim ser = CLng(row("SER"))
        ' The local dataset seeds SER at -1 and counts down, so a positive SER shows the value was
        ' assigned by the database.
        Assert.True(ser > 0)
        Assert.True(row.IsNull("LName"))

        row("LName") = "Rezaei"
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal("Rezaei", _server.Query("SELECT LName FROM FreeSubjDt WHERE SER = " & ser).Rows(0)(0))

        Dim stale = adapter.GetData()
        _server.Query("UPDATE FreeSubjDt SET FName = 'Changed' WHERE SER = " & ser)
        stale.Rows.Find(ser)("FreeField1") = "f2"
        ' The stale copy was read before FName changed behind its back. If the adapter's update
        ' then affects zero rows, DataAdapter reports that as DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() adapter.Update(stale))

        ' Delete takes the original values, so FName must be the changed value written above. The
        ' final empty check assumes no other test leaves FreeSubjDt rows.
        Assert.Equal(1, adapter.Delete(ser, "S1", "Changed", "Rezaei", "f1", Nothing, Nothing))
        Assert.Empty(adapter.GetData().Rows)
    End Sub

    <Fact>
    Public Sub AdditionalInfoInsertsAndUpdates()
        Dim adapter As New AdditionalInfoTableAdapter()
        Dim inserted = InsertAndUpdate(adapter, "AdditionalInfo", "Ser", Nothing)
        Dim row = _server.Query("SELECT * FROM AdditionalInfo WHERE Ser = " & inserted).Rows(0)
        Assert.Equal("TableName-2", row("TableName"))
        Assert.Equal(2D, CDec(row("TxtNum1")))
        Assert.Equal(New Date(2024, 1, 2), row("TxtDate1"))
    End Sub

    <Fact>
    Public Sub RepItemHDInsertsAndUpdatesThroughBothOverloads()
        Dim adapter As New RepItemHDTableAdapter()
        ' Overloads are ranked by parameter count, so the full Update is the one with the most
        ' parameters and the short one, below, is the second.
        Dim full = adapter.GetType().GetMethods().Where(Function(m) m.Name = "Update").OrderByDescending(Function(m) m.GetParameters().Length).First()
        Dim inserted = InsertAndUpdate(adapter, "RepItemHD", "Ser", full)
        Dim row = _server.Query("SELECT * FROM RepItemHD WHERE Ser = " & inserted).Rows(0)
        Assert.Equal("RepName-2", row("RepName"))
        Assert.Equal(2.0, row("TMargin"))
        Assert.Equal(New Byte() {2}, row("SourceRPT"))

        Dim shortUpdate = adapter.GetType().GetMethods().Where(Function(m) m.Name = "Update").OrderByDescending(Function(m) m.GetParameters().Length).ElementAt(1)
        ' New values numbered 3 and originals numbered 2 match the row as the full update left it.
        Dim values = Arguments(shortUpdate, 3, 2, inserted)
        Assert.Equal(1, shortUpdate.Invoke(adapter, values))
        Assert.Equal("RepName-3", _server.Query("SELECT RepName FROM RepItemHD WHERE Ser = " & inserted).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub UsersInsertsAndUpdates()
        Dim adapter As New UsersTableAdapter()
        Dim insert = adapter.GetType().GetMethod("Insert")
        Assert.Equal(1, insert.Invoke(adapter, Arguments(insert, 1, 1, 0)))
        Dim update = adapter.GetType().GetMethods().Single(Function(m) m.Name = "Update" AndAlso m.GetParameters().Length > 4)
        Dim values = Arguments(update, 2, 1, 0)
        ' The first parameter is set back to the inserted "UserName-1" so the update targets that
        ' row, which is then found by UserName.
        values(0) = "UserName-1"
        Assert.Equal(1, update.Invoke(adapter, values))
        Dim row = _server.Query("SELECT * FROM Users WHERE UserName = 'UserName-1'").Rows(0)
        Assert.Equal("Password-2", row("Password"))
        Assert.Equal("IsRole-2", row("IsRole"))
        Assert.Equal(2L, row("Confirmlevel"))
        Assert.True(row.IsNull("Job") = False)
    End Sub

    ''' <summary>Inserts a row, then updates it through the given (or the only full) Update.</summary>
    Private Function InsertAndUpdate(adapter As Object, table As String, key As String, update As MethodInfo) As Long
        Dim insert = adapter.GetType().GetMethod("Insert")
        Assert.Equal(1, insert.Invoke(adapter, Arguments(insert, 1, 1, 0)))
        ' The key is taken as the largest key in the table, which relies on the new row having the
        ' highest key and on no concurrent inserts.
        Dim ser = CLng(_server.Query("SELECT MAX(" & key & ") FROM " & table).Rows(0)(0))
        If update Is Nothing Then update = adapter.GetType().GetMethods().Single(Function(m) m.Name = "Update")
        ' Originals are numbered 1, like the values just inserted, so Original_ parameters match
        ' the stored row. New values are numbered 2.
        Assert.Equal(1, update.Invoke(adapter, Arguments(update, 2, 1, ser)))
        Return ser
    End Function

    ''' <summary>
    ''' A value for each parameter of an Insert or Update: new values numbered newValue, Original_
    ''' values numbered originalValue, and the key where the parameter is Ser or Original_Ser.
    ''' </summary>
    Private Shared Function Arguments(method As MethodInfo, newValue As Integer, originalValue As Integer, ser As Long) As Object()
        Return method.GetParameters().Select(Function(p)
                                                 ' The Original_ prefix is stripped, so the new and
                                                 ' original parameters of one column share a base
                                                 ' name. For example, Original_RepName with
                                                 ' originalValue 1 gives "RepName-1".
                                                 Dim name = p.Name.Replace("Original_", "")
                                                 If name = "Ser" Then Return CObj(ser)
                                                 Dim n = If(p.Name.StartsWith("Original_"), originalValue, newValue)
                                                 ' Nullable parameters are unwrapped so that, for
                                                 ' example, an Integer? still takes the numeric path.
                                                 Dim type = If(Nullable.GetUnderlyingType(p.ParameterType), p.ParameterType)
                                                 If type Is GetType(String) Then Return name & "-" & n
                                                 If type Is GetType(Byte()) Then Return New Byte() {CByte(n)}
                                                 If type Is GetType(Date) Then Return New Date(2024, 1, n)
                                                 ' Booleans are True only for number 1, so an update
                                                 ' numbered 2 flips a value inserted as True.
                                                 If type Is GetType(Boolean) Then Return n = 1
                                                 Return Convert.ChangeType(n, type)
                                             End Function).ToArray()
    End Function
End Class
