Partial Public Class UsersInfovwData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_UsersInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnInvResid() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnInvResidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnInvResid' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnInvResidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndInvHavale() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndInvHavaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndInvHavale' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndInvHavaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnInvHavale() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnInvHavaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnInvHavale' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnInvHavaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowSalDocReport() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ShowSalDocReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowSalDocReport' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ShowSalDocReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanDoOptionalConfSalDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanDoOptionalConfSalDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanDoOptionalConfSalDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanDoOptionalConfSalDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanDiscountSal() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanDiscountSalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanDiscountSal' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanDiscountSalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acc_CanInsertAttr() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.Acc_CanInsertAttrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_CanInsertAttr' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.Acc_CanInsertAttrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acc_CanEditDocSaveStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.Acc_CanEditDocSaveStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_CanEditDocSaveStatus' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.Acc_CanEditDocSaveStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempAddr() As String
            Get
                If Me.IsTempAddrNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tablevw_UsersInfo.TempAddrColumn),String)
                End If
            End Get
            Set
                Me(Me.tablevw_UsersInfo.TempAddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsRole() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.IsRoleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRole' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.IsRoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlgCanValidBOM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.FlgCanValidBOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlgCanValidBOM' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.FlgCanValidBOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlgCanValidOPC() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.FlgCanValidOPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlgCanValidOPC' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.FlgCanValidOPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RepItemHdSer() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.RepItemHdSerColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RepItemHdSer' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.RepItemHdSerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RepItemHdSer2() As Long
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.RepItemHdSer2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RepItemHdSer2' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.RepItemHdSer2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlgCanOrderChange_PPM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.FlgCanOrderChange_PPMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FlgCanOrderChange_PPM' in table 'vw_UsersInfo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.FlgCanOrderChange_PPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisallowPrdNameChng() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.DisallowPrdNameChngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisallowPrdNameChng' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.DisallowPrdNameChngColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FinalizeFactor() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.FinalizeFactorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FinalizeFactor' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.FinalizeFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.JobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobNull()
            Me(Me.tablevw_UsersInfo.JobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFDescNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.FDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFDescNull()
            Me(Me.tablevw_UsersInfo.FDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConfirmlevelNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ConfirmlevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConfirmlevelNull()
            Me(Me.tablevw_UsersInfo.ConfirmlevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDateNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDateNull()
            Me(Me.tablevw_UsersInfo.SDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDateNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDateNull()
            Me(Me.tablevw_UsersInfo.EDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tablevw_UsersInfo.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvStatusNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.InvStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvStatusNull()
            Me(Me.tablevw_UsersInfo.InvStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanSaleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanSaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanSaleNull()
            Me(Me.tablevw_UsersInfo.CanSaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaleFactCostNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SaleFactCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaleFactCostNull()
            Me(Me.tablevw_UsersInfo.SaleFactCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalizeReqNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.FinalizeReqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalizeReqNull()
            Me(Me.tablevw_UsersInfo.FinalizeReqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalizeOrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.FinalizeOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalizeOrderNull()
            Me(Me.tablevw_UsersInfo.FinalizeOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCancelReqNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CancelReqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCancelReqNull()
            Me(Me.tablevw_UsersInfo.CancelReqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCancelOrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CancelOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCancelOrderNull()
            Me(Me.tablevw_UsersInfo.CancelOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChgCstKndReqNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ChgCstKndReqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChgCstKndReqNull()
            Me(Me.tablevw_UsersInfo.ChgCstKndReqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChgCstKndOrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ChgCstKndOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChgCstKndOrderNull()
            Me(Me.tablevw_UsersInfo.ChgCstKndOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschgPriceReqNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.chgPriceReqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchgPriceReqNull()
            Me(Me.tablevw_UsersInfo.chgPriceReqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschgPriceOrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.chgPriceOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchgPriceOrderNull()
            Me(Me.tablevw_UsersInfo.chgPriceOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanDesgRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanDesgRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanDesgRepNull()
            Me(Me.tablevw_UsersInfo.CanDesgRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanSetRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanSetRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanSetRepNull()
            Me(Me.tablevw_UsersInfo.CanSetRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanAddRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanAddRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanAddRepNull()
            Me(Me.tablevw_UsersInfo.CanAddRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChgCstKndRReqNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ChgCstKndRReqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChgCstKndRReqNull()
            Me(Me.tablevw_UsersInfo.ChgCstKndRReqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChgCstKndROrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ChgCstKndROrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChgCstKndROrderNull()
            Me(Me.tablevw_UsersInfo.ChgCstKndROrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChgRowOrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ChgRowOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChgRowOrderNull()
            Me(Me.tablevw_UsersInfo.ChgRowOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelOrderRowNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.DelOrderRowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelOrderRowNull()
            Me(Me.tablevw_UsersInfo.DelOrderRowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.BranchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchNull()
            Me(Me.tablevw_UsersInfo.BranchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvSearchKindNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.InvSearchKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvSearchKindNull()
            Me(Me.tablevw_UsersInfo.InvSearchKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalSearchKindNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SalSearchKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalSearchKindNull()
            Me(Me.tablevw_UsersInfo.SalSearchKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccSearchKindNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.AccSearchKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccSearchKindNull()
            Me(Me.tablevw_UsersInfo.AccSearchKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaySearchKindNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.PaySearchKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaySearchKindNull()
            Me(Me.tablevw_UsersInfo.PaySearchKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvSearchKindNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SrvSearchKindColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvSearchKindNull()
            Me(Me.tablevw_UsersInfo.SrvSearchKindColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccRepDfltUserNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.AccRepDfltUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccRepDfltUserNull()
            Me(Me.tablevw_UsersInfo.AccRepDfltUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvRepDfltUserNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.InvRepDfltUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvRepDfltUserNull()
            Me(Me.tablevw_UsersInfo.InvRepDfltUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalRepDfltUserNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SalRepDfltUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalRepDfltUserNull()
            Me(Me.tablevw_UsersInfo.SalRepDfltUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayRepDfltUserNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.PayRepDfltUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayRepDfltUserNull()
            Me(Me.tablevw_UsersInfo.PayRepDfltUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashRepDfltUserNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CashRepDfltUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashRepDfltUserNull()
            Me(Me.tablevw_UsersInfo.CashRepDfltUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvRepDfltUserNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SrvRepDfltUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvRepDfltUserNull()
            Me(Me.tablevw_UsersInfo.SrvRepDfltUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChngHavaleAmtNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ChngHavaleAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChngHavaleAmtNull()
            Me(Me.tablevw_UsersInfo.ChngHavaleAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvCodeNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.InvCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvCodeNull()
            Me(Me.tablevw_UsersInfo.InvCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanDoOptionalConfNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanDoOptionalConfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanDoOptionalConfNull()
            Me(Me.tablevw_UsersInfo.CanDoOptionalConfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowInvDocReportNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ShowInvDocReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowInvDocReportNull()
            Me(Me.tablevw_UsersInfo.ShowInvDocReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndFirstCycleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndFirstCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndFirstCycleNull()
            Me(Me.tablevw_UsersInfo.EndFirstCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
