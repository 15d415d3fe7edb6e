' Converts Arabic-script text between single-byte character codes and alternative letter forms.
' The main routine maps each character's code to an output code that depends on its neighbours,
' and it returns the text in reverse order. Two helpers prepend a fixed literal: one does this to
' every String cell of a late-bound table, the other to a single value. Two more swap between
' alternative forms of two letters, and each undoes the other's replacements. No state is shared,
' so the methods can be called in any order.
Option Explicit On

Public Class Convertor

    ''' <summary>
    ''' Walks the padded input from its last character to its first and appends one output code per
    ''' mapped character, so the result is the input reversed. Asc and Chr go through the current
    ''' ANSI code page, so both the Case values and the emitted characters depend on it. A character
    ''' that is not a space and matches no Case adds nothing, so ASCII letters and digits, for
    ''' example, are dropped.
    ''' </summary>
    Public Function Convert_WinToIranSystemDos(ByVal WinStr As String) As String
        ' Whitespace-only input returns "" before any padding, and a Nothing argument throws at
        ' Trim.
        If WinStr.Trim() = "" Then Return ""
        Dim inClass As Integer
        Dim I As Integer
        Dim O As Integer
        Dim k As Integer
        Dim NextChar As Integer
        Dim PrevLen As Integer
        Dim LastChar, LastChar2, LastChar3 As Integer
        Dim TmpString As String
        ' The padding makes the first character visited a space, so inClass starts at 0. It also
        ' makes k-1 lookups near the start see code 32, and the output starts and ends with a
        ' space.
        WinStr = " " & WinStr & " "
        ' The inserted space is copied to the output. It also resets inClass to 0 before "ء" is
        ' handled, and the character after "ء" sees code 32 as its predecessor.
        WinStr = Replace(WinStr, "ء", "ء ")

        O = Len(WinStr)

        ' Worked example: for two characters of code 200, the loop visits a space, 200, 200 and a
        ' space. The later 200 sees inClass 0 and gives 146, the earlier sees 1 and gives 147, so
        ' the result is a space, 146, 147 and a space.
        For k = O To 1 Step -1
            ' PrevLen lets the check after the Select tell whether this character added output;
            ' Len of the still-unset TmpString is 0.
            PrevLen = Len(TmpString)
            Select Case Asc(Mid(WinStr, k, 1))
                ' Cases without an If, such as these, emit one fixed code whatever their
                ' neighbours are.
                Case 198
                    TmpString = TmpString & Chr(142)
                Case 195, 197
                    TmpString = TmpString & Chr(145)
                Case 193, 238, 239
                    TmpString = TmpString & Chr(143)

                ' inClass is 0 when the character handled just before, which is the one after in
                ' the text, was a space or matched no Case. Otherwise it is 1. That choice picks
                ' between the two output codes.
                Case 129
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(148)
                    Else
                        TmpString = TmpString & Chr(149)
                    End If
                Case 138, 203
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(152)
                    Else
                        TmpString = TmpString & Chr(153)
                    End If
                Case 141
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(156)
                    Else
                        TmpString = TmpString & Chr(157)
                    End If
                Case 142, 154
                    TmpString = TmpString & Chr(166)
                Case 144
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(239)
                    Else
                        TmpString = TmpString & Chr(240)
                    End If
                Case 194
                    TmpString = TmpString & Chr(141)
                Case 196, 230
                    TmpString = TmpString & Chr(248)
                Case 236, 237
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(252)
                    Else
                        TmpString = TmpString & Chr(254)
                    End If
                Case 199
                    ' LastChar is the character just before this one in the text. At k = 1, IIf
                    ' reads the character itself, but padding makes that position a space.
                    LastChar = Asc(Mid(WinStr, IIf(k = 1, 1, k - 1), 1))
                    ' This eleven-value set includes the space (32) and 199 itself. The same set
                    ' decides the 170/192/229, 218 and 219 cases.
                    If LastChar = 209 _
                     Or LastChar = 210 _
                     Or LastChar = 142 _
                     Or LastChar = 154 _
                     Or LastChar = 196 _
                     Or LastChar = 230 _
                     Or LastChar = 207 _
                     Or LastChar = 208 _
                     Or LastChar = 143 _
                     Or LastChar = 32 _
                     Or LastChar = 199 _
                     Then
                        TmpString = TmpString & Chr(144)
                    Else
                        ' A preceding 225 is merged with this character into the single code 242,
                        ' and lowering k makes Next skip it. For a space, 225, 199 and a space, k
                        ' = 3 emits 242, Next moves to the space at 1, and the output is a space,
                        ' 242 and a space.
                        If LastChar = 225 Then
                            TmpString = TmpString & Chr(242)
                            k = (k - 1)
                        Else
                            LastChar2 = Asc(Mid(WinStr, IIf(k = 1, 1, k - 1), 1))
                            If LastChar2 = 209 _
                             Or LastChar2 = 210 _
                             Or LastChar2 = 142 _
                             Or LastChar2 = 154 _
                             Or LastChar2 = 196 _
                             Or LastChar2 = 230 _
                             Or LastChar2 = 207 _
                             Or LastChar2 = 208 _
                             Or LastChar2 = 143 _
                             Or LastChar2 = 32 _
                             Or LastChar2 = 199 _
                             Then
                                TmpString = TmpString & Chr(144)
                            Else
                                ' Reached when the preceding code is neither 225 nor in the set.
                                TmpString = TmpString & Chr(145)
                            End If
                        End If
                    End If
                Case 200
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(146)
                    Else
                        TmpString = TmpString & Chr(147)
                    End If
                Case 202
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(150)
                    Else
                        TmpString = TmpString & Chr(151)
                    End If
                Case 205
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(158)
                    Else
                        TmpString = TmpString & Chr(159)
                    End If
                Case 206
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(160)
                    Else
                        TmpString = TmpString & Chr(161)
                    End If
                Case 207
                    TmpString = TmpString & Chr(162)
                Case 204
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(154)
                    Else
                        TmpString = TmpString & Chr(155)
                    End If
                Case 143, 208
                    TmpString = TmpString & Chr(163)
                Case 209
                    TmpString = TmpString & Chr(164)
                Case 210
                    TmpString = TmpString & Chr(165)
                Case 211
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(167)
                    Else
                        TmpString = TmpString & Chr(168)
                    End If
                Case 212
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(169)
                    Else
                        TmpString = TmpString & Chr(170)
                    End If
                Case 213
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(171)
                    Else
                        TmpString = TmpString & Chr(172)
                    End If
                Case 214
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(173)
                    Else
                        TmpString = TmpString & Chr(174)
                    End If
                Case 216
                    TmpString = TmpString & Chr(175)
                Case 217
                    TmpString = TmpString & Chr(224)
                Case 221
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(233)
                    Else
                        TmpString = TmpString & Chr(234)
                    End If
                Case 225
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(241)
                    Else
                        TmpString = TmpString & Chr(243)
                    End If
                Case 227
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(244)
                    Else
                        TmpString = TmpString & Chr(245)
                    End If
                Case 228, 159
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(246)
                    Else
                        TmpString = TmpString & Chr(247)
                    End If
                Case 201, 222
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(235)
                    Else
                        TmpString = TmpString & Chr(236)
                    End If
                Case 223, 152
                    If inClass = 0 Then
                        TmpString = TmpString & Chr(237)
                    Else
                        TmpString = TmpString & Chr(238)
                    End If
                ' With inClass 0 both branches give 249. The set only matters when inClass is 1: a
                ' preceding code in the set gives 251, any other gives 250.
                Case 170, 192, 229
                    LastChar3 = Asc(Mid(WinStr, IIf(k = 1, 1, k - 1), 1))
                    If LastChar3 = 209 _
                     Or LastChar3 = 210 _
                     Or LastChar3 = 142 _
                     Or LastChar3 = 154 _
                     Or LastChar3 = 196 _
                     Or LastChar3 = 230 _
                     Or LastChar3 = 207 _
                     Or LastChar3 = 208 _
                     Or LastChar3 = 143 _
                     Or LastChar3 = 32 _
                     Or LastChar3 = 199 _
                     Then
                        If inClass = 0 Then
                            TmpString = TmpString & Chr(249)
                        Else
                            TmpString = TmpString & Chr(251)
                        End If
                    Else
                        If inClass = 0 Then
                            TmpString = TmpString & Chr(249)
                        Else
                            TmpString = TmpString & Chr(250)
                        End If
                    End If
                ' Four outputs come from two tests, whether the preceding code is in the set and
                ' whether inClass is 0 or 1. For example, after a space and before a mapped
                ' character this gives 228.
                Case 218
                    NextChar = Asc(Mid(WinStr, IIf(k = 1, 1, k - 1), 1))
                    If NextChar = 209 _
                     Or NextChar = 210 _
                     Or NextChar = 142 _
                     Or NextChar = 154 _
                     Or NextChar = 196 _
                     Or NextChar = 230 _
                     Or NextChar = 207 _
                     Or NextChar = 208 _
                     Or NextChar = 143 _
                     Or NextChar = 32 _
                     Or NextChar = 199 _
                     Then
                        If inClass = 0 Then
                            TmpString = TmpString & Chr(225)
                        Else
                            TmpString = TmpString & Chr(228)
                        End If
                    Else
                        If inClass = 0 Then
                            TmpString = TmpString & Chr(226)
                        Else
                            TmpString = TmpString & Chr(227)
                        End If
                    End If
                ' Same four-way choice as 218, using 229, 232, 230 and 231.
                Case 219
                    LastChar = Asc(Mid(WinStr, IIf(k = 1, 1, k - 1), 1))
                    If LastChar = 209 _
                     Or LastChar = 210 _
                     Or LastChar = 142 _
                     Or LastChar = 154 _
                     Or LastChar = 196 _
                     Or LastChar = 230 _
                     Or LastChar = 207 _
                     Or LastChar = 208 _
                     Or LastChar = 143 _
                     Or LastChar = 32 _
                     Or LastChar = 199 _
                     Then
                        If inClass = 0 Then
                            TmpString = TmpString & Chr(229)
                        Else
                            TmpString = TmpString & Chr(232)
                        End If
                    Else
                        If inClass = 0 Then
                            TmpString = TmpString & Chr(230)
                        Else
                            TmpString = TmpString & Chr(231)
                        End If
                    End If
            End Select
            ' Spaces match no Case, so this is where each one is copied. It is also where
            ' inClass is reset to 0, after a space or a character that added nothing.
            If Asc(Mid(WinStr, k, 1)) = 32 Then
                TmpString = TmpString & " "
                inClass = 0
            ElseIf Len(TmpString) > PrevLen Then
                inClass = 1
            Else
                inClass = 0
            End If
        Next k
        Return TmpString
    End Function
    ''' <summary>
    ''' Each non-DBNull cell whose run-time TypeName is "String" gets the literal prefixed, and
    ''' other types are left alone. DT is late bound, so a missing rows, Table.Columns or Item
    ''' member throws at run time. Existing copies are not stripped, so each call adds another.
    ''' </summary>
    Public Sub Convert_DataTable2UTF8DataTable(ByRef DT As Object)
        Dim i, k As Integer
        For i = 0 To DT.rows.count - 1
            For k = 0 To DT.Rows(i).Table.Columns.Count - 1
                If DT.Rows(i).Item(k) IsNot DBNull.Value Then
                    If TypeName(DT.Rows(i).Item(k)) = "String" Then
                        DT.Rows(i).Item(k) = "‫" & DT.Rows(i).Item(k)
                    End If
                End If

            Next
        Next
    End Sub
    ''' <summary>
    ''' Removing every copy before prepending leaves exactly one copy at the front, however often
    ''' this runs. The late-bound replace needs Str to hold a String-like object, and ByRef hands
    ''' the new value back to the caller.
    ''' </summary>
    Public Sub Convert_2UTF8(ByRef Str As Object)
        Str = "‫" & Str.replace("‫", "")
    End Sub
    ''' <summary>
    ''' Other characters pass through unchanged, and a Nothing argument throws at Replace.
    ''' </summary>
    Public Function SetKeyBroad_Keybrd2Win(ByVal InputString As String) As String
        Dim ReturnStr As String = ""
        ReturnStr = InputString
        ReturnStr = ReturnStr.Replace("ک", "ك")
        ReturnStr = ReturnStr.Replace("ي", "ی")
        Return ReturnStr
    End Function
    ''' <summary>
    ''' Reverses the replacements of SetKeyBroad_Keybrd2Win. A round trip through both returns the
    ''' input unchanged only if it held no "ك" or "ی", because those also end up as "ک" and "ي".
    ''' </summary>
    Public Function SetKeyBroad_Win2KeyBrd(ByVal InputString As String) As String
        Dim ReturnStr As String = ""
        ReturnStr = InputString
        ReturnStr = ReturnStr.Replace("ك", "ک")
        ReturnStr = ReturnStr.Replace("ی", "ي")
        Return ReturnStr
    End Function
End Class
