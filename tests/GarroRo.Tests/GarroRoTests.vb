' Unit tests for GarroRo helpers that need no database: Pattern parsing, code-page conversion,
' date formatting, Excel XML export, and an XML round trip of each listed typed dataset. The
' dataset theory builds one row with SampleValue and checks any generated FindBy lookup. It then
' writes the dataset with its schema and reads it into a fresh instance of the same type. The
' conversion test switches the thread culture and restores it in Finally, so the other tests keep
' their own culture.
Imports System.Globalization
Imports System.Linq
Imports System.Threading

Public Class GarroRoTests

    <Fact>
    Public Sub PatternSourceReadsEachSection()
        Dim p As New Pattern()
        ' Each @X: section is read independently. Per the assertions, the letters of @F give field
        ' patterns by position, @M gives add/update/delete flags, @K gives key patterns by
        ' position, and @P gives instance, node and id in that order.
        p.Source = "@K:<EOC>@H:<Title>@M:<A-D>@F:<EXRH>@I:<a>,<bc>@O:<x>@P:<12>,<3>,<abc>@D:<1>"
        Assert.Equal("Title", p.Title)
        Assert.True(p.AllowAdd)
        Assert.False(p.AllowUpdate)
        Assert.True(p.AllowDelete)
        Assert.Equal(Pattern.E_FieldPattern.EnableFld, p(0))
        Assert.Equal(Pattern.E_FieldPattern.NotDefineFld, p(1))
        Assert.Equal(Pattern.E_FieldPattern.RequiredFld, p(2))
        Assert.Equal(Pattern.E_FieldPattern.HiddenFld, p(3))
        Assert.Equal(Pattern.E_KeyPattern.OnceKey, p.KeyPatternInx(1))
        Assert.Equal(Pattern.E_KeyPattern.CauseClearKey, p.KeyPatternInx(2))
        Assert.Equal("a", p.InputValue(0))
        Assert.Equal("bc", p.InputValue(1))
        Assert.Equal("x", p.OutputValue(0))
        Assert.Equal(12, p.ProcessInstance)
        Assert.Equal(3, p.ProcessNode)
        Assert.Equal("abc", p.ProcessId)
    End Sub

    <Fact>
    Public Sub ConvertorMapsCodePage1256ToIranSystem()
        Dim previous = Thread.CurrentThread.CurrentCulture
        ' Asc depends on the current culture's ANSI code page, so fa-IR is set before any
        ' conversion for the 211 assertion to hold.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("fa-IR")
        Try
            Dim c As New Convertor()
            Assert.Equal(211, Asc("س"))
            ' Whitespace-only input yields an empty string, while converted text comes back padded
            ' with one space on each side.
            Assert.Equal("", c.Convert_WinToIranSystemDos("   "))
            Dim dos = c.Convert_WinToIranSystemDos("آ")
            Assert.Equal(" " & Chr(141) & " ", dos)
            ' The same letter twice gives two different codes, 167 then 168, so each output code
            ' depends on the letter's position and not only on the letter.
            Assert.Equal(" " & Chr(167) & Chr(168) & " ", c.Convert_WinToIranSystemDos("سس"))
            Assert.Equal(" " & Chr(167) & " ", c.Convert_WinToIranSystemDos("س."))
            Assert.Equal("ک", c.SetKeyBroad_Win2KeyBrd("ك"))
            Assert.Equal("ك", c.SetKeyBroad_Keybrd2Win("ک"))
            Dim s As Object = ChrW(&H202B) & "abc"
            ' Convert_2UTF8 receives the value as Object and is checked in place. A string
            ' starting with U+202B must come back unchanged.
            c.Convert_2UTF8(s)
            Assert.Equal(ChrW(&H202B) & "abc", s)
        Finally
            Thread.CurrentThread.CurrentCulture = previous
        End Try
    End Sub

    <Fact>
    Public Sub DateFarsiFormatReversesTheParts()
        Assert.Equal("10/05/1402", DateFarsiFormat.DateFormat("1402/05/10"))
        Assert.Equal("", DateFarsiFormat.DateFormat("  "))
        ' Input without three slash-separated parts gives Nothing, unlike blank input, which gives
        ' an empty string.
        Assert.Null(DateFarsiFormat.DateFormat("05/10"))
    End Sub

    <Fact>
    Public Sub Export2ExcelWritesAWorkbook()
        Dim ds As New DataSet()
        Dim t = ds.Tables.Add("Sheet")
        t.Columns.Add("Name", GetType(String))
        t.Columns.Add("Amount", GetType(Integer))
        t.Rows.Add("a & b", 5)
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
        Call New Export2Excel().ExportExcelWorkBookXML(ds, file)
        Dim xml = System.Xml.Linq.XDocument.Load(file).ToString()
        Assert.Contains("Sheet", xml)
        ' The ampersand must be escaped in the workbook XML, or XDocument.Load above would fail.
        Assert.Contains(">a &amp; b<", xml)
        Assert.Contains(">5<", xml)
        ' Assert.Throws matches the exact type, so the second export to the now-existing file must
        ' raise a plain Exception, not a subclass.
        Assert.Throws(Of Exception)(Sub() Call New Export2Excel().ExportExcelWorkBookXML(ds, file))
    End Sub

    <Theory>
    <InlineData(GetType(UsersData))>
    <InlineData(GetType(UsersInfovwData))>
    <InlineData(GetType(RegLogData))>
    <InlineData(GetType(RepItemHDData))>
    <InlineData(GetType(RepRelationHdvwData))>
    <InlineData(GetType(TableNameData))>
    <InlineData(GetType(UserRolesData))>
    <InlineData(GetType(AdditionalInfoTablesData))>
    <InlineData(GetType(AdditionalInfoSettingvwData))>
    Public Sub TypedDataSetKeepsARowThroughXml(dataSetType As Type)
        Dim ds = CType(Activator.CreateInstance(dataSetType), DataSet)
        Dim table = ds.Tables(0)
        Dim row = table.NewRow()
        For Each column As DataColumn In table.Columns
            ' Auto-increment and read-only columns are left for the table to fill, because
            ' assigning them would throw.
            If Not column.AutoIncrement AndAlso Not column.ReadOnly Then row(column) = SampleValue(column)
        Next
        table.Rows.Add(row)
        Dim finder = table.GetType().GetMethods().FirstOrDefault(Function(m) m.Name.StartsWith("FindBy"))
        If finder IsNot Nothing Then
            ' The FindBy method takes the primary-key values in key order, and it must return this
            ' same row instance rather than an equal one.
            Assert.Same(row, finder.Invoke(table, table.PrimaryKey.Select(Function(k) row(k)).ToArray()))
        End If

        Dim stream As New MemoryStream()
        ' WriteSchema keeps column types in the stream, so the ItemArray comparison below checks
        ' values and their types.
        ds.WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim copy = CType(Activator.CreateInstance(dataSetType), DataSet)
        copy.ReadXml(stream)
        Assert.Equal(1, copy.Tables(table.TableName).Rows.Count)
        Assert.Equal(row.ItemArray, copy.Tables(table.TableName).Rows(0).ItemArray)
    End Sub

    Private Shared Function SampleValue(column As DataColumn) As Object
        Select Case Type.GetTypeCode(column.DataType)
            ' String values are "v" plus the ordinal, cut to MaxLength when one is set. For
            ' example, ordinal 12 with MaxLength 2 gives "v1".
            Case TypeCode.String : Return If(column.MaxLength > 0, Left("v" & column.Ordinal, column.MaxLength), "v" & column.Ordinal)
            Case TypeCode.Boolean : Return True
            Case TypeCode.DateTime : Return New DateTime(2024, 1, 2)
            Case TypeCode.Object : Return New Byte() {1, 2}
            ' Numeric columns get ordinal plus one in their own type, so ordinal 0 of a Decimal
            ' column gives 1D.
            Case Else : Return Convert.ChangeType(column.Ordinal + 1, column.DataType)
        End Select
    End Function
End Class
