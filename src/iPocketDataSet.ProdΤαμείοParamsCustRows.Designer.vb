Option Strict Off
Option Explicit On

Partial Public Class iPocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProdRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMNull()
            Me(Me.tableProd.MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableProd.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableProd.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVatNull() As Boolean
            Return Me.IsNull(Me.tableProd.VatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVatNull()
            Me(Me.tableProd.VatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableProd.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableProd.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYpoloipoNull() As Boolean
            Return Me.IsNull(Me.tableProd.YpoloipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYpoloipoNull()
            Me(Me.tableProd.YpoloipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ΤαμείοRow
        Inherits Global.System.Data.DataRow
        
        Private tableΤαμείο As ΤαμείοDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableΤαμείο = CType(Me.Table,ΤαμείοDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableΤαμείο.ParCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParCode' in table 'Ταμείο' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΤαμείο.ParCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Πλήθος() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableΤαμείο.ΠλήθοςColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Πλήθος' in table 'Ταμείο' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΤαμείο.ΠλήθοςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ΑξίαΠαρασατατικών() As Double
            Get
                Try 
                    Return CType(Me(Me.tableΤαμείο.ΑξίαΠαρασατατικώνColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ΑξίαΠαρασατατικών' in table 'Ταμείο' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΤαμείο.ΑξίαΠαρασατατικώνColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Εισπράξεις() As Double
            Get
                Try 
                    Return CType(Me(Me.tableΤαμείο.ΕισπράξειςColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Εισπράξεις' in table 'Ταμείο' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableΤαμείο.ΕισπράξειςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParCodeNull() As Boolean
            Return Me.IsNull(Me.tableΤαμείο.ParCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParCodeNull()
            Me(Me.tableΤαμείο.ParCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsΠλήθοςNull() As Boolean
            Return Me.IsNull(Me.tableΤαμείο.ΠλήθοςColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetΠλήθοςNull()
            Me(Me.tableΤαμείο.ΠλήθοςColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsΑξίαΠαρασατατικώνNull() As Boolean
            Return Me.IsNull(Me.tableΤαμείο.ΑξίαΠαρασατατικώνColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetΑξίαΠαρασατατικώνNull()
            Me(Me.tableΤαμείο.ΑξίαΠαρασατατικώνColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsΕισπράξειςNull() As Boolean
            Return Me.IsNull(Me.tableΤαμείο.ΕισπράξειςColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetΕισπράξειςNull()
            Me(Me.tableΤαμείο.ΕισπράξειςColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paramsRow
        Inherits Global.System.Data.DataRow
        
        Private tableparams As paramsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableparams = CType(Me.Table,paramsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableparams.idColumn),Integer)
            End Get
            Set
                Me(Me.tableparams.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idPocketPC() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.idPocketPCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idPocketPC' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.idPocketPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TrackNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.TrackNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrackNumber' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.TrackNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationTravel() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.LocationTravelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationTravel' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.LocationTravelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateBegin() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.DateBeginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateBegin' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.DateBeginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.DateEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateEnd' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.DateEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBegin() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.TimeBeginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBegin' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.TimeBeginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.TimeEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeEnd' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.TimeEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesMan() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.SalesManColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesMan' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.SalesManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileName_QuantityOfPruducts() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.FileName_QuantityOfPruductsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName_QuantityOfPruducts' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.FileName_QuantityOfPruductsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileName_Invoices() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.FileName_InvoicesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName_Invoices' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.FileName_InvoicesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileName_Receipts() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.FileName_ReceiptsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileName_Receipts' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.FileName_ReceiptsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idΕγκρισης() As String
            Get
                Try 
                    Return CType(Me(Me.tableparams.idΕγκρισηςColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idΕγκρισης' in table 'params' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableparams.idΕγκρισηςColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidPocketPCNull() As Boolean
            Return Me.IsNull(Me.tableparams.idPocketPCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidPocketPCNull()
            Me(Me.tableparams.idPocketPCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrackNumberNull() As Boolean
            Return Me.IsNull(Me.tableparams.TrackNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrackNumberNull()
            Me(Me.tableparams.TrackNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationTravelNull() As Boolean
            Return Me.IsNull(Me.tableparams.LocationTravelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationTravelNull()
            Me(Me.tableparams.LocationTravelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateBeginNull() As Boolean
            Return Me.IsNull(Me.tableparams.DateBeginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateBeginNull()
            Me(Me.tableparams.DateBeginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateEndNull() As Boolean
            Return Me.IsNull(Me.tableparams.DateEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateEndNull()
            Me(Me.tableparams.DateEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeBeginNull() As Boolean
            Return Me.IsNull(Me.tableparams.TimeBeginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeBeginNull()
            Me(Me.tableparams.TimeBeginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeEndNull() As Boolean
            Return Me.IsNull(Me.tableparams.TimeEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeEndNull()
            Me(Me.tableparams.TimeEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesManNull() As Boolean
            Return Me.IsNull(Me.tableparams.SalesManColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesManNull()
            Me(Me.tableparams.SalesManColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileName_QuantityOfPruductsNull() As Boolean
            Return Me.IsNull(Me.tableparams.FileName_QuantityOfPruductsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileName_QuantityOfPruductsNull()
            Me(Me.tableparams.FileName_QuantityOfPruductsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileName_InvoicesNull() As Boolean
            Return Me.IsNull(Me.tableparams.FileName_InvoicesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileName_InvoicesNull()
            Me(Me.tableparams.FileName_InvoicesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileName_ReceiptsNull() As Boolean
            Return Me.IsNull(Me.tableparams.FileName_ReceiptsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileName_ReceiptsNull()
            Me(Me.tableparams.FileName_ReceiptsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidΕγκρισηςNull() As Boolean
            Return Me.IsNull(Me.tableparams.idΕγκρισηςColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidΕγκρισηςNull()
            Me(Me.tableparams.idΕγκρισηςColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CustRow
        Inherits Global.System.Data.DataRow
        
        Private tableCust As CustDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCust = CType(Me.Table,CustDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Return CType(Me(Me.tableCust.CodeColumn),String)
            End Get
            Set
                Me(Me.tableCust.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.AddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Addr' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.AddrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Town() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.TownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Town' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.TownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.TaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxNo' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.TaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.TaxOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxOffice' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.TaxOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ypoloipo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCust.YpoloipoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ypoloipo' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.YpoloipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElegxosPlafon() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCust.ElegxosPlafonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElegxosPlafon' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.ElegxosPlafonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plafon() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCust.PlafonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plafon' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.PlafonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aggreament() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.AggreamentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aggreament' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.AggreamentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dromologio() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCust.DromologioColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dromologio' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.DromologioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KatFPA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCust.KatFPAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KatFPA' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.KatFPAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArTajinom() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCust.ArTajinomColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArTajinom' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.ArTajinomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastEdit() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCust.LastEditColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastEdit' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.LastEditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Profess() As String
            Get
                Try 
                    Return CType(Me(Me.tableCust.ProfessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Profess' in table 'Cust' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCust.ProfessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableCust.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableCust.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddrNull() As Boolean
            Return Me.IsNull(Me.tableCust.AddrColumn)
        End Function
        
    End Class
    
End Class
