Partial Public Class iPocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddrNull()
            Me(Me.tableCust.AddrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTownNull() As Boolean
            Return Me.IsNull(Me.tableCust.TownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTownNull()
            Me(Me.tableCust.TownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tableCust.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tableCust.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNoNull() As Boolean
            Return Me.IsNull(Me.tableCust.TaxNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNoNull()
            Me(Me.tableCust.TaxNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxOfficeNull() As Boolean
            Return Me.IsNull(Me.tableCust.TaxOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxOfficeNull()
            Me(Me.tableCust.TaxOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYpoloipoNull() As Boolean
            Return Me.IsNull(Me.tableCust.YpoloipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYpoloipoNull()
            Me(Me.tableCust.YpoloipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElegxosPlafonNull() As Boolean
            Return Me.IsNull(Me.tableCust.ElegxosPlafonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElegxosPlafonNull()
            Me(Me.tableCust.ElegxosPlafonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlafonNull() As Boolean
            Return Me.IsNull(Me.tableCust.PlafonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlafonNull()
            Me(Me.tableCust.PlafonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAggreamentNull() As Boolean
            Return Me.IsNull(Me.tableCust.AggreamentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAggreamentNull()
            Me(Me.tableCust.AggreamentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDromologioNull() As Boolean
            Return Me.IsNull(Me.tableCust.DromologioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDromologioNull()
            Me(Me.tableCust.DromologioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKatFPANull() As Boolean
            Return Me.IsNull(Me.tableCust.KatFPAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKatFPANull()
            Me(Me.tableCust.KatFPAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArTajinomNull() As Boolean
            Return Me.IsNull(Me.tableCust.ArTajinomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArTajinomNull()
            Me(Me.tableCust.ArTajinomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastEditNull() As Boolean
            Return Me.IsNull(Me.tableCust.LastEditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastEditNull()
            Me(Me.tableCust.LastEditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessNull() As Boolean
            Return Me.IsNull(Me.tableCust.ProfessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessNull()
            Me(Me.tableCust.ProfessColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FormsPrintingRow
        Inherits Global.System.Data.DataRow
        
        Private tableFormsPrinting As FormsPrintingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormsPrinting = CType(Me.Table,FormsPrintingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableFormsPrinting.idColumn),Integer)
            End Get
            Set
                Me(Me.tableFormsPrinting.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DocuType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrinting.DocuTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocuType' in table 'FormsPrinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrinting.DocuTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrinting.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'FormsPrinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrinting.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrinting.HeightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'FormsPrinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrinting.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Header() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrinting.HeaderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Header' in table 'FormsPrinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrinting.HeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrinting.LinesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines' in table 'FormsPrinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrinting.LinesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Footer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrinting.FooterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Footer' in table 'FormsPrinting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrinting.FooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDocuTypeNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrinting.DocuTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDocuTypeNull()
            Me(Me.tableFormsPrinting.DocuTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrinting.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableFormsPrinting.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrinting.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tableFormsPrinting.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeaderNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrinting.HeaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeaderNull()
            Me(Me.tableFormsPrinting.HeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinesNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrinting.LinesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinesNull()
            Me(Me.tableFormsPrinting.LinesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFooterNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrinting.FooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFooterNull()
            Me(Me.tableFormsPrinting.FooterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FormsPrintingDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableFormsPrintingDetails As FormsPrintingDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFormsPrintingDetails = CType(Me.Table,FormsPrintingDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableFormsPrintingDetails.idColumn),Integer)
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'FormsPrintingDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FieldName' in table 'FormsPrintingDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Segment() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.SegmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Segment' in table 'FormsPrintingDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.SegmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RowPrint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.RowPrintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowPrint' in table 'FormsPrintingDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.RowPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WidthPrint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.WidthPrintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WidthPrint' in table 'FormsPrintingDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.WidthPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Format() As String
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.FormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Format' in table 'FormsPrintingDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.FormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idFormsPrinting() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.idFormsPrintingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idFormsPrinting' in table 'FormsPrintingDetails' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.idFormsPrintingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColumnPrint() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFormsPrintingDetails.ColumnPrintColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColumnPrint' in table 'FormsPrintingDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFormsPrintingDetails.ColumnPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableFormsPrintingDetails.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFieldNameNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.FieldNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFieldNameNull()
            Me(Me.tableFormsPrintingDetails.FieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSegmentNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.SegmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSegmentNull()
            Me(Me.tableFormsPrintingDetails.SegmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRowPrintNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.RowPrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRowPrintNull()
            Me(Me.tableFormsPrintingDetails.RowPrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWidthPrintNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.WidthPrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWidthPrintNull()
            Me(Me.tableFormsPrintingDetails.WidthPrintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormatNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.FormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormatNull()
            Me(Me.tableFormsPrintingDetails.FormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidFormsPrintingNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.idFormsPrintingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidFormsPrintingNull()
            Me(Me.tableFormsPrintingDetails.idFormsPrintingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumnPrintNull() As Boolean
            Return Me.IsNull(Me.tableFormsPrintingDetails.ColumnPrintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumnPrintNull()
            Me(Me.tableFormsPrintingDetails.ColumnPrintColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Prod_SDARow
        Inherits Global.System.Data.DataRow
        
        Private tableProd_SDA As Prod_SDADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProd_SDA = CType(Me.Table,Prod_SDADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodeSmall() As String
            Get
                Return CType(Me(Me.tableProd_SDA.CodeSmallColumn),String)
            End Get
            Set
                Me(Me.tableProd_SDA.CodeSmallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ypoloipo() As Single
            Get
                Return CType(Me(Me.tableProd_SDA.YpoloipoColumn),Single)
            End Get
            Set
                Me(Me.tableProd_SDA.YpoloipoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Prod1Row
        Inherits Global.System.Data.DataRow
        
        Private tableProd1 As Prod1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProd1 = CType(Me.Table,Prod1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableProd1.CodeColumn),String)
            End Get
            Set
                Me(Me.tableProd1.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProd1.DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MM() As String
            Get
                Try 
                    Return CType(Me(Me.tableProd1.MMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MM' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProd1.PriceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vat() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProd1.VatColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vat' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.VatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableProd1.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ypoloipo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProd1.YpoloipoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ypoloipo' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.YpoloipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArTajinomisis() As Integer
            Get
                Return CType(Me(Me.tableProd1.ArTajinomisisColumn),Integer)
            End Get
            Set
                Me(Me.tableProd1.ArTajinomisisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustCode() As String
            Get
                Return CType(Me(Me.tableProd1.CustCodeColumn),String)
            End Get
            Set
                Me(Me.tableProd1.CustCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableProd1.idColumn),Integer)
            End Get
            Set
                Me(Me.tableProd1.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Πωλήσεις() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProd1.ΠωλήσειςColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πωλήσεις' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.ΠωλήσειςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Επιστροφές() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProd1.ΕπιστροφέςColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Επιστροφές' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.ΕπιστροφέςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Επιστραφέντα() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProd1.ΕπιστραφένταColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Επιστραφέντα' in table 'Prod1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProd1.ΕπιστραφένταColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescNull() As Boolean
            Return Me.IsNull(Me.tableProd1.DescColumn)
        End Function
        
    End Class
    
End Class
