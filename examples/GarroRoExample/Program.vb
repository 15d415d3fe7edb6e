Imports GarroRo.FreeSubjDtDataTableAdapters

''' <summary>
''' A caller of GarroRo: inserts two FreeSubjDt rows through the table adapter, whose connection
''' string App.config sets, then reads the table back and prints each row.
''' </summary>
Module Program
    Sub Main()
        Dim adapter As New FreeSubjDtTableAdapter()
        adapter.Insert("1", "Ali", "Rezaei", Nothing, Nothing, Nothing)
        adapter.Insert("1", "Sara", "Ahmadi", Nothing, Nothing, Nothing)
        For Each row As DataRow In adapter.GetData().Rows
            Console.WriteLine("{0} {1} {2}", row("SER"), row("FName"), row("LName"))
        Next
    End Sub
End Module
