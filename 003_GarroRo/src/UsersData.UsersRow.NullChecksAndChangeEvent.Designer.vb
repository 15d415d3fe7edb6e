Partial Public Class UsersData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanDoOptionalConfNull()
            Me(Me.tableUsers.CanDoOptionalConfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowInvDocReportNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ShowInvDocReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowInvDocReportNull()
            Me(Me.tableUsers.ShowInvDocReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndFirstCycleNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndFirstCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndFirstCycleNull()
            Me(Me.tableUsers.EndFirstCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBuyReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndBuyReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBuyReceiptNull()
            Me(Me.tableUsers.EndBuyReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPrdReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndPrdReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPrdReceiptNull()
            Me(Me.tableUsers.EndPrdReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBackIndBInvNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndBackIndBInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBackIndBInvNull()
            Me(Me.tableUsers.EndBackIndBInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndStockTransferNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndStockTransferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndStockTransferNull()
            Me(Me.tableUsers.EndStockTransferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBackOfBuyNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndBackOfBuyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBackOfBuyNull()
            Me(Me.tableUsers.EndBackOfBuyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDirectUseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndDirectUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDirectUseNull()
            Me(Me.tableUsers.EndDirectUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTransBetInvNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndTransBetInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTransBetInvNull()
            Me(Me.tableUsers.EndTransBetInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndRequestNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndRequestNull()
            Me(Me.tableUsers.EndRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBuyRequestNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndBuyRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBuyRequestNull()
            Me(Me.tableUsers.EndBuyRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBuyOrderNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndBuyOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBuyOrderNull()
            Me(Me.tableUsers.EndBuyOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTempReceiptNull()
            Me(Me.tableUsers.EndTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndBackOfTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndBackOfTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndBackOfTempReceiptNull()
            Me(Me.tableUsers.EndBackOfTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnFirstCycleNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnFirstCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnFirstCycleNull()
            Me(Me.tableUsers.ReturnFirstCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBuyReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnBuyReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBuyReceiptNull()
            Me(Me.tableUsers.ReturnBuyReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnPrdReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnPrdReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnPrdReceiptNull()
            Me(Me.tableUsers.ReturnPrdReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBackIndBInvNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnBackIndBInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBackIndBInvNull()
            Me(Me.tableUsers.ReturnBackIndBInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnStockTransferNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnStockTransferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnStockTransferNull()
            Me(Me.tableUsers.ReturnStockTransferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBackOfBuyNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnBackOfBuyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBackOfBuyNull()
            Me(Me.tableUsers.ReturnBackOfBuyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnDirectUseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnDirectUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnDirectUseNull()
            Me(Me.tableUsers.ReturnDirectUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnTransBetInvNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnTransBetInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnTransBetInvNull()
            Me(Me.tableUsers.ReturnTransBetInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnRequestNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnRequestNull()
            Me(Me.tableUsers.ReturnRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBuyRequestNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnBuyRequestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBuyRequestNull()
            Me(Me.tableUsers.ReturnBuyRequestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBuyOrderNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnBuyOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBuyOrderNull()
            Me(Me.tableUsers.ReturnBuyOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnTempReceiptNull()
            Me(Me.tableUsers.ReturnTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnBackOfTempReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnBackOfTempReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnBackOfTempReceiptNull()
            Me(Me.tableUsers.ReturnBackOfTempReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanActivitySalDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanActivitySalDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanActivitySalDocNull()
            Me(Me.tableUsers.CanActivitySalDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanIssueSalDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanIssueSalDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanIssueSalDocNull()
            Me(Me.tableUsers.CanIssueSalDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanReturnSalDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanReturnSalDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanReturnSalDocNull()
            Me(Me.tableUsers.CanReturnSalDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanIssueSrvDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanIssueSrvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanIssueSrvDocNull()
            Me(Me.tableUsers.CanIssueSrvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanDeleteSrvDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanDeleteSrvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanDeleteSrvDocNull()
            Me(Me.tableUsers.CanDeleteSrvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgInvDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanChgInvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgInvDocNull()
            Me(Me.tableUsers.CanChgInvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowCashDocReportNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ShowCashDocReportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowCashDocReportNull()
            Me(Me.tableUsers.ShowCashDocReportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgCashDocDatNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanChgCashDocDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgCashDocDatNull()
            Me(Me.tableUsers.CanChgCashDocDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgSalReqDateNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanChgSalReqDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgSalReqDateNull()
            Me(Me.tableUsers.CanChgSalReqDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgSalOrderDateNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanChgSalOrderDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgSalOrderDateNull()
            Me(Me.tableUsers.CanChgSalOrderDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgSalFactorDateNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanChgSalFactorDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgSalFactorDateNull()
            Me(Me.tableUsers.CanChgSalFactorDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndProductReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndProductReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndProductReceiptNull()
            Me(Me.tableUsers.EndProductReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnProductReceiptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnProductReceiptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnProductReceiptNull()
            Me(Me.tableUsers.ReturnProductReceiptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.InvCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvCanRelapseNull()
            Me(Me.tableUsers.InvCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SalCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalCanRelapseNull()
            Me(Me.tableUsers.SalCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.PayCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayCanRelapseNull()
            Me(Me.tableUsers.PayCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CashCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashCanRelapseNull()
            Me(Me.tableUsers.CashCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SrvCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvCanRelapseNull()
            Me(Me.tableUsers.SrvCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAstCanRelapseNull() As Boolean
            Return Me.IsNull(Me.tableUsers.AstCanRelapseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAstCanRelapseNull()
            Me(Me.tableUsers.AstCanRelapseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanChgAccDocDatNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanChgAccDocDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanChgAccDocDatNull()
            Me(Me.tableUsers.CanChgAccDocDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanchgSrvDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.CanchgSrvDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanchgSrvDocNull()
            Me(Me.tableUsers.CanchgSrvDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndAssetDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndAssetDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndAssetDocNull()
            Me(Me.tableUsers.EndAssetDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnAssetDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnAssetDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnAssetDocNull()
            Me(Me.tableUsers.ReturnAssetDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPeymankarDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndPeymankarDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPeymankarDocNull()
            Me(Me.tableUsers.EndPeymankarDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnPeymankarDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnPeymankarDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnPeymankarDocNull()
            Me(Me.tableUsers.ReturnPeymankarDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndPeymankariResidNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndPeymankariResidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndPeymankariResidNull()
            Me(Me.tableUsers.EndPeymankariResidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnPeymankariResidNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnPeymankariResidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnPeymankariResidNull()
            Me(Me.tableUsers.ReturnPeymankariResidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndZayeatDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndZayeatDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndZayeatDocNull()
            Me(Me.tableUsers.EndZayeatDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndMovaghatRecidDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndMovaghatRecidDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndMovaghatRecidDocNull()
            Me(Me.tableUsers.EndMovaghatRecidDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndKeyfiCtrlNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndKeyfiCtrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndKeyfiCtrlNull()
            Me(Me.tableUsers.EndKeyfiCtrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndTolidHavaleNull() As Boolean
            Return Me.IsNull(Me.tableUsers.EndTolidHavaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndTolidHavaleNull()
            Me(Me.tableUsers.EndTolidHavaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnZayeatDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnZayeatDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnZayeatDocNull()
            Me(Me.tableUsers.ReturnZayeatDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnMovaghatRecidDocNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnMovaghatRecidDocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnMovaghatRecidDocNull()
            Me(Me.tableUsers.ReturnMovaghatRecidDocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnKeyfiCtrlNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnKeyfiCtrlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnKeyfiCtrlNull()
            Me(Me.tableUsers.ReturnKeyfiCtrlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnTolidHavaleNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ReturnTolidHavaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnTolidHavaleNull()
            Me(Me.tableUsers.ReturnTolidHavaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsRoleNull() As Boolean
            Return Me.IsNull(Me.tableUsers.IsRoleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsRoleNull()
            Me(Me.tableUsers.IsRoleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsSelectedNull() As Boolean
            Return Me.IsNull(Me.tableUsers.IsSelectedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsSelectedNull()
            Me(Me.tableUsers.IsSelectedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsisValidDateNull() As Boolean
            Return Me.IsNull(Me.tableUsers.isValidDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetisValidDateNull()
            Me(Me.tableUsers.isValidDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As UsersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsersRow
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
    
    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)
End Class
