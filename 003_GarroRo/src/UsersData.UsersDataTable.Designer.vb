Option Strict Off
Option Explicit On

Partial Public Class UsersData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of UsersRow)
        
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
        Public ReadOnly Property IsRoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsSelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsSelected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property isValidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisValidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                Return CType(Me.Rows(index),UsersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsersRow( _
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
                    ByVal IsRole As String,  _
                    ByVal IsSelected As Boolean,  _
                    ByVal isValidDate As Boolean) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow,UsersRow)
            Dim columnValuesArray() As Object = New Object() {UserName, Password, Job, FDesc, Void, Confirmlevel, SDate, EDate, Name, InvStatus, CanSale, SaleFactCost, FinalizeReq, FinalizeOrder, CancelReq, CancelOrder, ChgCstKndReq, ChgCstKndOrder, chgPriceReq, chgPriceOrder, CanDesgRep, CanSetRep, CanAddRep, ChgCstKndRReq, ChgCstKndROrder, ChgRowOrder, DelOrderRow, Branch, InvSearchKind, SalSearchKind, AccSearchKind, PaySearchKind, SrvSearchKind, AccRepDfltUser, InvRepDfltUser, SalRepDfltUser, PayRepDfltUser, CashRepDfltUser, SrvRepDfltUser, ChngHavaleAmt, InvCode, CanDoOptionalConf, ShowInvDocReport, EndFirstCycle, EndBuyReceipt, EndPrdReceipt, EndBackIndBInv, EndStockTransfer, EndBackOfBuy, EndDirectUse, EndTransBetInv, EndRequest, EndBuyRequest, EndBuyOrder, EndTempReceipt, EndBackOfTempReceipt, ReturnFirstCycle, ReturnBuyReceipt, ReturnPrdReceipt, ReturnBackIndBInv, ReturnStockTransfer, ReturnBackOfBuy, ReturnDirectUse, ReturnTransBetInv, ReturnRequest, ReturnBuyRequest, ReturnBuyOrder, ReturnTempReceipt, ReturnBackOfTempReceipt, CanActivitySalDoc, CanIssueSalDoc, CanReturnSalDoc, CanIssueSrvDoc, CanDeleteSrvDoc, CanChgInvDoc, ShowCashDocReport, CanChgCashDocDat, CanChgSalReqDate, CanChgSalOrderDate, CanChgSalFactorDate, EndProductReceipt, ReturnProductReceipt, InvCanRelapse, SalCanRelapse, PayCanRelapse, CashCanRelapse, SrvCanRelapse, AstCanRelapse, CanChgAccDocDat, CanchgSrvDoc, EndAssetDoc, ReturnAssetDoc, EndPeymankarDoc, ReturnPeymankarDoc, EndPeymankariResid, ReturnPeymankariResid, EndZayeatDoc, EndMovaghatRecidDoc, EndKeyfiCtrl, EndTolidHavale, ReturnZayeatDoc, ReturnMovaghatRecidDoc, ReturnKeyfiCtrl, ReturnTolidHavale, IsRole, IsSelected, isValidDate}
            rowUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUserName(ByVal UserName As String) As UsersRow
            Return CType(Me.Rows.Find(New Object() {UserName}),UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone,UsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnJob = MyBase.Columns("Job")
            Me.columnFDesc = MyBase.Columns("FDesc")
            Me.columnVoid = MyBase.Columns("Void")
            Me.columnConfirmlevel = MyBase.Columns("Confirmlevel")
            Me.columnSDate = MyBase.Columns("SDate")
            Me.columnEDate = MyBase.Columns("EDate")
            Me.columnName = MyBase.Columns("Name")
            Me.columnInvStatus = MyBase.Columns("InvStatus")
            Me.columnCanSale = MyBase.Columns("CanSale")
            Me.columnSaleFactCost = MyBase.Columns("SaleFactCost")
            Me.columnFinalizeReq = MyBase.Columns("FinalizeReq")
            Me.columnFinalizeOrder = MyBase.Columns("FinalizeOrder")
            Me.columnCancelReq = MyBase.Columns("CancelReq")
            Me.columnCancelOrder = MyBase.Columns("CancelOrder")
            Me.columnChgCstKndReq = MyBase.Columns("ChgCstKndReq")
            Me.columnChgCstKndOrder = MyBase.Columns("ChgCstKndOrder")
            Me.columnchgPriceReq = MyBase.Columns("chgPriceReq")
            Me.columnchgPriceOrder = MyBase.Columns("chgPriceOrder")
            Me.columnCanDesgRep = MyBase.Columns("CanDesgRep")
            Me.columnCanSetRep = MyBase.Columns("CanSetRep")
            Me.columnCanAddRep = MyBase.Columns("CanAddRep")
            Me.columnChgCstKndRReq = MyBase.Columns("ChgCstKndRReq")
            Me.columnChgCstKndROrder = MyBase.Columns("ChgCstKndROrder")
            Me.columnChgRowOrder = MyBase.Columns("ChgRowOrder")
            Me.columnDelOrderRow = MyBase.Columns("DelOrderRow")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnInvSearchKind = MyBase.Columns("InvSearchKind")
            Me.columnSalSearchKind = MyBase.Columns("SalSearchKind")
            Me.columnAccSearchKind = MyBase.Columns("AccSearchKind")
            Me.columnPaySearchKind = MyBase.Columns("PaySearchKind")
            Me.columnSrvSearchKind = MyBase.Columns("SrvSearchKind")
            Me.columnAccRepDfltUser = MyBase.Columns("AccRepDfltUser")
            Me.columnInvRepDfltUser = MyBase.Columns("InvRepDfltUser")
            Me.columnSalRepDfltUser = MyBase.Columns("SalRepDfltUser")
            Me.columnPayRepDfltUser = MyBase.Columns("PayRepDfltUser")
            Me.columnCashRepDfltUser = MyBase.Columns("CashRepDfltUser")
            Me.columnSrvRepDfltUser = MyBase.Columns("SrvRepDfltUser")
            Me.columnChngHavaleAmt = MyBase.Columns("ChngHavaleAmt")
            Me.columnInvCode = MyBase.Columns("InvCode")
            Me.columnCanDoOptionalConf = MyBase.Columns("CanDoOptionalConf")
            Me.columnShowInvDocReport = MyBase.Columns("ShowInvDocReport")
            Me.columnEndFirstCycle = MyBase.Columns("EndFirstCycle")
            Me.columnEndBuyReceipt = MyBase.Columns("EndBuyReceipt")
            Me.columnEndPrdReceipt = MyBase.Columns("EndPrdReceipt")
            Me.columnEndBackIndBInv = MyBase.Columns("EndBackIndBInv")
            Me.columnEndStockTransfer = MyBase.Columns("EndStockTransfer")
            Me.columnEndBackOfBuy = MyBase.Columns("EndBackOfBuy")
            Me.columnEndDirectUse = MyBase.Columns("EndDirectUse")
            Me.columnEndTransBetInv = MyBase.Columns("EndTransBetInv")
            Me.columnEndRequest = MyBase.Columns("EndRequest")
            Me.columnEndBuyRequest = MyBase.Columns("EndBuyRequest")
            Me.columnEndBuyOrder = MyBase.Columns("EndBuyOrder")
            Me.columnEndTempReceipt = MyBase.Columns("EndTempReceipt")
            Me.columnEndBackOfTempReceipt = MyBase.Columns("EndBackOfTempReceipt")
            Me.columnReturnFirstCycle = MyBase.Columns("ReturnFirstCycle")
            Me.columnReturnBuyReceipt = MyBase.Columns("ReturnBuyReceipt")
            Me.columnReturnPrdReceipt = MyBase.Columns("ReturnPrdReceipt")
            Me.columnReturnBackIndBInv = MyBase.Columns("ReturnBackIndBInv")
            Me.columnReturnStockTransfer = MyBase.Columns("ReturnStockTransfer")
            Me.columnReturnBackOfBuy = MyBase.Columns("ReturnBackOfBuy")
            Me.columnReturnDirectUse = MyBase.Columns("ReturnDirectUse")
            Me.columnReturnTransBetInv = MyBase.Columns("ReturnTransBetInv")
            Me.columnReturnRequest = MyBase.Columns("ReturnRequest")
            Me.columnReturnBuyRequest = MyBase.Columns("ReturnBuyRequest")
            Me.columnReturnBuyOrder = MyBase.Columns("ReturnBuyOrder")
            Me.columnReturnTempReceipt = MyBase.Columns("ReturnTempReceipt")
            Me.columnReturnBackOfTempReceipt = MyBase.Columns("ReturnBackOfTempReceipt")
            Me.columnCanActivitySalDoc = MyBase.Columns("CanActivitySalDoc")
            Me.columnCanIssueSalDoc = MyBase.Columns("CanIssueSalDoc")
            Me.columnCanReturnSalDoc = MyBase.Columns("CanReturnSalDoc")
            Me.columnCanIssueSrvDoc = MyBase.Columns("CanIssueSrvDoc")
            Me.columnCanDeleteSrvDoc = MyBase.Columns("CanDeleteSrvDoc")
            Me.columnCanChgInvDoc = MyBase.Columns("CanChgInvDoc")
            Me.columnShowCashDocReport = MyBase.Columns("ShowCashDocReport")
            Me.columnCanChgCashDocDat = MyBase.Columns("CanChgCashDocDat")
            Me.columnCanChgSalReqDate = MyBase.Columns("CanChgSalReqDate")
            Me.columnCanChgSalOrderDate = MyBase.Columns("CanChgSalOrderDate")
            Me.columnCanChgSalFactorDate = MyBase.Columns("CanChgSalFactorDate")
            Me.columnEndProductReceipt = MyBase.Columns("EndProductReceipt")
            Me.columnReturnProductReceipt = MyBase.Columns("ReturnProductReceipt")
            Me.columnInvCanRelapse = MyBase.Columns("InvCanRelapse")
            Me.columnSalCanRelapse = MyBase.Columns("SalCanRelapse")
            Me.columnPayCanRelapse = MyBase.Columns("PayCanRelapse")
            Me.columnCashCanRelapse = MyBase.Columns("CashCanRelapse")
            Me.columnSrvCanRelapse = MyBase.Columns("SrvCanRelapse")
            Me.columnAstCanRelapse = MyBase.Columns("AstCanRelapse")
            Me.columnCanChgAccDocDat = MyBase.Columns("CanChgAccDocDat")
            Me.columnCanchgSrvDoc = MyBase.Columns("CanchgSrvDoc")
            Me.columnEndAssetDoc = MyBase.Columns("EndAssetDoc")
            Me.columnReturnAssetDoc = MyBase.Columns("ReturnAssetDoc")
            Me.columnEndPeymankarDoc = MyBase.Columns("EndPeymankarDoc")
            Me.columnReturnPeymankarDoc = MyBase.Columns("ReturnPeymankarDoc")
            Me.columnEndPeymankariResid = MyBase.Columns("EndPeymankariResid")
            Me.columnReturnPeymankariResid = MyBase.Columns("ReturnPeymankariResid")
            Me.columnEndZayeatDoc = MyBase.Columns("EndZayeatDoc")
            Me.columnEndMovaghatRecidDoc = MyBase.Columns("EndMovaghatRecidDoc")
            Me.columnEndKeyfiCtrl = MyBase.Columns("EndKeyfiCtrl")
            Me.columnEndTolidHavale = MyBase.Columns("EndTolidHavale")
            Me.columnReturnZayeatDoc = MyBase.Columns("ReturnZayeatDoc")
            Me.columnReturnMovaghatRecidDoc = MyBase.Columns("ReturnMovaghatRecidDoc")
            Me.columnReturnKeyfiCtrl = MyBase.Columns("ReturnKeyfiCtrl")
            Me.columnReturnTolidHavale = MyBase.Columns("ReturnTolidHavale")
            Me.columnIsRole = MyBase.Columns("IsRole")
            Me.columnIsSelected = MyBase.Columns("IsSelected")
            Me.columnisValidDate = MyBase.Columns("isValidDate")
        End Sub
        
    End Class
    
End Class
