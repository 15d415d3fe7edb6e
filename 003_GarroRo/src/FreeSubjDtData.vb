''' <summary>
''' The dataset that FreeSubjDtTableAdapter fills and saves: the table "FreeSubjDt", its columns as
''' the adapter's mapping names them, SER the auto-increment key.
''' </summary>
Public Class FreeSubjDtData
    Inherits DataSet

    Public Sub New()
        DataSetName = "FreeSubjDtData"
        Tables.Add(New FreeSubjDtDataTable())
    End Sub

    Public ReadOnly Property FreeSubjDt() As FreeSubjDtDataTable
        Get
            Return CType(Tables("FreeSubjDt"), FreeSubjDtDataTable)
        End Get
    End Property

    Public Class FreeSubjDtDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("FreeSubjDt")
            Dim ser = Columns.Add("SER", GetType(Long))
            ser.AutoIncrement = True
            ser.AutoIncrementSeed = -1
            ser.AutoIncrementStep = -1
            ser.AllowDBNull = False
            ser.ReadOnly = True
            ser.Unique = True
            Columns.Add("FreeSubjSer", GetType(String)).AllowDBNull = False
            Columns.Add("FName", GetType(String)).AllowDBNull = False
            For Each name In {"LName", "FreeField1", "FreeField2", "FreeField3"}
                Columns.Add(name, GetType(String))
            Next
            PrimaryKey = {ser}
        End Sub
    End Class
End Class
