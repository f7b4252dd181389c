Option Strict Off
Option Explicit On

Partial Public Class iPocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Prod1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescNull()
            Me(Me.tableProd1.DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMNull() As Boolean
            Return Me.IsNull(Me.tableProd1.MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMNull()
            Me(Me.tableProd1.MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableProd1.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableProd1.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVatNull() As Boolean
            Return Me.IsNull(Me.tableProd1.VatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVatNull()
            Me(Me.tableProd1.VatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableProd1.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableProd1.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYpoloipoNull() As Boolean
            Return Me.IsNull(Me.tableProd1.YpoloipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYpoloipoNull()
            Me(Me.tableProd1.YpoloipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsΠωλήσειςNull() As Boolean
            Return Me.IsNull(Me.tableProd1.ΠωλήσειςColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetΠωλήσειςNull()
            Me(Me.tableProd1.ΠωλήσειςColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsΕπιστροφέςNull() As Boolean
            Return Me.IsNull(Me.tableProd1.ΕπιστροφέςColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetΕπιστροφέςNull()
            Me(Me.tableProd1.ΕπιστροφέςColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsΕπιστραφένταNull() As Boolean
            Return Me.IsNull(Me.tableProd1.ΕπιστραφένταColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetΕπιστραφένταNull()
            Me(Me.tableProd1.ΕπιστραφένταColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ΛίσταΠαραστατικώνRow
        Inherits Global.System.Data.DataRow
        
        Private tableΛίσταΠαραστατικών As ΛίσταΠαραστατικώνDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΛίσταΠαραστατικών = CType(Me.Table,ΛίσταΠαραστατικώνDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.ParCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParCode' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.ParCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.ParNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParNo' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.ParNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalEnd() As Single
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.TotalEndColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalEnd' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.TotalEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.CustCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustCode' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.CustCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr() As String
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.AddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Addr' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.AddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Town() As String
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.TownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Town' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.TownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Single
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.TotalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalVat() As Single
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.TotalVatColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalVat' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.TotalVatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pay() As Single
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.PayColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pay' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.PayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idAddr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.idAddrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idAddr' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.idAddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesMan() As String
            Get
                Try 
                    Return CType(Me(Me.tableΛίσταΠαραστατικών.SalesManColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesMan' in table 'ΛίσταΠαραστατικών' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΛίσταΠαραστατικών.SalesManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParCodeNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.ParCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParCodeNull()
            Me(Me.tableΛίσταΠαραστατικών.ParCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParNoNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.ParNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParNoNull()
            Me(Me.tableΛίσταΠαραστατικών.ParNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableΛίσταΠαραστατικών.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalEndNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.TotalEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalEndNull()
            Me(Me.tableΛίσταΠαραστατικών.TotalEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustCodeNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.CustCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustCodeNull()
            Me(Me.tableΛίσταΠαραστατικών.CustCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableΛίσταΠαραστατικών.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddrNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.AddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddrNull()
            Me(Me.tableΛίσταΠαραστατικών.AddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTownNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.TownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTownNull()
            Me(Me.tableΛίσταΠαραστατικών.TownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalNull()
            Me(Me.tableΛίσταΠαραστατικών.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalVatNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.TotalVatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalVatNull()
            Me(Me.tableΛίσταΠαραστατικών.TotalVatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.PayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayNull()
            Me(Me.tableΛίσταΠαραστατικών.PayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableΛίσταΠαραστατικών.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidAddrNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.idAddrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidAddrNull()
            Me(Me.tableΛίσταΠαραστατικών.idAddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesManNull() As Boolean
            Return Me.IsNull(Me.tableΛίσταΠαραστατικών.SalesManColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesManNull()
            Me(Me.tableΛίσταΠαραστατικών.SalesManColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Details4ExportRow
        Inherits Global.System.Data.DataRow
        
        Private tableDetails4Export As Details4ExportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDetails4Export = CType(Me.Table,Details4ExportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeaderID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.HeaderIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeaderID' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.HeaderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProdCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.ProdCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProdCode' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.ProdCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quantity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.QuantityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.PriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.DiscountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Total() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.TotalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descr() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.DescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descr' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.DescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalVAT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.TotalVATColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalVAT' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.TotalVATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalEND() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.TotalENDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalEND' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.TotalENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pay() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.PayColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pay' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.PayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VATpososto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.VATposostoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VATpososto' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.VATposostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.ParCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParCode' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.ParCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.ParNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParNo' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.ParNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDetails4Export.CustCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustCode' in table 'Details4Export' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDetails4Export.CustCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
