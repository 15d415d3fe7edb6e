Option Strict Off
Option Explicit On

Partial Public Class UsersInfovwData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_UsersInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of vw_UsersInfoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndBuyOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndBuyOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndTempReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTempReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndBackOfTempReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndBackOfTempReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnFirstCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnFirstCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnBuyReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnBuyReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnPrdReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnPrdReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnBackIndBInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnBackIndBInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnStockTransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnStockTransfer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnBackOfBuyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnBackOfBuy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnDirectUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnDirectUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnTransBetInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnTransBetInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnRequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnRequest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnBuyRequestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnBuyRequest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnBuyOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnBuyOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnTempReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnTempReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnBackOfTempReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnBackOfTempReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanActivitySalDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanActivitySalDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanIssueSalDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanIssueSalDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanReturnSalDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanReturnSalDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanIssueSrvDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanIssueSrvDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanDeleteSrvDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanDeleteSrvDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanChgInvDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanChgInvDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowCashDocReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowCashDocReport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanChgCashDocDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanChgCashDocDat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanChgSalReqDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanChgSalReqDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanChgSalOrderDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanChgSalOrderDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanChgSalFactorDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanChgSalFactorDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndProductReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndProductReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnProductReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnProductReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvCanRelapseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvCanRelapse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalCanRelapseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalCanRelapse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayCanRelapseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayCanRelapse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CashCanRelapseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashCanRelapse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SrvCanRelapseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrvCanRelapse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AstCanRelapseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAstCanRelapse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanChgAccDocDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanChgAccDocDat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanchgSrvDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanchgSrvDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndAssetDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndAssetDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnAssetDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnAssetDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndPeymankarDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndPeymankarDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnPeymankarDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnPeymankarDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndPeymankariResidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndPeymankariResid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnPeymankariResidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnPeymankariResid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndZayeatDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndZayeatDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndMovaghatRecidDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndMovaghatRecidDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndKeyfiCtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndKeyfiCtrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndTolidHavaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTolidHavale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnZayeatDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnZayeatDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnMovaghatRecidDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnMovaghatRecidDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnKeyfiCtrlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnKeyfiCtrl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnTolidHavaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnTolidHavale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreateAccRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreateAccRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreateCashRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreateCashRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreateInvRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreateInvRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreateSalRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreateSalRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreatePayRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreatePayRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreateSrvRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreateSrvRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreatePcmRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreatePcmRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreatePpmRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreatePpmRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreatePmmRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreatePmmRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserCreateQcmRepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserCreateQcmRep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowPpmDocReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowPpmDocReport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanUserSaveDirectFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanUserSaveDirectFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndInvResidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndInvResid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnInvResidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnInvResid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndInvHavaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndInvHavale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnInvHavaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnInvHavale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowSalDocReportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowSalDocReport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanDoOptionalConfSalDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanDoOptionalConfSalDoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CanDiscountSalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCanDiscountSal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acc_CanInsertAttrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_CanInsertAttr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acc_CanEditDocSaveStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_CanEditDocSaveStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempAddrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempAddr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsRoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlgCanValidBOMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlgCanValidBOM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlgCanValidOPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlgCanValidOPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepItemHdSerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepItemHdSer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RepItemHdSer2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepItemHdSer2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlgCanOrderChange_PPMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlgCanOrderChange_PPM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisallowPrdNameChngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisallowPrdNameChng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinalizeFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalizeFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As vw_UsersInfoRow
            Get
                Return CType(Me.Rows(index),vw_UsersInfoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addvw_UsersInfoRow(ByVal row As vw_UsersInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addvw_UsersInfoRow( _
                    ByVal UserName As String,  _
                    ByVal Password As String,  _
                    ByVal Job As String,  _
                    ByVal FDesc As String,  _
                    ByVal Void As String,  _
                    ByVal Confirmlevel As Long,  _
                    ByVal SDate As Date,  _
                    ByVal EDate As Date,  _
                    ByVal Name As String,  _
                    ByVal InvStatus As String,  _
                    ByVal CanSale As String,  _
                    ByVal SaleFactCost As String,  _
                    ByVal FinalizeReq As String,  _
                    ByVal FinalizeOrder As String,  _
                    ByVal CancelReq As String,  _
                    ByVal CancelOrder As String,  _
                    ByVal ChgCstKndReq As String,  _
                    ByVal ChgCstKndOrder As String,  _
                    ByVal chgPriceReq As String,  _
                    ByVal chgPriceOrder As String,  _
                    ByVal CanDesgRep As String,  _
                    ByVal CanSetRep As String,  _
                    ByVal CanAddRep As String,  _
                    ByVal ChgCstKndRReq As String,  _
                    ByVal ChgCstKndROrder As String,  _
                    ByVal ChgRowOrder As String,  _
                    ByVal DelOrderRow As String,  _
                    ByVal Branch As String,  _
                    ByVal InvSearchKind As String,  _
                    ByVal SalSearchKind As String,  _
                    ByVal AccSearchKind As String,  _
                    ByVal PaySearchKind As String,  _
                    ByVal SrvSearchKind As String,  _
                    ByVal AccRepDfltUser As String,  _
                    ByVal InvRepDfltUser As String,  _
                    ByVal SalRepDfltUser As String,  _
                    ByVal PayRepDfltUser As String,  _
                    ByVal CashRepDfltUser As String,  _
                    ByVal SrvRepDfltUser As String,  _
                    ByVal ChngHavaleAmt As String,  _
                    ByVal InvCode As String,  _
                    ByVal CanDoOptionalConf As String,  _
                    ByVal ShowInvDocReport As String,  _
                    ByVal EndFirstCycle As String,  _
                    ByVal EndBuyReceipt As String,  _
                    ByVal EndPrdReceipt As String,  _
                    ByVal EndBackIndBInv As String,  _
                    ByVal EndStockTransfer As String,  _
                    ByVal EndBackOfBuy As String,  _
                    ByVal EndDirectUse As String,  _
                    ByVal EndTransBetInv As String,  _
                    ByVal EndRequest As String,  _
                    ByVal EndBuyRequest As String,  _
                    ByVal EndBuyOrder As String,  _
                    ByVal EndTempReceipt As String,  _
                    ByVal EndBackOfTempReceipt As String,  _
                    ByVal ReturnFirstCycle As String,  _
                    ByVal ReturnBuyReceipt As String,  _
                    ByVal ReturnPrdReceipt As String,  _
                    ByVal ReturnBackIndBInv As String,  _
                    ByVal ReturnStockTransfer As String,  _
                    ByVal ReturnBackOfBuy As String,  _
                    ByVal ReturnDirectUse As String,  _
                    ByVal ReturnTransBetInv As String,  _
                    ByVal ReturnRequest As String,  _
                    ByVal ReturnBuyRequest As String,  _
                    ByVal ReturnBuyOrder As String,  _
                    ByVal ReturnTempReceipt As String,  _
                    ByVal ReturnBackOfTempReceipt As String,  _
                    ByVal CanActivitySalDoc As String,  _
                    ByVal CanIssueSalDoc As String,  _
                    ByVal CanReturnSalDoc As String,  _
                    ByVal CanIssueSrvDoc As String,  _
                    ByVal CanDeleteSrvDoc As String,  _
                    ByVal CanChgInvDoc As String,  _
                    ByVal ShowCashDocReport As String,  _
                    ByVal CanChgCashDocDat As String,  _
                    ByVal CanChgSalReqDate As String,  _
                    ByVal CanChgSalOrderDate As String,  _
                    ByVal CanChgSalFactorDate As String,  _
                    ByVal EndProductReceipt As String,  _
                    ByVal ReturnProductReceipt As String,  _
                    ByVal InvCanRelapse As String,  _
                    ByVal SalCanRelapse As String,  _
                    ByVal PayCanRelapse As String,  _
                    ByVal CashCanRelapse As String,  _
                    ByVal SrvCanRelapse As String,  _
                    ByVal AstCanRelapse As String,  _
                    ByVal CanChgAccDocDat As String,  _
                    ByVal CanchgSrvDoc As String,  _
                    ByVal EndAssetDoc As String,  _
                    ByVal ReturnAssetDoc As String,  _
                    ByVal EndPeymankarDoc As String,  _
                    ByVal ReturnPeymankarDoc As String,  _
                    ByVal EndPeymankariResid As String,  _
                    ByVal ReturnPeymankariResid As String,  _
                    ByVal EndZayeatDoc As String,  _
                    ByVal EndMovaghatRecidDoc As String,  _
                    ByVal EndKeyfiCtrl As String,  _
                    ByVal EndTolidHavale As String,  _
                    ByVal ReturnZayeatDoc As String,  _
                    ByVal ReturnMovaghatRecidDoc As String,  _
                    ByVal ReturnKeyfiCtrl As String,  _
                    ByVal ReturnTolidHavale As String,  _
                    ByVal CanUserCreateAccRep As String,  _
                    ByVal CanUserCreateCashRep As String,  _
                    ByVal CanUserCreateInvRep As String,  _
                    ByVal CanUserCreateSalRep As String,  _
                    ByVal CanUserCreatePayRep As String,  _
                    ByVal CanUserCreateSrvRep As String,  _
                    ByVal CanUserCreatePcmRep As String,  _
                    ByVal CanUserCreatePpmRep As String,  _
                    ByVal CanUserCreatePmmRep As String,  _
                    ByVal CanUserCreateQcmRep As String,  _
                    ByVal ShowPpmDocReport As String,  _
                    ByVal CanUserSaveDirectFactor As String,  _
                    ByVal EndInvResid As String,  _
                    ByVal ReturnInvResid As String,  _
                    ByVal EndInvHavale As String,  _
                    ByVal ReturnInvHavale As String,  _
                    ByVal ShowSalDocReport As String,  _
                    ByVal CanDoOptionalConfSalDoc As String,  _
                    ByVal CanDiscountSal As String,  _
                    ByVal Acc_CanInsertAttr As String,  _
                    ByVal Acc_CanEditDocSaveStatus As String,  _
                    ByVal TempAddr As String,  _
                    ByVal IsRole As String,  _
                    ByVal FlgCanValidBOM As String,  _
                    ByVal FlgCanValidOPC As String,  _
                    ByVal RepItemHdSer As Long,  _
                    ByVal RepItemHdSer2 As Long,  _
                    ByVal FlgCanOrderChange_PPM As String,  _
                    ByVal DisallowPrdNameChng As String,  _
                    ByVal FinalizeFactor As String) As vw_UsersInfoRow
            Dim rowvw_UsersInfoRow As vw_UsersInfoRow = CType(Me.NewRow,vw_UsersInfoRow)
            Dim columnValuesArray() As Object = New Object() {UserName, Password, Job, FDesc, Void, Confirmlevel, SDate, EDate, Name, InvStatus, CanSale, SaleFactCost, FinalizeReq, FinalizeOrder, CancelReq, CancelOrder, ChgCstKndReq, ChgCstKndOrder, chgPriceReq, chgPriceOrder, CanDesgRep, CanSetRep, CanAddRep, ChgCstKndRReq, ChgCstKndROrder, ChgRowOrder, DelOrderRow, Branch, InvSearchKind, SalSearchKind, AccSearchKind, PaySearchKind, SrvSearchKind, AccRepDfltUser, InvRepDfltUser, SalRepDfltUser, PayRepDfltUser, CashRepDfltUser, SrvRepDfltUser, ChngHavaleAmt, InvCode, CanDoOptionalConf, ShowInvDocReport, EndFirstCycle, EndBuyReceipt, EndPrdReceipt, EndBackIndBInv, EndStockTransfer, EndBackOfBuy, EndDirectUse, EndTransBetInv, EndRequest, EndBuyRequest, EndBuyOrder, EndTempReceipt, EndBackOfTempReceipt, ReturnFirstCycle, ReturnBuyReceipt, ReturnPrdReceipt, ReturnBackIndBInv, ReturnStockTransfer, ReturnBackOfBuy, ReturnDirectUse, ReturnTransBetInv, ReturnRequest, ReturnBuyRequest, ReturnBuyOrder, ReturnTempReceipt, ReturnBackOfTempReceipt, CanActivitySalDoc, CanIssueSalDoc, CanReturnSalDoc, CanIssueSrvDoc, CanDeleteSrvDoc, CanChgInvDoc, ShowCashDocReport, CanChgCashDocDat, CanChgSalReqDate, CanChgSalOrderDate, CanChgSalFactorDate, EndProductReceipt, ReturnProductReceipt, InvCanRelapse, SalCanRelapse, PayCanRelapse, CashCanRelapse, SrvCanRelapse, AstCanRelapse, CanChgAccDocDat, CanchgSrvDoc, EndAssetDoc, ReturnAssetDoc, EndPeymankarDoc, ReturnPeymankarDoc, EndPeymankariResid, ReturnPeymankariResid, EndZayeatDoc, EndMovaghatRecidDoc, EndKeyfiCtrl, EndTolidHavale, ReturnZayeatDoc, ReturnMovaghatRecidDoc, ReturnKeyfiCtrl, ReturnTolidHavale, CanUserCreateAccRep, CanUserCreateCashRep, CanUserCreateInvRep, CanUserCreateSalRep, CanUserCreatePayRep, CanUserCreateSrvRep, CanUserCreatePcmRep, CanUserCreatePpmRep, CanUserCreatePmmRep, CanUserCreateQcmRep, ShowPpmDocReport, CanUserSaveDirectFactor, EndInvResid, ReturnInvResid, EndInvHavale, ReturnInvHavale, ShowSalDocReport, CanDoOptionalConfSalDoc, CanDiscountSal, Acc_CanInsertAttr, Acc_CanEditDocSaveStatus, TempAddr, IsRole, FlgCanValidBOM, FlgCanValidOPC, RepItemHdSer, RepItemHdSer2, FlgCanOrderChange_PPM, DisallowPrdNameChng, FinalizeFactor}
            rowvw_UsersInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowvw_UsersInfoRow)
            Return rowvw_UsersInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUserName(ByVal UserName As String) As vw_UsersInfoRow
            Return CType(Me.Rows.Find(New Object() {UserName}),vw_UsersInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As vw_UsersInfoDataTable = CType(MyBase.Clone,vw_UsersInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New vw_UsersInfoDataTable()
        End Function
        
    End Class
    
End Class
