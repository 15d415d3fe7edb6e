Option Strict Off
Option Explicit On

Partial Public Class UsersInfovwData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class vw_UsersInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanChgCashDocDat() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanChgCashDocDatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanChgCashDocDat' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanChgCashDocDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanChgSalReqDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanChgSalReqDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanChgSalReqDate' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanChgSalReqDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanChgSalOrderDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanChgSalOrderDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanChgSalOrderDate' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanChgSalOrderDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanChgSalFactorDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanChgSalFactorDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanChgSalFactorDate' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanChgSalFactorDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndProductReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndProductReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndProductReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndProductReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnProductReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnProductReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnProductReceipt' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnProductReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvCanRelapse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.InvCanRelapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvCanRelapse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.InvCanRelapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalCanRelapse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SalCanRelapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalCanRelapse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SalCanRelapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayCanRelapse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.PayCanRelapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayCanRelapse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.PayCanRelapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CashCanRelapse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CashCanRelapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashCanRelapse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CashCanRelapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvCanRelapse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.SrvCanRelapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrvCanRelapse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.SrvCanRelapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AstCanRelapse() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.AstCanRelapseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AstCanRelapse' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.AstCanRelapseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanChgAccDocDat() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanChgAccDocDatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanChgAccDocDat' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanChgAccDocDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanchgSrvDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanchgSrvDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanchgSrvDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanchgSrvDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndAssetDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndAssetDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndAssetDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndAssetDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnAssetDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnAssetDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnAssetDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnAssetDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndPeymankarDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndPeymankarDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndPeymankarDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndPeymankarDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnPeymankarDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnPeymankarDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnPeymankarDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnPeymankarDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndPeymankariResid() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndPeymankariResidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndPeymankariResid' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndPeymankariResidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnPeymankariResid() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnPeymankariResidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnPeymankariResid' in table 'vw_UsersInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnPeymankariResidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndZayeatDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndZayeatDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndZayeatDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndZayeatDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndMovaghatRecidDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndMovaghatRecidDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndMovaghatRecidDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndMovaghatRecidDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndKeyfiCtrl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndKeyfiCtrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndKeyfiCtrl' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndKeyfiCtrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndTolidHavale() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndTolidHavaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTolidHavale' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndTolidHavaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnZayeatDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnZayeatDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnZayeatDoc' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnZayeatDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnMovaghatRecidDoc() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnMovaghatRecidDocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnMovaghatRecidDoc' in table 'vw_UsersInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnMovaghatRecidDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnKeyfiCtrl() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnKeyfiCtrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnKeyfiCtrl' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnKeyfiCtrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReturnTolidHavale() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ReturnTolidHavaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnTolidHavale' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ReturnTolidHavaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreateAccRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreateAccRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreateAccRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreateAccRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreateCashRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreateCashRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreateCashRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreateCashRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreateInvRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreateInvRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreateInvRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreateInvRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreateSalRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreateSalRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreateSalRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreateSalRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreatePayRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreatePayRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreatePayRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreatePayRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreateSrvRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreateSrvRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreateSrvRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreateSrvRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreatePcmRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreatePcmRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreatePcmRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreatePcmRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreatePpmRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreatePpmRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreatePpmRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreatePpmRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreatePmmRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreatePmmRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreatePmmRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreatePmmRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserCreateQcmRep() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserCreateQcmRepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserCreateQcmRep' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserCreateQcmRepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowPpmDocReport() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.ShowPpmDocReportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowPpmDocReport' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.ShowPpmDocReportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanUserSaveDirectFactor() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.CanUserSaveDirectFactorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanUserSaveDirectFactor' in table 'vw_UsersInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.CanUserSaveDirectFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndInvResid() As String
            Get
                Try 
                    Return CType(Me(Me.tablevw_UsersInfo.EndInvResidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndInvResid' in table 'vw_UsersInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevw_UsersInfo.EndInvResidColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
