' Parses a tagged configuration string into screen settings and keeps them for lookup by field
' index, key code or value index. Assigning Source drives everything: it resets the field slots
' and the fallback key slot, then looks for eight tags of the form @X:<...>. From those tags it
' fills the title, the add/update/delete permissions, the per-field and per-key states, the input
' and output value lists, the process numbers and a database server code. The read-only properties
' then turn a caller's field index or key code into a slot of those arrays, and fall back to a
' NotDefine value when the request lies outside them. The remaining properties are plain holders
' that callers may set directly, either after Source or for values the string never carries.
Option Explicit On
Public Class Pattern
    Private m_Source As String
    Private m_Title As String
    Public Enum E_DbServer
        Informix = 0
        Oracle = 1
        MsSql = 2
        Sybase = 3
        DB2 = 4
    End Enum


    Private m_dbserver As E_DbServer

    Private m_AllowAdd As Boolean
    Private m_AllowUpdate As Boolean
    Private m_AllowDelete As Boolean
    Public Enum E_FieldPattern
        DisableFld = 0
        EnableFld = 1
        RequiredFld = 2
        BlankFld = 3
        HiddenFld = 4
        NotDefineFld = 5
    End Enum
    ''' <summary>
    ''' 151 slots, indexes 0 to 150, read through the default FieldPattern property.
    ''' </summary>
    Private m_FieldPattern(150) As E_FieldPattern
    Public Enum E_KeyPattern
        DisableKey = 0
        EnableKey = 1
        OnceKey = 2
        CauseClearKey = 3
        NotUsedKey = 4
        NotDefineKey = 5
    End Enum

    ''' <summary>
    ''' Key codes accepted by KeyPattern, which tests them as ranges. F1 to F12 are 112 to 123, and
    ''' the Shift, Ctrl and Alt function keys add 1000, 2000 and 4000 to those values. Each Ctrl
    ''' navigation key is its Shift counterpart plus 100.
    ''' </summary>
    Public Enum E_KeyValue
        Shift_Insert = 145
        Shift_Delete = 146
        Shift_Home = 136
        Shift_End = 135
        Shift_PageUp = 133
        Shift_PageDown = 134
        Ctrl_Insert = 245
        Ctrl_Delete = 246
        Ctrl_Home = 236
        Ctrl_End = 235
        Ctrl_PageUp = 233
        Ctrl_PageDown = 234
        F1 = 112
        F2 = 113
        F3 = 114
        F4 = 115
        F5 = 116
        F6 = 117
        F7 = 118
        F8 = 119
        F9 = 120
        F10 = 121
        F11 = 122
        F12 = 123
        Alt_F1 = 4112
        Alt_F2 = 4113
        Alt_F3 = 4114
        Alt_F4 = 4115
        Alt_F5 = 4116
        Alt_F6 = 4117
        Alt_F7 = 4118
        Alt_F8 = 4119
        Alt_F9 = 4120
        Alt_F10 = 4121
        Alt_F11 = 4122
        Alt_F12 = 4123
        Ctrl_F1 = 2112
        Ctrl_F2 = 2113
        Ctrl_F3 = 2114
        Ctrl_F4 = 2115
        Ctrl_F5 = 2116
        Ctrl_F6 = 2117
        Ctrl_F7 = 2118
        Ctrl_F8 = 2119
        Ctrl_F9 = 2120
        Ctrl_F10 = 2121
        Ctrl_F11 = 2122
        Ctrl_F12 = 2123
        Shift_F1 = 1112
        Shift_F2 = 1113
        Shift_F3 = 1114
        Shift_F4 = 1115
        Shift_F5 = 1116
        Shift_F6 = 1117
        Shift_F7 = 1118
        Shift_F8 = 1119
        Shift_F9 = 1120
        Shift_F10 = 1121
        Shift_F11 = 1122
        Shift_F12 = 1123
        Ctrl_A = 256 + 9
        Ctrl_B = 256 + 10
        Ctrl_C = 256 + 11
        Ctrl_D = 256 + 12
        Ctrl_E = 256 + 13
        Ctrl_F = 256 + 14
        Ctrl_G = 256 + 15
        Ctrl_H = 256 + 16
        Ctrl_I = 256 + 17
        Ctrl_J = 256 + 18
        Ctrl_K = 256 + 19
        Ctrl_L = 256 + 20
        Ctrl_M = 256 + 21
        Ctrl_N = 256 + 22
        Ctrl_O = 256 + 23
        Ctrl_P = 256 + 24
        Ctrl_Q = 256 + 25
        Ctrl_R = 256 + 26
        Ctrl_S = 256 + 27
        Ctrl_T = 256 + 28
        Ctrl_U = 256 + 29
        Ctrl_V = 256 + 30
        Ctrl_W = 256 + 31
        Ctrl_X = 256 + 32
        Ctrl_Y = 256 + 33
        Ctrl_Z = 256 + 34
    End Enum
    ''' <summary>
    ''' 87 slots: slots 0 to 85 hold the keys in the order KeyPattern maps them, and slot 86 is the
    ''' answer for any unmapped key.
    ''' </summary>
    Private m_KeyPattern(86) As E_KeyPattern
    Private m_InputValue(99) As String
    Private m_OutputValue(99) As String
    ''' <summary>
    ''' Filled only through the OutputRD property; Source never writes it.
    ''' </summary>
    Private m_OutputRD(99) As String
    Private m_ProcessInstance As Integer
    Private m_ProcessNode As Integer

    Private m_ProcessId As String
    Private m_Pcpt_id As String
    Private m_CurrentWorkItem As Integer
    Private m_EntityId As String

    ''' <summary>
    ''' Reading returns the raw string. Assigning re-parses all eight sections, so every section
    ''' found overwrites whatever earlier assignments or direct property sets left behind.
    ''' </summary>
    Public Property Source() As String
        Get
            Source = m_Source
        End Get
        Set(ByVal Value As String)
            Dim m_Id As String = ""
            Dim i As Short
            Dim j As Byte

            Dim m_Start, m_End As Short
            m_Source = Value
            ' Only the fallback key slot and the field slots are reset here. Key slots 0 to 85,
            ' the value lists, the title, the flags and the process values keep what they had
            ' until a section overwrites them.
            Me.m_KeyPattern(86) = E_KeyPattern.NotDefineKey
            For i = 0 To 150
                Me.m_FieldPattern(i) = E_FieldPattern.NotDefineFld
            Next
            ' Each pass takes the first occurrence of one tag anywhere in the string, so section
            ' order in Source does not matter and only the first copy of a repeated tag is read.
            For j = 1 To 8
                Select Case j - 1
                    Case 0 : m_Id = "@H:<"
                    Case 1 : m_Id = "@M:<"
                    Case 2 : m_Id = "@F:<"
                    Case 3 : m_Id = "@K:<"
                    Case 4 : m_Id = "@I:<"
                    Case 5 : m_Id = "@O:<"
                    Case 6 : m_Id = "@P:<"
                    Case 7 : m_Id = "@D:<"
                End Select
                ' Adding 4 skips the tag so that m_Start points just past the '<'. InStr returns 0
                ' for a missing tag, which leaves m_Start at 4 and is tested below. For
                ' "@H:<Customer>" at the start of the string, m_Start is 5, m_End is 13, and the
                ' title is the 8 characters "Customer". A value cannot contain '>' because the
                ' first one ends it.
                m_Start = InStr(1, m_Source, m_Id) + 4
                m_End = InStr(m_Start, m_Source, ">")
                i = 0
                If m_Start <> 4 Then

                    Select Case j - 1
                        Case 0
                            m_Title = Mid(m_Source, m_Start, m_End - m_Start)
                        Case 1
                            ' Xac dinh cac quyen xu ly du lieu 
                            m_AllowAdd = False
                            m_AllowUpdate = False
                            m_AllowDelete = False

                            ' The permissions sit at three fixed positions and are
                            ' case-insensitive: @M:<a-d> grants add and delete but not update,
                            ' because the second character is not U.
                            Me.m_AllowAdd = IIf(UCase(Mid(m_Source, m_Start, 1)) = "A", True, False)
                            Me.m_AllowUpdate = IIf(UCase(Mid(m_Source, m_Start + 1, 1)) = "U", True, False)
                            Me.m_AllowDelete = IIf(UCase(Mid(m_Source, m_Start + 2, 1)) = "D", True, False)

                        Case 2 ' Chuoi thong tin xac lap thuoc tinh cua truong
                            ' Each character between the brackets sets the next field slot,
                            ' starting at 0. @F:<ERxH> gives slot 0 EnableFld, slot 1 RequiredFld,
                            ' slot 2 left at NotDefineFld and slot 3 HiddenFld, so an unknown
                            ' letter still uses up its slot.
                            Do While m_Start <> m_End
                                Select Case UCase(Mid(m_Source, m_Start, 1))
                                    Case "E"
                                        Me.m_FieldPattern(i) = E_FieldPattern.EnableFld
                                    Case "D"
                                        Me.m_FieldPattern(i) = E_FieldPattern.DisableFld
                                    Case "R"
                                        Me.m_FieldPattern(i) = E_FieldPattern.RequiredFld
                                    Case "B"
                                        Me.m_FieldPattern(i) = E_FieldPattern.BlankFld
                                    Case "H"
                                        Me.m_FieldPattern(i) = E_FieldPattern.HiddenFld
                                End Select
                                i = i + 1
                                m_Start = m_Start + 1
                            Loop
                        Case 3 ' Chuoi thong tin xac lap thuoc tinh cua phim chuc nang
                            Dim m_TempValue As String
                            ' Keys are walked the same way. An unrecognised letter skips its slot
                            ' and leaves the state that slot already had; a slot never written
                            ' holds 0, which is DisableKey.
                            Do While m_Start <> m_End
                                m_TempValue = UCase(Mid(m_Source, m_Start, 1))
                                If m_TempValue = "E" Then
                                    Me.m_KeyPattern(i) = E_KeyPattern.EnableKey
                                ElseIf m_TempValue = "D" Then
                                    Me.m_KeyPattern(i) = E_KeyPattern.DisableKey
                                ElseIf m_TempValue = "O" Then
                                    Me.m_KeyPattern(i) = E_KeyPattern.OnceKey
                                ElseIf m_TempValue = "C" Then
                                    Me.m_KeyPattern(i) = E_KeyPattern.CauseClearKey
                                ElseIf m_TempValue = "B" Then
                                    Me.m_KeyPattern(i) = E_KeyPattern.NotUsedKey
                                End If
                                i = i + 1
                                m_Start = m_Start + 1
                            Loop
                        Case 4

                            ' Values are written as <a>,<b>,...: after each '>', a comma means
                            ' another value starts two characters later, past the ",<". For
                            ' "@I:<ab>,<cd>" alone, "ab" goes to slot 0, the comma moves m_Start
                            ' to 10, the next '>' is at 12, and "cd" goes to slot 1. The list ends
                            ' at the end of the string or at the first '>' not followed by a
                            ' comma.
                            Do
                                m_InputValue(i) = Mid(m_Source, m_Start, m_End - m_Start)
                                If Len(m_Source) <> m_End Then
                                    If Mid(m_Source, m_End + 1, 1) = "," Then
                                        m_Start = m_End + 3
                                    Else
                                        Exit Do
                                    End If
                                Else
                                    Exit Do
                                End If
                                i = i + 1
                                m_End = InStr(m_Start, m_Source, ">")
                            Loop

                        Case 5

                            ' The output list uses the same <a>,<b> format and stopping rule as
                            ' the input list.
                            Do
                                m_OutputValue(i) = Mid(m_Source, m_Start, m_End - m_Start)
                                If Len(m_Source) <> m_End Then
                                    If Mid(m_Source, m_End + 1, 1) = "," Then
                                        m_Start = m_End + 3
                                    Else
                                        Exit Do
                                    End If
                                Else
                                    Exit Do
                                End If
                                i = i + 1
                                m_End = InStr(m_Start, m_Source, ">")
                            Loop
                        Case 6
                            ' Reads up to three comma-joined values in a fixed order: instance,
                            ' node, then process id. @P:<12>,<3>,<X1> sets 12, 3 and "X1". Val
                            ' turns non-numeric text into 0, and values missing from the end keep
                            ' their earlier contents.
                            i = 1
                            Do While i <= 3
                                Select Case i - 1
                                    Case 0
                                        m_ProcessInstance = Val(Mid(m_Source, m_Start, m_End - m_Start))
                                    Case 1
                                        m_ProcessNode = Val(Mid(m_Source, m_Start, m_End - m_Start))
                                    Case 2
                                        m_ProcessId = Mid(m_Source, m_Start, m_End - m_Start)
                                        ' The third value ends the section without looking for
                                        ' another comma.
                                        Exit Do
                                End Select
                                If Len(m_Source) <> m_End Then

                                    If Mid(m_Source, m_End + 1, 1) = "," Then
                                        m_Start = m_End + 3
                                    Else
                                        Exit Do
                                    End If
                                Else
                                    Exit Do
                                End If
                                m_End = InStr(m_Start, m_Source, ">")
                                i = i + 1
                            Loop

                        Case 7
                            ' The text must be numeric: CShort raises an exception for non-numeric
                            ' text, and that exception leaves the Source setter.
                            m_dbserver = CShort(Mid(m_Source, m_Start, m_End - m_Start))

                    End Select

                End If
            Next
        End Set
    End Property

    Public Property Title() As String
        Get
            Title = m_Title
        End Get
        Set(ByVal Value As String)
            m_Title = Value
        End Set
    End Property
    Public ReadOnly Property AllowAdd() As Boolean
        Get
            AllowAdd = m_AllowAdd
        End Get
    End Property
    Public ReadOnly Property AllowUpdate() As Boolean
        Get
            AllowUpdate = m_AllowUpdate
        End Get
    End Property
    Public ReadOnly Property AllowDelete() As Boolean
        Get
            AllowDelete = m_AllowDelete
        End Get
    End Property
    ''' <summary>
    ''' Default property, so pattern(i) reads field i. Indexes above 150 return NotDefineFld. A
    ''' negative index raises an error that On Error Resume Next skips, so the getter returns the
    ''' enum's zero value, DisableFld.
    ''' </summary>
    Default Public ReadOnly Property FieldPattern(ByVal Index As Short) As E_FieldPattern
        Get
            On Error Resume Next
            If Index > 150 Then
                FieldPattern = E_FieldPattern.NotDefineFld
            Else
                FieldPattern = m_FieldPattern(Index)
            End If
        End Get
    End Property
    Public ReadOnly Property KeyPattern(ByVal KeyValue As E_KeyValue) As E_KeyPattern
        Get
            On Error Resume Next
            Dim Index As Byte
            Select Case KeyValue
                ' For example, F5 (116) gives slot 4, and Ctrl_C (256 + 11 = 267) gives slot 14.
                Case E_KeyValue.F1 To E_KeyValue.F12
                    Index = KeyValue - 112
                Case E_KeyValue.Ctrl_A To E_KeyValue.Ctrl_Z
                    Index = KeyValue - 253

                Case E_KeyValue.Shift_F1 To E_KeyValue.Shift_F12
                    Index = KeyValue - 1074
                Case E_KeyValue.Ctrl_F1 To E_KeyValue.Ctrl_F12
                    Index = KeyValue - 2062
                Case E_KeyValue.Alt_F1 To E_KeyValue.Alt_F12
                    Index = KeyValue - 4050
                Case E_KeyValue.Shift_Insert To E_KeyValue.Shift_Delete
                    Index = KeyValue - 71
                ' This range runs from 133 to 136 in value order, so PageUp, PageDown, End and
                ' Home land on slots 76 to 79.
                Case E_KeyValue.Shift_PageUp To E_KeyValue.Shift_Home
                    Index = KeyValue - 57
                Case E_KeyValue.Ctrl_Insert To E_KeyValue.Ctrl_Delete
                    Index = KeyValue - 165
                Case E_KeyValue.Ctrl_PageUp To E_KeyValue.Ctrl_Home
                    Index = KeyValue - 151

                Case Else
                    Index = 86
            End Select
            KeyPattern = m_KeyPattern(Index)
        End Get
    End Property
    ''' <summary>
    ''' Reads a key slot by position rather than by key code; any position above 86 is clamped to
    ''' the fallback slot.
    ''' </summary>
    Public ReadOnly Property KeyPatternInx(ByVal Index As Byte) As E_KeyPattern
        Get
            On Error Resume Next
            If Index > 86 Then Index = 86
            KeyPatternInx = m_KeyPattern(Index)
        End Get
    End Property

    ''' <summary>
    ''' Errors from an index outside 0 to 99 are skipped: a read returns Nothing and a write is
    ''' dropped.
    ''' </summary>
    Public Property InputValue(ByVal Index As Short) As String
        Get
            On Error Resume Next
            InputValue = m_InputValue(Index)
        End Get
        Set(ByVal Value As String)
            On Error Resume Next
            m_InputValue(Index) = Value
        End Set
    End Property
    ''' <summary>
    ''' Same bounds behaviour as InputValue; these values come only from callers.
    ''' </summary>
    Public Property OutputRD(ByVal Index As Short) As String
        Get
            On Error Resume Next
            OutputRD = m_OutputRD(Index)
        End Get
        Set(ByVal Value As String)
            On Error Resume Next
            m_OutputRD(Index) = Value
        End Set
    End Property
    ''' <summary>
    ''' This property has no error trap, unlike InputValue and OutputRD, so an index outside 0 to 99
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Public Property OutputValue(ByVal Index As Short) As String
        Get
            OutputValue = m_OutputValue(Index)
        End Get
        Set(ByVal Value As String)
            m_OutputValue(Index) = Value
        End Set
    End Property
    Public Property ProcessInstance() As Integer
        Get
            ProcessInstance = m_ProcessInstance
        End Get
        Set(ByVal Value As Integer)
            m_ProcessInstance = Value
        End Set
    End Property
    Public Property ProcessNode() As Integer
        Get
            ProcessNode = m_ProcessNode
        End Get
        Set(ByVal Value As Integer)
            m_ProcessNode = Value
        End Set
    End Property
    Public Property ProcessId() As String
        Get
            ProcessId = m_ProcessId
        End Get
        Set(ByVal Value As String)
            m_ProcessId = Value
        End Set
    End Property
    ''' <summary>
    ''' Pcpt_Id, EntityId and CurrentWorkItem are never read from Source; they hold only what
    ''' callers assign.
    ''' </summary>
    Public Property Pcpt_Id() As String
        Get
            Pcpt_Id = m_Pcpt_id
        End Get
        Set(ByVal Value As String)
            m_Pcpt_id = Value
        End Set
    End Property
    Public Property EntityId() As String
        Get
            EntityId = m_EntityId
        End Get

        Set(ByVal Value As String)
            m_EntityId = Value
        End Set
    End Property
    ''' <summary>
    ''' Plain stored value; no other member of the class reads or changes it.
    ''' </summary>
    Public Property CurrentWorkItem() As Integer
        Get
            CurrentWorkItem = m_CurrentWorkItem
        End Get
        Set(ByVal Value As Integer)
            m_CurrentWorkItem = Value
        End Set
    End Property

End Class
