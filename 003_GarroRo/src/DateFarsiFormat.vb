''' <summary>
''' Reverses the first three slash-separated parts, so "a/b/c" becomes "c/b/a"; blank input returns
''' an empty string.
''' </summary>
Public Class DateFarsiFormat
    Public Shared Function DateFormat(ByVal str As String) As String
        Dim StrDate() As String
        If Trim(str) <> "" Then
            StrDate = str.Split("/")
            If StrDate.Length > 2 Then
                Return StrDate(2) + "/" + StrDate(1) + "/" + StrDate(0)
            Else

            End If
        Else
            Return ""
        End If
    End Function
End Class
