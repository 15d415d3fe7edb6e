Partial Public Class UsersInfovwData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_UsersInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreatePayRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreatePayRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreateSrvRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreateSrvRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreateSrvRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreateSrvRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreatePcmRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreatePcmRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreatePcmRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreatePcmRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreatePpmRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreatePpmRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreatePpmRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreatePpmRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreatePmmRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreatePmmRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreatePmmRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreatePmmRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreateQcmRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreateQcmRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreateQcmRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreateQcmRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowPpmDocReportNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ShowPpmDocReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowPpmDocReportNull()
            Me(Me.tablevw_UsersInfo.ShowPpmDocReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserSaveDirectFactorNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserSaveDirectFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserSaveDirectFactorNull()
            Me(Me.tablevw_UsersInfo.CanUserSaveDirectFactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndInvResidNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndInvResidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndInvResidNull()
            Me(Me.tablevw_UsersInfo.EndInvResidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnInvResidNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnInvResidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnInvResidNull()
            Me(Me.tablevw_UsersInfo.ReturnInvResidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndInvHavaleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndInvHavaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndInvHavaleNull()
            Me(Me.tablevw_UsersInfo.EndInvHavaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnInvHavaleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnInvHavaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnInvHavaleNull()
            Me(Me.tablevw_UsersInfo.ReturnInvHavaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowSalDocReportNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ShowSalDocReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowSalDocReportNull()
            Me(Me.tablevw_UsersInfo.ShowSalDocReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanDoOptionalConfSalDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanDoOptionalConfSalDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanDoOptionalConfSalDocNull()
            Me(Me.tablevw_UsersInfo.CanDoOptionalConfSalDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanDiscountSalNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanDiscountSalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanDiscountSalNull()
            Me(Me.tablevw_UsersInfo.CanDiscountSalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcc_CanInsertAttrNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.Acc_CanInsertAttrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcc_CanInsertAttrNull()
            Me(Me.tablevw_UsersInfo.Acc_CanInsertAttrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcc_CanEditDocSaveStatusNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.Acc_CanEditDocSaveStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcc_CanEditDocSaveStatusNull()
            Me(Me.tablevw_UsersInfo.Acc_CanEditDocSaveStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempAddrNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.TempAddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempAddrNull()
            Me(Me.tablevw_UsersInfo.TempAddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsRoleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.IsRoleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsRoleNull()
            Me(Me.tablevw_UsersInfo.IsRoleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlgCanValidBOMNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.FlgCanValidBOMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlgCanValidBOMNull()
            Me(Me.tablevw_UsersInfo.FlgCanValidBOMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlgCanValidOPCNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.FlgCanValidOPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlgCanValidOPCNull()
            Me(Me.tablevw_UsersInfo.FlgCanValidOPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepItemHdSerNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.RepItemHdSerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepItemHdSerNull()
            Me(Me.tablevw_UsersInfo.RepItemHdSerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRepItemHdSer2Null() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.RepItemHdSer2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRepItemHdSer2Null()
            Me(Me.tablevw_UsersInfo.RepItemHdSer2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlgCanOrderChange_PPMNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.FlgCanOrderChange_PPMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlgCanOrderChange_PPMNull()
            Me(Me.tablevw_UsersInfo.FlgCanOrderChange_PPMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisallowPrdNameChngNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.DisallowPrdNameChngColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisallowPrdNameChngNull()
            Me(Me.tablevw_UsersInfo.DisallowPrdNameChngColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalizeFactorNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.FinalizeFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalizeFactorNull()
            Me(Me.tablevw_UsersInfo.FinalizeFactorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class vw_UsersInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As vw_UsersInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As vw_UsersInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As vw_UsersInfoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub vw_UsersInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As vw_UsersInfoRowChangeEvent)
End Class
