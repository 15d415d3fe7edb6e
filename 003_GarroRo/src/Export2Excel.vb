' Writes a DataSet to a file as an Excel XML spreadsheet, with one worksheet per DataTable.
' ExportExcelWorkBookXML handles the target file and owns the StreamWriter. WriteExcelWorkBookXML
' writes the workbook header and the shared styles, then calls WriteExcelWorkSheetXML for each
' table. That method asks GetExcelColumnStyle for each cell's style ID and data type. The style
' IDs returned there must match those declared in the Styles block, and the writer must already be
' open when WriteExcelWorkBookXML is called, since it never closes it.
Imports System.IO
Imports System.Security
Imports Syncfusion.Drawing
Imports Syncfusion.Windows.Forms
Imports Syncfusion.Windows.Forms.Grid.Grouping
Public Class Export2Excel
    Dim FileName As String
    Dim FilePath As String
    Dim _SelectCount As Integer
    Dim _date As Date
    Public Sub ExportExcelWorkBookXML(ByVal dst As DataSet, ByVal ExportPath As String, Optional OverWrite As Boolean = False)

        ' An existing file is deleted only when OverWrite is True; otherwise the method throws
        ' without writing anything.
        If File.Exists(ExportPath) Then
            If OverWrite Then
                File.Delete(ExportPath)
            Else
                Throw New Exception("The file: " & ExportPath & " currently exists." & vbCrLf & "Please modify the 'OverWrite' property to fix this, or delete the file.")
            End If
        End If
        ' The writer is created only after the existence check, so a refused overwrite leaves the
        ' old file untouched; Finally flushes and closes it even when writing fails, keeping
        ' whatever was written so far.
        Dim w As New StreamWriter(ExportPath)
        Try
            WriteExcelWorkBookXML(dst, w)
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            w.Flush()
            w.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes into a writer that the caller opened and still owns; exceptions are shown in a
    ''' message box rather than passed back, so ExportExcelWorkBookXML does not see them.
    ''' </summary>
    Public Sub WriteExcelWorkBookXML(ByVal dst As DataSet, ByRef w As StreamWriter)
        Try
            ' Specify the xml and microsoft Schema's to write
            w.Write("<?xml version=""1.0""?><?mso-application progid=""Excel.Sheet""?>" & vbCrLf)
            w.Write("<Workbook xmlns=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:o=""urn:schemas-microsoft-com:office:office"" xmlns:x=""urn:schemas-microsoft-com:office:excel"" xmlns:ss=""urn:schemas-microsoft-com:office:spreadsheet"" xmlns:html=""http://www.w3.org/TR/REC-html40"">" & vbCrLf)

            w.Write(vbTab & "<ExcelWorkbook xmlns=""urn:schemas-microsoft-com:office:excel""/>" & vbCrLf)

            ' Create styles
            w.Write(vbTab & "<Styles>" & vbCrLf)

            ' Column header style
            w.Write(vbTab & vbTab & "<Style ss:ID=""sColHeader""><Alignment ss:Vertical=""Bottom"" ss:WrapText=""1""/><Borders><Border ss:Position=""Bottom"" ss:LineStyle=""Continuous"" ss:Weight=""1"" ss:Color=""#000000""/><Border ss:Position=""Left"" ss:LineStyle=""Continuous"" ss:Weight=""1"" ss:Color=""#000000""/><Border ss:Position=""Right"" ss:LineStyle=""Continuous"" ss:Weight=""1"" ss:Color=""#000000""/><Border ss:Position=""Top"" ss:LineStyle=""Continuous"" ss:Weight=""1"" ss:Color=""#000000""/></Borders><Font ss:Bold=""1""/></Style>" & vbCrLf)

            ' Default style
            w.Write(vbTab & vbTab & "<Style ss:ID=""Default"" ss:Name=""Normal""><Alignment ss:Vertical=""Bottom""/><Borders/><Font/><Interior/><NumberFormat/><Protection/></Style>" & vbCrLf)

            ' Currency style
            w.Write(vbTab & vbTab & "<Style ss:ID=""sCurrency"" ss:Name=""Currency""><NumberFormat ss:Format=""_(&quot;$&quot;* #,##0.00_);_(&quot;$&quot;* \(#,##0.00\);_(&quot;$&quot;* &quot;-&quot;??_);_(@_)""/></Style>" & vbCrLf)

            ' Style with number as 123,456.00
            w.Write(vbTab & vbTab & "<Style ss:ID=""sNumber"" ss:Name=""Comma""><NumberFormat ss:Format=""_(* #,##0.00_);_(* \(#,##0.00\);_(* &quot;-&quot;??_);_(@_)""/></Style>" & vbCrLf)

            w.Write(vbTab & "</Styles>" & vbCrLf)

            ' Write each table
            Dim tbl As DataTable
            ' Tables are written in collection order, which becomes worksheet order; an empty
            ' DataSet gives a workbook with styles but no worksheet.
            For Each tbl In dst.Tables
                WriteExcelWorkSheetXML(tbl, w)
            Next

            w.Write("</Workbook>")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub WriteExcelWorkSheetXML(ByVal tbl As DataTable, ByRef w As StreamWriter)
        Dim col As DataColumn
        Dim row As DataRow

        ' Create the worksheet
        w.Write(vbTab & "<Worksheet ss:Name=""" & SecurityElement.Escape(tbl.TableName) & """>" & vbNewLine)
        ' The row count includes the header row: a table of 3 columns and 10 rows gives
        ' ExpandedColumnCount 3 and ExpandedRowCount 11.
        w.Write(vbTab & vbTab & "<Table ss:ExpandedColumnCount=""" & tbl.Columns.Count & """ ss:ExpandedRowCount=""" & tbl.Rows.Count + 1 & """ x:FullColumns=""1"" x:FullRows=""1"">" & vbNewLine)

        ' Create a column definition for each column
        For Each col In tbl.Columns
            w.Write(vbTab & vbTab & vbTab & "<Column ss:AutoFitWidth=""1""/>" & vbNewLine)
        Next

        ' Add a bolded header row
        w.Write(vbTab & vbTab & vbTab & "<Row>" & vbNewLine)
        For Each col In tbl.Columns
            ' Escaping keeps characters such as < or & in a column name from breaking the XML.
            w.Write(vbTab & vbTab & vbTab & vbTab & "<Cell ss:StyleID=""sColHeader""><Data ss:Type=""String"">" & SecurityElement.Escape(col.ColumnName) & "</Data></Cell>" & vbNewLine)
        Next
        w.Write(vbTab & vbTab & vbTab & "</Row>" & vbNewLine)

        ' Create rows and cells
        For Each row In tbl.Rows
            w.Write(vbTab & vbTab & vbTab & "<Row>" & vbNewLine)
            For Each col In tbl.Columns
                ' Style and type come from the column's data type and are looked up again for
                ' every cell; appending an empty string makes a DBNull value empty text before
                ' escaping.
                w.Write(vbTab & vbTab & vbTab & vbTab & "<Cell ss:StyleID=""" & GetExcelColumnStyle(col, "Style") & """><Data ss:Type=""" & GetExcelColumnStyle(col, "Type") & """>" & SecurityElement.Escape(row.Item(col) & "") & "</Data></Cell>" & vbNewLine)
            Next
            w.Write(vbTab & vbTab & vbTab & "</Row>" & vbNewLine)
        Next
        w.Write(vbTab & vbTab & "</Table>" & vbNewLine)

        w.Write(vbTab & "</Worksheet>" & vbNewLine)
    End Sub
    ''' <summary>
    ''' Maps a column's .NET type to a style ID when outputFormat is "Style", or to an ss:Type value
    ''' when it is "Type". The two mappings differ: an Int32 column gets sNumber with type Number, a
    ''' Decimal gets sCurrency with Number, but a Double gets sNumber with type String. Any other
    ''' outputFormat returns Nothing.
    ''' </summary>
    Private Function GetExcelColumnStyle(ByVal col As DataColumn, ByVal outputFormat As String) As String
        If outputFormat = "Style" Then

            Dim colType As String = col.DataType.ToString
            ' numbers and currency
            If colType = "System.Decimal" Then Return ("sCurrency")

            ' memos and texts
            If colType = "System.String" Then Return ("Default")

            ' all other styles will be numeric with standard comma separation
            Return ("sNumber")

        ElseIf outputFormat = "Type" Then

            Dim colType As String = col.DataType.ToString
            ' numbers and currency
            If colType = "System.Decimal" OrElse colType = "System.Int32" Then Return ("Number")

            ' memos and texts
            Return ("String")

        End If
        Return Nothing
    End Function

End Class
