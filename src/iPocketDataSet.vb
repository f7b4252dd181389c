'''<summary>
'''Πρόκειται για μια ενιαία γραφόμενη με ισχυρούς όρους κλάση οργάνωσης δεδομένων.
'''</summary>
<Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("iPocketDataSet"), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class iPocketDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each table field caches the typed table registered in MyBase.Tables under the same name.
    ''' InitClass creates and registers the tables. InitVars re-reads the fields from the collection
    ''' after a clone, an XML read or a table removal, so the fields and the collection stay in
    ''' step. A field is Nothing whenever its table is absent from the collection.
    ''' </summary>
    Private tableCustAddrs As CustAddrsDataTable
    
    Private tableDetails As DetailsDataTable
    
    Private tableHeaders As HeadersDataTable
    
    Private tableParast As ParastDataTable
    
    Private tableProd As ProdDataTable
    
    Private tableΤαμείο As ΤαμείοDataTable
    
    Private tableparams As paramsDataTable
    
    Private tableCust As CustDataTable
    
    Private tableFormsPrinting As FormsPrintingDataTable
    
    Private tableFormsPrintingDetails As FormsPrintingDetailsDataTable
    
    Private tableProd_SDA As Prod_SDADataTable
    
    Private tableProd1 As Prod1DataTable
    
    Private tableΛίσταΠαραστατικών As ΛίσταΠαραστατικώνDataTable
    
    Private tableDetails4Export As Details4ExportDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, and InitClass sets the same value again. The
    ''' SchemaSerializationMode override reads and writes only this field, so Clone has to copy it
    ''' across by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so that all fourteen tables are added as one
        ' initialization step.
        Me.BeginInit
        Me.InitClass
        ' The same handler watches both the Tables and Relations collections. It is attached only
        ' after InitClass has added the tables, and because SchemaChanged reacts only to removals,
        ' it matters only for later changes to the set's shape.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property CustAddrs() As CustAddrsDataTable
        Get
            ' Returns the cached field rather than looking the table up by name. After a table
            ' removal, or an XML read that lacked a CustAddrs table, this is Nothing until the
            ' name is present again and InitVars has run.
            Return Me.tableCustAddrs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Details() As DetailsDataTable
        Get
            Return Me.tableDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Headers() As HeadersDataTable
        Get
            Return Me.tableHeaders
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Parast() As ParastDataTable
        Get
            Return Me.tableParast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Prod() As ProdDataTable
        Get
            Return Me.tableProd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Ταμείο() As ΤαμείοDataTable
        Get
            Return Me.tableΤαμείο
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property params() As paramsDataTable
        Get
            Return Me.tableparams
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Cust() As CustDataTable
        Get
            Return Me.tableCust
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property FormsPrinting() As FormsPrintingDataTable
        Get
            Return Me.tableFormsPrinting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property FormsPrintingDetails() As FormsPrintingDetailsDataTable
        Get
            Return Me.tableFormsPrintingDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Prod_SDA() As Prod_SDADataTable
        Get
            Return Me.tableProd_SDA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Prod1() As Prod1DataTable
        Get
            Return Me.tableProd1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property ΛίσταΠαραστατικών() As ΛίσταΠαραστατικώνDataTable
        Get
            Return Me.tableΛίσταΠαραστατικών
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property Details4Export() As Details4ExportDataTable
        Get
            ' Like the other table properties, this gives typed access without a cast. It depends
            ' on InitVars having run after any change to MyBase.Tables.
            Return Me.tableDetails4Export
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Backed by the private field, which is why Clone sets it on the copy explicitly.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadows only to expose the base collection unchanged. The typed table properties
            ' above are the usual way to reach a table.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' The base DataSet calls this override so the derived class can build its schema. It
        ' repeats the constructor's setup but does not attach the SchemaChanged handler.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone yields an iPocketDataSet whose private table fields are not yet bound to
        ' its own Tables collection, so InitVars points them, and each table's column fields, at
        ' the copy's objects.
        Dim cln As iPocketDataSet = CType(MyBase.Clone,iPocketDataSet)
        cln.InitVars
        ' The mode lives in a private field, so it is copied separately from the schema.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false stops component serialization from persisting the Tables collection;
        ' InitClass rebuilds it on every construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables, but for the Relations collection, which InitClass does
        ' not populate.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' When the XML carries its own schema, the set is rebuilt from that schema. Otherwise the
        ' data is read into the tables the constructor already created.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the set so the tables recreated below do not collide with the ones
            ' InitClass made.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' A plain DataSet acts as staging, so the incoming schema and rows can be inspected by
            ' table name before anything reaches this set.
            ds.ReadXml(reader)
            ' Only tables present in the XML are recreated. The Friend constructor copies
            ' table-level settings only, with no columns or rows, so each new typed table stays
            ' empty until the Merge below. A table missing from the XML leaves its typed field
            ' Nothing after InitVars.
            If (Not (ds.Tables("CustAddrs")) Is Nothing) Then
                MyBase.Tables.Add(New CustAddrsDataTable(ds.Tables("CustAddrs")))
            End If
            If (Not (ds.Tables("Details")) Is Nothing) Then
                MyBase.Tables.Add(New DetailsDataTable(ds.Tables("Details")))
            End If
            If (Not (ds.Tables("Headers")) Is Nothing) Then
                MyBase.Tables.Add(New HeadersDataTable(ds.Tables("Headers")))
            End If
            If (Not (ds.Tables("Parast")) Is Nothing) Then
                MyBase.Tables.Add(New ParastDataTable(ds.Tables("Parast")))
            End If
            If (Not (ds.Tables("Prod")) Is Nothing) Then
                MyBase.Tables.Add(New ProdDataTable(ds.Tables("Prod")))
            End If
            If (Not (ds.Tables("Ταμείο")) Is Nothing) Then
                MyBase.Tables.Add(New ΤαμείοDataTable(ds.Tables("Ταμείο")))
            End If
            If (Not (ds.Tables("params")) Is Nothing) Then
                MyBase.Tables.Add(New paramsDataTable(ds.Tables("params")))
            End If
            If (Not (ds.Tables("Cust")) Is Nothing) Then
                MyBase.Tables.Add(New CustDataTable(ds.Tables("Cust")))
            End If
            If (Not (ds.Tables("FormsPrinting")) Is Nothing) Then
                MyBase.Tables.Add(New FormsPrintingDataTable(ds.Tables("FormsPrinting")))
            End If
            If (Not (ds.Tables("FormsPrintingDetails")) Is Nothing) Then
                MyBase.Tables.Add(New FormsPrintingDetailsDataTable(ds.Tables("FormsPrintingDetails")))
            End If
            If (Not (ds.Tables("Prod_SDA")) Is Nothing) Then
                MyBase.Tables.Add(New Prod_SDADataTable(ds.Tables("Prod_SDA")))
            End If
            If (Not (ds.Tables("Prod1")) Is Nothing) Then
                MyBase.Tables.Add(New Prod1DataTable(ds.Tables("Prod1")))
            End If
            If (Not (ds.Tables("ΛίσταΠαραστατικών")) Is Nothing) Then
                MyBase.Tables.Add(New ΛίσταΠαραστατικώνDataTable(ds.Tables("ΛίσταΠαραστατικών")))
            End If
            If (Not (ds.Tables("Details4Export")) Is Nothing) Then
                MyBase.Tables.Add(New Details4ExportDataTable(ds.Tables("Details4Export")))
            End If
            ' The set-level properties are copied before merging so that the merged tables inherit
            ' the incoming locale, namespace and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' Constraint checking follows the incoming set, so a source with EnforceConstraints
            ' False lets rows that break uniqueness through during the merge.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the incoming columns to the empty typed
            ' tables matched by name, and then copy the rows. Tables in the XML with names unknown
            ' to this class are added as plain DataTables.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Runs after the merge because the typed tables gain their columns only during it;
            ' calling earlier would leave every column field Nothing.
            Me.InitVars
        Else
            ' Reads straight into the existing typed tables, whose columns InitClass created.
            ' InitVars is then called to re-bind the table fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' The schema is written into memory so it can be parsed back as an XmlSchema object.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because the writer leaves the stream at its end, where Read would
        ' find nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        ' Shorthand for the full rebind: the set's table fields plus each table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType on a Tables lookup yields Nothing when no table has that name. It throws
        ' InvalidCastException if a table with that name exists but is not the typed class, such
        ' as a plain DataTable added by other code.
        Me.tableCustAddrs = CType(MyBase.Tables("CustAddrs"),CustAddrsDataTable)
        ' With initTable False, only the set's table fields are refreshed and each table's column
        ' fields are left as they were. Every call shown here passes True.
        If (initTable = true) Then
            If (Not (Me.tableCustAddrs) Is Nothing) Then
                Me.tableCustAddrs.InitVars
            End If
        End If
        Me.tableDetails = CType(MyBase.Tables("Details"),DetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetails) Is Nothing) Then
                Me.tableDetails.InitVars
            End If
        End If
        Me.tableHeaders = CType(MyBase.Tables("Headers"),HeadersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHeaders) Is Nothing) Then
                Me.tableHeaders.InitVars
            End If
        End If
        Me.tableParast = CType(MyBase.Tables("Parast"),ParastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParast) Is Nothing) Then
                Me.tableParast.InitVars
            End If
        End If
        Me.tableProd = CType(MyBase.Tables("Prod"),ProdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProd) Is Nothing) Then
                Me.tableProd.InitVars
            End If
        End If
        Me.tableΤαμείο = CType(MyBase.Tables("Ταμείο"),ΤαμείοDataTable)
        If (initTable = true) Then
            If (Not (Me.tableΤαμείο) Is Nothing) Then
                Me.tableΤαμείο.InitVars
            End If
        End If
        Me.tableparams = CType(MyBase.Tables("params"),paramsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparams) Is Nothing) Then
                Me.tableparams.InitVars
            End If
        End If
        Me.tableCust = CType(MyBase.Tables("Cust"),CustDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCust) Is Nothing) Then
                Me.tableCust.InitVars
            End If
        End If
        Me.tableFormsPrinting = CType(MyBase.Tables("FormsPrinting"),FormsPrintingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormsPrinting) Is Nothing) Then
                Me.tableFormsPrinting.InitVars
            End If
        End If
        Me.tableFormsPrintingDetails = CType(MyBase.Tables("FormsPrintingDetails"),FormsPrintingDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFormsPrintingDetails) Is Nothing) Then
                Me.tableFormsPrintingDetails.InitVars
            End If
        End If
        Me.tableProd_SDA = CType(MyBase.Tables("Prod_SDA"),Prod_SDADataTable)
        If (initTable = true) Then
            If (Not (Me.tableProd_SDA) Is Nothing) Then
                Me.tableProd_SDA.InitVars
            End If
        End If
        Me.tableProd1 = CType(MyBase.Tables("Prod1"),Prod1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableProd1) Is Nothing) Then
                Me.tableProd1.InitVars
            End If
        End If
        Me.tableΛίσταΠαραστατικών = CType(MyBase.Tables("ΛίσταΠαραστατικών"),ΛίσταΠαραστατικώνDataTable)
        If (initTable = true) Then
            If (Not (Me.tableΛίσταΠαραστατικών) Is Nothing) Then
                Me.tableΛίσταΠαραστατικών.InitVars
            End If
        End If
        Me.tableDetails4Export = CType(MyBase.Tables("Details4Export"),Details4ExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetails4Export) Is Nothing) Then
                Me.tableDetails4Export.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        ' These identity values flow into the written schema. The namespace set on the next line
        ' also becomes the TargetNamespace that GetTypedDataSetSchema matches on.
        Me.DataSetName = "iPocketDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/iPocketDataSet.xsd"
        ' With constraints enforced, the unique primary key on CustAddrs.id is checked as each row
        ' is added, not deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created through its public constructor, which builds its columns, and then
        ' registered. The order of the Add calls fixes each table's index in Tables.
        Me.tableCustAddrs = New CustAddrsDataTable()
        MyBase.Tables.Add(Me.tableCustAddrs)
        Me.tableDetails = New DetailsDataTable()
        MyBase.Tables.Add(Me.tableDetails)
        Me.tableHeaders = New HeadersDataTable()
        MyBase.Tables.Add(Me.tableHeaders)
        Me.tableParast = New ParastDataTable()
        MyBase.Tables.Add(Me.tableParast)
        Me.tableProd = New ProdDataTable()
        MyBase.Tables.Add(Me.tableProd)
        Me.tableΤαμείο = New ΤαμείοDataTable()
        MyBase.Tables.Add(Me.tableΤαμείο)
        Me.tableparams = New paramsDataTable()
        MyBase.Tables.Add(Me.tableparams)
        Me.tableCust = New CustDataTable()
        MyBase.Tables.Add(Me.tableCust)
        Me.tableFormsPrinting = New FormsPrintingDataTable()
        MyBase.Tables.Add(Me.tableFormsPrinting)
        Me.tableFormsPrintingDetails = New FormsPrintingDetailsDataTable()
        MyBase.Tables.Add(Me.tableFormsPrintingDetails)
        Me.tableProd_SDA = New Prod_SDADataTable()
        MyBase.Tables.Add(Me.tableProd_SDA)
        Me.tableProd1 = New Prod1DataTable()
        MyBase.Tables.Add(Me.tableProd1)
        Me.tableΛίσταΠαραστατικών = New ΛίσταΠαραστατικώνDataTable()
        MyBase.Tables.Add(Me.tableΛίσταΠαραστατικών)
        Me.tableDetails4Export = New Details4ExportDataTable()
        MyBase.Tables.Add(Me.tableDetails4Export)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCustAddrs() As Boolean
        ' Like the other private ShouldSerialize functions below, this returns false so component
        ' serialization skips the matching typed table property.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeHeaders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeParast() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeΤαμείο() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeparams() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeCust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeFormsPrinting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeFormsPrintingDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProd_SDA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProd1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeΛίσταΠαραστατικών() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDetails4Export() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. For example, removing the Prod table makes the Prod
        ' property return Nothing afterwards. A table added later under a known name is not picked
        ' up until something else calls InitVars.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' XmlSchemaProviderAttribute on the class names this method. It returns a complex type holding
    ''' one wildcard element restricted to the set's namespace. It also ensures the full schema is
    ''' in xs, adding it unless a byte-identical copy is already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to obtain its namespace and generated schema.
        Dim ds As iPocketDataSet = New iPocketDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Contains matches only by target namespace, so a schema with the same namespace might
        ' still differ. The byte comparison below settles that.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is truncated and reused for each candidate schema in that namespace.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is a cheap first filter; only candidates whose serialized form
                    ' is exactly as long as ours are compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance together until a byte differs or s1 is exhausted.
                        ' For two identical 500-byte schemas, the loop ends with s1.Position at
                        ' 500, which equals its length. If an earlier byte differs, the position
                        ' stops short of 500 and the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            ' An identical schema is already present, so the type is returned
                            ' without adding a duplicate.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every path, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no schema shares the namespace or none matched byte for byte. The generated
        ' schema is then registered alongside the returned type.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class CustAddrsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass when the table is built fresh and re-read by name in
        ''' InitVars. They are Nothing for any column the table does not have.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnCustCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnAddr As Global.System.Data.DataColumn
        
        Private columnTown As Global.System.Data.DataColumn
        
        Private columnTaxCode As Global.System.Data.DataColumn
        
        Private columnTaxOffice As Global.System.Data.DataColumn
        
        Private columnProfes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, so the table is already named "CustAddrs" when it
            ' joins the set and when iPocketDataSet.InitVars looks it up.
            Me.TableName = "CustAddrs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their ToString names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CustCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AddrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TaxOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxOffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ProfesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked deleted but not yet accepted, so this can exceed
                ' the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CustAddrsRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row a CustAddrsRow. An
                ' index outside 0 to Count minus 1 fails in the Rows lookup.
                Return CType(Me.Rows(index),CustAddrsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the OnRow overrides below, after the base DataTable
        ''' events, and wrap the row and action in a CustAddrsRowChangeEvent.
        ''' </summary>
        Public Event CustAddrsRowChanging As CustAddrsRowChangeEventHandler
        
        Public Event CustAddrsRowChanged As CustAddrsRowChangeEventHandler
        
        Public Event CustAddrsRowDeleting As CustAddrsRowChangeEventHandler
        
        Public Event CustAddrsRowDeleted As CustAddrsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddCustAddrsRow(ByVal row As CustAddrsRow)
            ' Adding enforces the table's rules, so a null or duplicate id, or an over-long
            ' string, makes Rows.Add throw and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddCustAddrsRow(ByVal id As Integer, ByVal CustCode As String, ByVal Name As String, ByVal Addr As String, ByVal Town As String, ByVal TaxCode As String, ByVal TaxOffice As String, ByVal Profes As String) As CustAddrsRow
            Dim rowCustAddrsRow As CustAddrsRow = CType(Me.NewRow,CustAddrsRow)
            ' The array order must match the column order in InitClass. For example,
            ' AddCustAddrsRow(7, "C1", ...) puts 7 into id and "C1" into CustCode. Assigning
            ' ItemArray is where MaxLength is checked, so a CustCode longer than 20 characters
            ' fails before the row is added.
            Dim columnValuesArray() As Object = New Object() {id, CustCode, Name, Addr, Town, TaxCode, TaxOffice, Profes}
            rowCustAddrsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustAddrsRow)
            Return rowCustAddrsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByid(ByVal id As Integer) As CustAddrsRow
            ' Rows.Find searches by primary key, which the UniqueConstraint built in InitClass
            ' sets to id. It returns Nothing when no row has that id.
            Return CType(Me.Rows.Find(New Object() {id}),CustAddrsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The enumerator yields DataRow objects; each one can be cast to CustAddrsRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustAddrsDataTable = CType(MyBase.Clone,CustAddrsDataTable)
            ' The base clone copies the columns, so InitVars re-binds the column fields to the
            ' copy's own DataColumn objects.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable uses this when it makes new instances, such as in Clone, so
            ' copies are CustAddrsDataTable rather than plain DataTable.
            Return New CustAddrsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            ' Lookups are by column name and return Nothing for a missing column, so a table
            ' rebuilt from XML without, say, Profes leaves ProfesColumn as Nothing.
            Me.columnid = MyBase.Columns("id")
            Me.columnCustCode = MyBase.Columns("CustCode")
            Me.columnName = MyBase.Columns("Name")
            Me.columnAddr = MyBase.Columns("Addr")
            Me.columnTown = MyBase.Columns("Town")
            Me.columnTaxCode = MyBase.Columns("TaxCode")
            Me.columnTaxOffice = MyBase.Columns("TaxOffice")
            Me.columnProfes = MyBase.Columns("Profes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' MappingType.Element makes each column a child element, not an attribute, when the
            ' table is written as XML.
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnCustCode = New Global.System.Data.DataColumn("CustCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAddr = New Global.System.Data.DataColumn("Addr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr)
            Me.columnTown = New Global.System.Data.DataColumn("Town", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTown)
            Me.columnTaxCode = New Global.System.Data.DataColumn("TaxCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCode)
            Me.columnTaxOffice = New Global.System.Data.DataColumn("TaxOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxOffice)
            Me.columnProfes = New Global.System.Data.DataColumn("Profes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfes)
            ' Passing True as isPrimaryKey makes id the table's primary key, which FindByid
            ' depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' A null id is rejected and ids must be distinct, matching the primary key above.
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' String lengths are capped: 20 characters for CustCode and 100 for each other text
            ' column.
            Me.columnCustCode.MaxLength = 20
            Me.columnName.MaxLength = 100
            Me.columnAddr.MaxLength = 100
            Me.columnTown.MaxLength = 100
            Me.columnTaxCode.MaxLength = 100
            Me.columnTaxOffice.MaxLength = 100
            Me.columnProfes.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewCustAddrsRow() As CustAddrsRow
            ' NewRow goes through NewRowFromBuilder, so the cast holds. The returned row is
            ' detached until it is passed to AddCustAddrsRow.
            Return CType(Me.NewRow,CustAddrsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is the hook that makes every row the table creates a CustAddrsRow.
            Return New CustAddrsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base DataTable, which uses it where it needs the
            ' row type.
            Return GetType(CustAddrsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base event fires first. The typed event is raised only when the
            ' compiler-generated backing delegate for CustAddrsRowChanged has subscribers, which
            ' avoids allocating the wrapper when nobody listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.CustAddrsRowChangedEvent) Is Nothing) Then
                RaiseEvent CustAddrsRowChanged(Me, New CustAddrsRowChangeEvent(CType(e.Row,CustAddrsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Mirrors OnRowChanged for the before-change notification, again with the base event
            ' first.
            MyBase.OnRowChanging(e)
            If (Not (Me.CustAddrsRowChangingEvent) Is Nothing) Then
                RaiseEvent CustAddrsRowChanging(Me, New CustAddrsRowChangeEvent(CType(e.Row,CustAddrsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The deleted row reaches the typed handlers still in its deleted state, carried in
            ' the wrapper.
            MyBase.OnRowDeleted(e)
            If (Not (Me.CustAddrsRowDeletedEvent) Is Nothing) Then
                RaiseEvent CustAddrsRowDeleted(Me, New CustAddrsRowChangeEvent(CType(e.Row,CustAddrsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Deleting event is raised after the base notification, under the same
            ' subscriber check.
            MyBase.OnRowDeleting(e)
            If (Not (Me.CustAddrsRowDeletingEvent) Is Nothing) Then
                RaiseEvent CustAddrsRowDeleting(Me, New CustAddrsRowChangeEvent(CType(e.Row,CustAddrsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveCustAddrsRow(ByVal row As CustAddrsRow)
            ' Rows.Remove takes the row out of the table completely instead of marking it deleted,
            ' so no deletion is left in the table's pending changes.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
