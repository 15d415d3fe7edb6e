Partial Public Class UsersInfovwData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_UsersInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of vw_UsersInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newvw_UsersInfoRow() As vw_UsersInfoRow
            Return CType(Me.NewRow,vw_UsersInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New vw_UsersInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(vw_UsersInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent vw_UsersInfoRowChanged(Me, New vw_UsersInfoRowChangeEvent(CType(e.Row,vw_UsersInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent vw_UsersInfoRowChanging(Me, New vw_UsersInfoRowChangeEvent(CType(e.Row,vw_UsersInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent vw_UsersInfoRowDeleted(Me, New vw_UsersInfoRowChangeEvent(CType(e.Row,vw_UsersInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent vw_UsersInfoRowDeleting(Me, New vw_UsersInfoRowChangeEvent(CType(e.Row,vw_UsersInfoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removevw_UsersInfoRow(ByVal row As vw_UsersInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As UsersInfovwData = New UsersInfovwData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "vw_UsersInfoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub vw_UsersInfoDataTable_vw_UsersInfoRowChanging(ByVal sender As Object, ByVal e As vw_UsersInfoRowChangeEvent) Handles Me.vw_UsersInfoRowChanging
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vw_UsersInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tablevw_UsersInfo As vw_UsersInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablevw_UsersInfo = CType(Me.Table,vw_UsersInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tablevw_UsersInfo.UserNameColumn),String)
            End Get
            Set
                Me(Me.tablevw_UsersInfo.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Return CType(Me(Me.tablevw_UsersInfo.PasswordColumn),String)
            End Get
            Set
                Me(Me.tablevw_UsersInfo.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.JobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.JobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.FDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FDesc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.FDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Void() As String
            Get
                Return CType(Me(Me.tablevw_UsersInfo.VoidColumn),String)
            End Get
            Set
                Me(Me.tablevw_UsersInfo.VoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Confirmlevel() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ConfirmlevelColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Confirmlevel' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ConfirmlevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDate' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDate' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.InvStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvStatus' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.InvStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanSale() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanSaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanSale' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleFactCost() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SaleFactCostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleFactCost' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SaleFactCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinalizeReq() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.FinalizeReqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalizeReq' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.FinalizeReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinalizeOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.FinalizeOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalizeOrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.FinalizeOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CancelReq() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CancelReqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancelReq' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CancelReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CancelOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CancelOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancelOrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CancelOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChgCstKndReq() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ChgCstKndReqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgCstKndReq' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ChgCstKndReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChgCstKndOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ChgCstKndOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgCstKndOrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ChgCstKndOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chgPriceReq() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.chgPriceReqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chgPriceReq' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.chgPriceReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chgPriceOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.chgPriceOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chgPriceOrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.chgPriceOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanDesgRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanDesgRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanDesgRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanDesgRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanSetRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanSetRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanSetRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanSetRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanAddRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanAddRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanAddRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanAddRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChgCstKndRReq() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ChgCstKndRReqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgCstKndRReq' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ChgCstKndRReqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChgCstKndROrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ChgCstKndROrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgCstKndROrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ChgCstKndROrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChgRowOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ChgRowOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgRowOrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ChgRowOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelOrderRow() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.DelOrderRowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelOrderRow' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.DelOrderRowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Branch() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.BranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Branch' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.BranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvSearchKind() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.InvSearchKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvSearchKind' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.InvSearchKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalSearchKind() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SalSearchKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalSearchKind' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SalSearchKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccSearchKind() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.AccSearchKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccSearchKind' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.AccSearchKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaySearchKind() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.PaySearchKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaySearchKind' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.PaySearchKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvSearchKind() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SrvSearchKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrvSearchKind' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SrvSearchKindColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccRepDfltUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.AccRepDfltUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccRepDfltUser' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.AccRepDfltUserColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
