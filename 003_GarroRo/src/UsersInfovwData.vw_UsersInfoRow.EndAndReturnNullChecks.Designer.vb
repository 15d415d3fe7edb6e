Partial Public Class UsersInfovwData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_UsersInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBuyReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndBuyReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBuyReceiptNull()
            Me(Me.tablevw_UsersInfo.EndBuyReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPrdReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndPrdReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPrdReceiptNull()
            Me(Me.tablevw_UsersInfo.EndPrdReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBackIndBInvNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndBackIndBInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBackIndBInvNull()
            Me(Me.tablevw_UsersInfo.EndBackIndBInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndStockTransferNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndStockTransferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndStockTransferNull()
            Me(Me.tablevw_UsersInfo.EndStockTransferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBackOfBuyNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndBackOfBuyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBackOfBuyNull()
            Me(Me.tablevw_UsersInfo.EndBackOfBuyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDirectUseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndDirectUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDirectUseNull()
            Me(Me.tablevw_UsersInfo.EndDirectUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTransBetInvNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndTransBetInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTransBetInvNull()
            Me(Me.tablevw_UsersInfo.EndTransBetInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndRequestNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndRequestNull()
            Me(Me.tablevw_UsersInfo.EndRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBuyRequestNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndBuyRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBuyRequestNull()
            Me(Me.tablevw_UsersInfo.EndBuyRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBuyOrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndBuyOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBuyOrderNull()
            Me(Me.tablevw_UsersInfo.EndBuyOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTempReceiptNull()
            Me(Me.tablevw_UsersInfo.EndTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBackOfTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndBackOfTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBackOfTempReceiptNull()
            Me(Me.tablevw_UsersInfo.EndBackOfTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnFirstCycleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnFirstCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnFirstCycleNull()
            Me(Me.tablevw_UsersInfo.ReturnFirstCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBuyReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnBuyReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBuyReceiptNull()
            Me(Me.tablevw_UsersInfo.ReturnBuyReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnPrdReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnPrdReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnPrdReceiptNull()
            Me(Me.tablevw_UsersInfo.ReturnPrdReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBackIndBInvNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnBackIndBInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBackIndBInvNull()
            Me(Me.tablevw_UsersInfo.ReturnBackIndBInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnStockTransferNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnStockTransferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnStockTransferNull()
            Me(Me.tablevw_UsersInfo.ReturnStockTransferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBackOfBuyNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnBackOfBuyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBackOfBuyNull()
            Me(Me.tablevw_UsersInfo.ReturnBackOfBuyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnDirectUseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnDirectUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnDirectUseNull()
            Me(Me.tablevw_UsersInfo.ReturnDirectUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnTransBetInvNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnTransBetInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnTransBetInvNull()
            Me(Me.tablevw_UsersInfo.ReturnTransBetInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnRequestNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnRequestNull()
            Me(Me.tablevw_UsersInfo.ReturnRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBuyRequestNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnBuyRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBuyRequestNull()
            Me(Me.tablevw_UsersInfo.ReturnBuyRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBuyOrderNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnBuyOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBuyOrderNull()
            Me(Me.tablevw_UsersInfo.ReturnBuyOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnTempReceiptNull()
            Me(Me.tablevw_UsersInfo.ReturnTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBackOfTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnBackOfTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBackOfTempReceiptNull()
            Me(Me.tablevw_UsersInfo.ReturnBackOfTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanActivitySalDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanActivitySalDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanActivitySalDocNull()
            Me(Me.tablevw_UsersInfo.CanActivitySalDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanIssueSalDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanIssueSalDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanIssueSalDocNull()
            Me(Me.tablevw_UsersInfo.CanIssueSalDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanReturnSalDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanReturnSalDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanReturnSalDocNull()
            Me(Me.tablevw_UsersInfo.CanReturnSalDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanIssueSrvDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanIssueSrvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanIssueSrvDocNull()
            Me(Me.tablevw_UsersInfo.CanIssueSrvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanDeleteSrvDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanDeleteSrvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanDeleteSrvDocNull()
            Me(Me.tablevw_UsersInfo.CanDeleteSrvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgInvDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanChgInvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgInvDocNull()
            Me(Me.tablevw_UsersInfo.CanChgInvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowCashDocReportNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ShowCashDocReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowCashDocReportNull()
            Me(Me.tablevw_UsersInfo.ShowCashDocReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgCashDocDatNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanChgCashDocDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgCashDocDatNull()
            Me(Me.tablevw_UsersInfo.CanChgCashDocDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgSalReqDateNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanChgSalReqDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgSalReqDateNull()
            Me(Me.tablevw_UsersInfo.CanChgSalReqDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgSalOrderDateNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanChgSalOrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgSalOrderDateNull()
            Me(Me.tablevw_UsersInfo.CanChgSalOrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgSalFactorDateNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanChgSalFactorDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgSalFactorDateNull()
            Me(Me.tablevw_UsersInfo.CanChgSalFactorDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndProductReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndProductReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndProductReceiptNull()
            Me(Me.tablevw_UsersInfo.EndProductReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnProductReceiptNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnProductReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnProductReceiptNull()
            Me(Me.tablevw_UsersInfo.ReturnProductReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.InvCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvCanRelapseNull()
            Me(Me.tablevw_UsersInfo.InvCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SalCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalCanRelapseNull()
            Me(Me.tablevw_UsersInfo.SalCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.PayCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayCanRelapseNull()
            Me(Me.tablevw_UsersInfo.PayCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CashCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashCanRelapseNull()
            Me(Me.tablevw_UsersInfo.CashCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.SrvCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvCanRelapseNull()
            Me(Me.tablevw_UsersInfo.SrvCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAstCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.AstCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAstCanRelapseNull()
            Me(Me.tablevw_UsersInfo.AstCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgAccDocDatNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanChgAccDocDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgAccDocDatNull()
            Me(Me.tablevw_UsersInfo.CanChgAccDocDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanchgSrvDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanchgSrvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanchgSrvDocNull()
            Me(Me.tablevw_UsersInfo.CanchgSrvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndAssetDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndAssetDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndAssetDocNull()
            Me(Me.tablevw_UsersInfo.EndAssetDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnAssetDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnAssetDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnAssetDocNull()
            Me(Me.tablevw_UsersInfo.ReturnAssetDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPeymankarDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndPeymankarDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPeymankarDocNull()
            Me(Me.tablevw_UsersInfo.EndPeymankarDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnPeymankarDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnPeymankarDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnPeymankarDocNull()
            Me(Me.tablevw_UsersInfo.ReturnPeymankarDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPeymankariResidNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndPeymankariResidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPeymankariResidNull()
            Me(Me.tablevw_UsersInfo.EndPeymankariResidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnPeymankariResidNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnPeymankariResidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnPeymankariResidNull()
            Me(Me.tablevw_UsersInfo.ReturnPeymankariResidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndZayeatDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndZayeatDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndZayeatDocNull()
            Me(Me.tablevw_UsersInfo.EndZayeatDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndMovaghatRecidDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndMovaghatRecidDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndMovaghatRecidDocNull()
            Me(Me.tablevw_UsersInfo.EndMovaghatRecidDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndKeyfiCtrlNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndKeyfiCtrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndKeyfiCtrlNull()
            Me(Me.tablevw_UsersInfo.EndKeyfiCtrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTolidHavaleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.EndTolidHavaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTolidHavaleNull()
            Me(Me.tablevw_UsersInfo.EndTolidHavaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnZayeatDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnZayeatDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnZayeatDocNull()
            Me(Me.tablevw_UsersInfo.ReturnZayeatDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnMovaghatRecidDocNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnMovaghatRecidDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnMovaghatRecidDocNull()
            Me(Me.tablevw_UsersInfo.ReturnMovaghatRecidDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnKeyfiCtrlNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnKeyfiCtrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnKeyfiCtrlNull()
            Me(Me.tablevw_UsersInfo.ReturnKeyfiCtrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnTolidHavaleNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.ReturnTolidHavaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnTolidHavaleNull()
            Me(Me.tablevw_UsersInfo.ReturnTolidHavaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreateAccRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreateAccRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreateAccRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreateAccRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreateCashRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreateCashRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreateCashRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreateCashRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreateInvRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreateInvRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreateInvRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreateInvRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreateSalRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreateSalRepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanUserCreateSalRepNull()
            Me(Me.tablevw_UsersInfo.CanUserCreateSalRepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanUserCreatePayRepNull() As Boolean
            Return Me.IsNull(Me.tablevw_UsersInfo.CanUserCreatePayRepColumn)
        End Function
        
    End Class
    
End Class
