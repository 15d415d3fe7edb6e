Option Strict Off
Option Explicit On

Partial Public Class UsersInfovwData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_UsersInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvRepDfltUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.InvRepDfltUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvRepDfltUser' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.InvRepDfltUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalRepDfltUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SalRepDfltUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalRepDfltUser' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SalRepDfltUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayRepDfltUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.PayRepDfltUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayRepDfltUser' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.PayRepDfltUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashRepDfltUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CashRepDfltUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashRepDfltUser' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CashRepDfltUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvRepDfltUser() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SrvRepDfltUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrvRepDfltUser' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SrvRepDfltUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChngHavaleAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ChngHavaleAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChngHavaleAmt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ChngHavaleAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.InvCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvCode' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.InvCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanDoOptionalConf() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanDoOptionalConfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanDoOptionalConf' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanDoOptionalConfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowInvDocReport() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ShowInvDocReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowInvDocReport' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ShowInvDocReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndFirstCycle() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndFirstCycleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndFirstCycle' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndFirstCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndBuyReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndBuyReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBuyReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndBuyReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndPrdReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndPrdReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndPrdReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndPrdReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndBackIndBInv() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndBackIndBInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBackIndBInv' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndBackIndBInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndStockTransfer() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndStockTransferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndStockTransfer' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndStockTransferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndBackOfBuy() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndBackOfBuyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBackOfBuy' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndBackOfBuyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDirectUse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndDirectUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDirectUse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndDirectUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTransBetInv() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndTransBetInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTransBetInv' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndTransBetInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndRequest() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndRequestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndRequest' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndRequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndBuyRequest() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndBuyRequestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBuyRequest' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndBuyRequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndBuyOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndBuyOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBuyOrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndBuyOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTempReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndTempReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTempReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndTempReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndBackOfTempReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndBackOfTempReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBackOfTempReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndBackOfTempReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnFirstCycle() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnFirstCycleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnFirstCycle' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnFirstCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnBuyReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnBuyReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnBuyReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnBuyReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnPrdReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnPrdReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnPrdReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnPrdReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnBackIndBInv() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnBackIndBInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnBackIndBInv' in table 'vw_UsersInfo' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnBackIndBInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnStockTransfer() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnStockTransferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnStockTransfer' in table 'vw_UsersInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnStockTransferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnBackOfBuy() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnBackOfBuyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnBackOfBuy' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnBackOfBuyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnDirectUse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnDirectUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnDirectUse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnDirectUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnTransBetInv() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnTransBetInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnTransBetInv' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnTransBetInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnRequest() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnRequestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnRequest' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnRequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnBuyRequest() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnBuyRequestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnBuyRequest' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnBuyRequestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnBuyOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnBuyOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnBuyOrder' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnBuyOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnTempReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnTempReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnTempReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnTempReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnBackOfTempReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnBackOfTempReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnBackOfTempReceipt' in table 'vw_UsersInfo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnBackOfTempReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanActivitySalDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanActivitySalDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanActivitySalDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanActivitySalDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanIssueSalDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanIssueSalDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanIssueSalDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanIssueSalDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanReturnSalDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanReturnSalDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanReturnSalDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanReturnSalDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanIssueSrvDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanIssueSrvDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanIssueSrvDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanIssueSrvDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanDeleteSrvDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanDeleteSrvDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanDeleteSrvDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanDeleteSrvDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanChgInvDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanChgInvDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanChgInvDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanChgInvDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowCashDocReport() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ShowCashDocReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowCashDocReport' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ShowCashDocReportColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
