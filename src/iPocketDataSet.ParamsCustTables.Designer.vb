Option Strict Off
Option Explicit On

Partial Public Class iPocketDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paramsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnidPocketPC As Global.System.Data.DataColumn
        
        Private columnTrackNumber As Global.System.Data.DataColumn
        
        Private columnLocationTravel As Global.System.Data.DataColumn
        
        Private columnDateBegin As Global.System.Data.DataColumn
        
        Private columnDateEnd As Global.System.Data.DataColumn
        
        Private columnTimeBegin As Global.System.Data.DataColumn
        
        Private columnTimeEnd As Global.System.Data.DataColumn
        
        Private columnSalesMan As Global.System.Data.DataColumn
        
        Private columnFileName_QuantityOfPruducts As Global.System.Data.DataColumn
        
        Private columnFileName_Invoices As Global.System.Data.DataColumn
        
        Private columnFileName_Receipts As Global.System.Data.DataColumn
        
        Private columnidΕγκρισης As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddparamsRow(ByVal id As Integer, ByVal idPocketPC As String, ByVal TrackNumber As String, ByVal LocationTravel As String, ByVal DateBegin As String, ByVal DateEnd As String, ByVal TimeBegin As String, ByVal TimeEnd As String, ByVal SalesMan As String, ByVal FileName_QuantityOfPruducts As String, ByVal FileName_Invoices As String, ByVal FileName_Receipts As String, ByVal idΕγκρισης As String) As paramsRow
            Dim rowparamsRow As paramsRow = CType(Me.NewRow,paramsRow)
            Dim columnValuesArray() As Object = New Object() {id, idPocketPC, TrackNumber, LocationTravel, DateBegin, DateEnd, TimeBegin, TimeEnd, SalesMan, FileName_QuantityOfPruducts, FileName_Invoices, FileName_Receipts, idΕγκρισης}
            rowparamsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowparamsRow)
            Return rowparamsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As paramsRow
            Return CType(Me.Rows.Find(New Object() {id}),paramsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paramsDataTable = CType(MyBase.Clone,paramsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paramsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnidPocketPC = MyBase.Columns("idPocketPC")
            Me.columnTrackNumber = MyBase.Columns("TrackNumber")
            Me.columnLocationTravel = MyBase.Columns("LocationTravel")
            Me.columnDateBegin = MyBase.Columns("DateBegin")
            Me.columnDateEnd = MyBase.Columns("DateEnd")
            Me.columnTimeBegin = MyBase.Columns("TimeBegin")
            Me.columnTimeEnd = MyBase.Columns("TimeEnd")
            Me.columnSalesMan = MyBase.Columns("SalesMan")
            Me.columnFileName_QuantityOfPruducts = MyBase.Columns("FileName_QuantityOfPruducts")
            Me.columnFileName_Invoices = MyBase.Columns("FileName_Invoices")
            Me.columnFileName_Receipts = MyBase.Columns("FileName_Receipts")
            Me.columnidΕγκρισης = MyBase.Columns("idΕγκρισης")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnidPocketPC = New Global.System.Data.DataColumn("idPocketPC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidPocketPC)
            Me.columnTrackNumber = New Global.System.Data.DataColumn("TrackNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackNumber)
            Me.columnLocationTravel = New Global.System.Data.DataColumn("LocationTravel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationTravel)
            Me.columnDateBegin = New Global.System.Data.DataColumn("DateBegin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBegin)
            Me.columnDateEnd = New Global.System.Data.DataColumn("DateEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEnd)
            Me.columnTimeBegin = New Global.System.Data.DataColumn("TimeBegin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBegin)
            Me.columnTimeEnd = New Global.System.Data.DataColumn("TimeEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEnd)
            Me.columnSalesMan = New Global.System.Data.DataColumn("SalesMan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesMan)
            Me.columnFileName_QuantityOfPruducts = New Global.System.Data.DataColumn("FileName_QuantityOfPruducts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName_QuantityOfPruducts)
            Me.columnFileName_Invoices = New Global.System.Data.DataColumn("FileName_Invoices", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName_Invoices)
            Me.columnFileName_Receipts = New Global.System.Data.DataColumn("FileName_Receipts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileName_Receipts)
            Me.columnidΕγκρισης = New Global.System.Data.DataColumn("idΕγκρισης", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidΕγκρισης)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnidPocketPC.MaxLength = 100
            Me.columnTrackNumber.MaxLength = 100
            Me.columnLocationTravel.MaxLength = 100
            Me.columnDateBegin.MaxLength = 100
            Me.columnDateEnd.MaxLength = 100
            Me.columnTimeBegin.MaxLength = 100
            Me.columnTimeEnd.MaxLength = 100
            Me.columnSalesMan.MaxLength = 100
            Me.columnFileName_QuantityOfPruducts.MaxLength = 200
            Me.columnFileName_Invoices.MaxLength = 200
            Me.columnFileName_Receipts.MaxLength = 200
            Me.columnidΕγκρισης.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewparamsRow() As paramsRow
            Return CType(Me.NewRow,paramsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paramsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paramsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.paramsRowChangedEvent) Is Nothing) Then
                RaiseEvent paramsRowChanged(Me, New paramsRowChangeEvent(CType(e.Row,paramsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paramsRowChangingEvent) Is Nothing) Then
                RaiseEvent paramsRowChanging(Me, New paramsRowChangeEvent(CType(e.Row,paramsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paramsRowDeletedEvent) Is Nothing) Then
                RaiseEvent paramsRowDeleted(Me, New paramsRowChangeEvent(CType(e.Row,paramsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paramsRowDeletingEvent) Is Nothing) Then
                RaiseEvent paramsRowDeleting(Me, New paramsRowChangeEvent(CType(e.Row,paramsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveparamsRow(ByVal row As paramsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As iPocketDataSet = New iPocketDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paramsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CustDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnAddr As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnTaxNo As Global.System.Data.DataColumn
        
        Private columnTaxOffice As Global.System.Data.DataColumn
        
        Private columnYpoloipo As Global.System.Data.DataColumn
        
        Private columnElegxosPlafon As Global.System.Data.DataColumn
        
        Private columnPlafon As Global.System.Data.DataColumn
        
        Private columnAggreament As Global.System.Data.DataColumn
        
        Private columnDromologio As Global.System.Data.DataColumn
        
        Private columnKatFPA As Global.System.Data.DataColumn
        
        Private columnArTajinom As Global.System.Data.DataColumn
        
        Private columnLastEdit As Global.System.Data.DataColumn
        
        Private columnProfess As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Cust"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxOffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YpoloipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYpoloipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ElegxosPlafonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElegxosPlafon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlafonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlafon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AggreamentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAggreament
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DromologioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDromologio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KatFPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKatFPA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArTajinomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArTajinom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastEdit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProfessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustRow
            Get
                Return CType(Me.Rows(index),CustRow)
            End Get
        End Property
        
        Public Event CustRowChanging As CustRowChangeEventHandler
        
        Public Event CustRowChanged As CustRowChangeEventHandler
        
        Public Event CustRowDeleting As CustRowChangeEventHandler
        
        Public Event CustRowDeleted As CustRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCustRow(ByVal row As CustRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCustRow(ByVal Code As String, ByVal Name As String, ByVal Addr As String, ByVal Town As String, ByVal Tel As String, ByVal TaxNo As String, ByVal TaxOffice As String, ByVal Ypoloipo As Single, ByVal ElegxosPlafon As Integer, ByVal Plafon As Single, ByVal Aggreament As String, ByVal Dromologio As Single, ByVal KatFPA As Integer, ByVal ArTajinom As Single, ByVal LastEdit As Date, ByVal Profess As String) As CustRow
            Dim rowCustRow As CustRow = CType(Me.NewRow,CustRow)
            Dim columnValuesArray() As Object = New Object() {Code, Name, Addr, Town, Tel, TaxNo, TaxOffice, Ypoloipo, ElegxosPlafon, Plafon, Aggreament, Dromologio, KatFPA, ArTajinom, LastEdit, Profess}
            rowCustRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustRow)
            Return rowCustRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCode(ByVal Code As String) As CustRow
            Return CType(Me.Rows.Find(New Object() {Code}),CustRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustDataTable = CType(MyBase.Clone,CustDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddr = MyBase.Columns("Addr")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnTaxNo = MyBase.Columns("TaxNo")
            Me.columnTaxOffice = MyBase.Columns("TaxOffice")
            Me.columnYpoloipo = MyBase.Columns("Ypoloipo")
            Me.columnElegxosPlafon = MyBase.Columns("ElegxosPlafon")
            Me.columnPlafon = MyBase.Columns("Plafon")
            Me.columnAggreament = MyBase.Columns("Aggreament")
            Me.columnDromologio = MyBase.Columns("Dromologio")
            Me.columnKatFPA = MyBase.Columns("KatFPA")
            Me.columnArTajinom = MyBase.Columns("ArTajinom")
            Me.columnLastEdit = MyBase.Columns("LastEdit")
            Me.columnProfess = MyBase.Columns("Profess")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAddr = New Global.System.Data.DataColumn("Addr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnTaxNo = New Global.System.Data.DataColumn("TaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxNo)
            Me.columnTaxOffice = New Global.System.Data.DataColumn("TaxOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxOffice)
            Me.columnYpoloipo = New Global.System.Data.DataColumn("Ypoloipo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYpoloipo)
            Me.columnElegxosPlafon = New Global.System.Data.DataColumn("ElegxosPlafon", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElegxosPlafon)
            Me.columnPlafon = New Global.System.Data.DataColumn("Plafon", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlafon)
            Me.columnAggreament = New Global.System.Data.DataColumn("Aggreament", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAggreament)
            Me.columnDromologio = New Global.System.Data.DataColumn("Dromologio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDromologio)
            Me.columnKatFPA = New Global.System.Data.DataColumn("KatFPA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKatFPA)
            Me.columnArTajinom = New Global.System.Data.DataColumn("ArTajinom", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArTajinom)
            Me.columnLastEdit = New Global.System.Data.DataColumn("LastEdit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastEdit)
            Me.columnProfess = New Global.System.Data.DataColumn("Profess", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfess)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
            Me.columnCode.MaxLength = 15
            Me.columnName.MaxLength = 60
            Me.columnAddr.MaxLength = 40
            Me.columnTown.MaxLength = 20
            Me.columnTel.MaxLength = 20
            Me.columnTaxNo.MaxLength = 20
            Me.columnTaxOffice.MaxLength = 20
            Me.columnAggreament.MaxLength = 3
            Me.columnProfess.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCustRow() As CustRow
            Return CType(Me.NewRow,CustRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CustRowChangedEvent) Is Nothing) Then
                RaiseEvent CustRowChanged(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CustRowChangingEvent) Is Nothing) Then
                RaiseEvent CustRowChanging(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustRowDeleted(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustRowDeleting(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCustRow(ByVal row As CustRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
