Partial Class FrmDetails
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ProdCodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DescrDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim QuantityDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim PriceDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DiscountDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim TotalDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim TotalVATDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim TotalENDDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim IdDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim HeaderIDDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim PayDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDetails))
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.HeadersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ParamsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeadersTableAdapter = New iPocket.iPocketDataSetTableAdapters.HeadersTableAdapter
        Me.DetailsTableAdapter = New iPocket.iPocketDataSetTableAdapters.DetailsTableAdapter
        Me.ParamsTableAdapter = New iPocket.iPocketDataSetTableAdapters.paramsTableAdapter
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DetailsDataGrid = New System.Windows.Forms.DataGrid
        Me.DetailsTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.VATposostoDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ParCodeLabel = New System.Windows.Forms.Label
        Me.ParCodeTextBox = New System.Windows.Forms.TextBox
        Me.ParNoLabel = New System.Windows.Forms.Label
        Me.ParNoTextBox = New System.Windows.Forms.TextBox
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateTextBox = New System.Windows.Forms.TextBox
        Me.SalesManLabel = New System.Windows.Forms.Label
        Me.SalesManTextBox = New System.Windows.Forms.TextBox
        Me.CustCodeLabel = New System.Windows.Forms.Label
        Me.CustCodeTextBox = New System.Windows.Forms.TextBox
        Me.IdAddrrLabel = New System.Windows.Forms.Label
        Me.IdAddrrTextBox = New System.Windows.Forms.TextBox
        Me.IdLabel1 = New System.Windows.Forms.Label
        Me.IdTextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TrackNumberTextBox = New System.Windows.Forms.TextBox
        Me.TotalLabel1 = New System.Windows.Forms.Label
        Me.TotalTextBox1 = New System.Windows.Forms.TextBox
        Me.TotalVatLabel1 = New System.Windows.Forms.Label
        Me.TotalVatTextBox1 = New System.Windows.Forms.TextBox
        Me.TotalEndLabel1 = New System.Windows.Forms.Label
        Me.TotalEndTextBox1 = New System.Windows.Forms.TextBox
        Me.PayLabel = New System.Windows.Forms.Label
        Me.PayTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ΚατάστασηΕπικεφαλίδας = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ProdCodeTextBox = New System.Windows.Forms.TextBox
        Me.DescrTextBox = New System.Windows.Forms.TextBox
        Me.IdLabel = New System.Windows.Forms.Label
        Me.IdTextBox = New System.Windows.Forms.TextBox
        Me.HeaderIDLabel = New System.Windows.Forms.Label
        Me.HeaderIDTextBox = New System.Windows.Forms.TextBox
        Me.QuantityLabel = New System.Windows.Forms.Label
        Me.QuantityTextBox = New System.Windows.Forms.TextBox
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.DiscountLabel = New System.Windows.Forms.Label
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.VATPosostoTextBox = New System.Windows.Forms.TextBox
        Me.TotalLabel = New System.Windows.Forms.Label
        Me.TotalTextBox = New System.Windows.Forms.TextBox
        Me.TotalVATLabel = New System.Windows.Forms.Label
        Me.TotalVATTextBox = New System.Windows.Forms.TextBox
        Me.TotalENDLabel = New System.Windows.Forms.Label
        Me.TotalENDTextBox = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxΚαθΑξία = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxΦΠΑ = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxΤελΑξία = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxΕίσπραξη = New System.Windows.Forms.TextBox
        Me.AgreementLabel = New System.Windows.Forms.Label
        Me.TextBoxΤρΠληρωμής = New System.Windows.Forms.TextBox
        Me.TextBoxΤρΠληρωμήςΠεριγραφή = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.ΕλαβαButton = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxΝέοΥπόλ = New System.Windows.Forms.TextBox
        Me.TextBoxΜήνυμα = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        ProdCodeDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DescrDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        QuantityDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        PriceDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DiscountDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        TotalDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        TotalVATDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        TotalENDDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        IdDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        HeaderIDDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        PayDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProdCodeDataGridTextBoxColumn
        '
        ProdCodeDataGridTextBoxColumn.HeaderText = "Κωδικός"
        ProdCodeDataGridTextBoxColumn.MappingName = "ProdCode"
        ProdCodeDataGridTextBoxColumn.Width = 50
        '
        'DescrDataGridTextBoxColumn
        '
        DescrDataGridTextBoxColumn.HeaderText = "Περιγραφή"
        DescrDataGridTextBoxColumn.MappingName = "Descr"
        DescrDataGridTextBoxColumn.Width = 90
        '
        'QuantityDataGridTextBoxColumn
        '
        QuantityDataGridTextBoxColumn.HeaderText = "Ποσότητα"
        QuantityDataGridTextBoxColumn.MappingName = "Quantity"
        QuantityDataGridTextBoxColumn.Width = 45
        '
        'PriceDataGridTextBoxColumn
        '
        PriceDataGridTextBoxColumn.HeaderText = "Τιμή"
        PriceDataGridTextBoxColumn.MappingName = "Price"
        PriceDataGridTextBoxColumn.Width = 40
        '
        'DiscountDataGridTextBoxColumn
        '
        DiscountDataGridTextBoxColumn.HeaderText = "Έκπτ.%"
        DiscountDataGridTextBoxColumn.MappingName = "Discount"
        DiscountDataGridTextBoxColumn.Width = 40
        '
        'TotalDataGridTextBoxColumn
        '
        TotalDataGridTextBoxColumn.HeaderText = "Αξία"
        TotalDataGridTextBoxColumn.MappingName = "Total"
        TotalDataGridTextBoxColumn.Width = 45
        '
        'TotalVATDataGridTextBoxColumn
        '
        TotalVATDataGridTextBoxColumn.HeaderText = "ΦΠΑ"
        TotalVATDataGridTextBoxColumn.MappingName = "TotalVAT"
        TotalVATDataGridTextBoxColumn.Width = 40
        '
        'TotalENDDataGridTextBoxColumn
        '
        TotalENDDataGridTextBoxColumn.HeaderText = "Σύνολο"
        TotalENDDataGridTextBoxColumn.MappingName = "TotalEND"
        TotalENDDataGridTextBoxColumn.Width = 45
        '
        'IdDataGridTextBoxColumn
        '
        IdDataGridTextBoxColumn.HeaderText = "id"
        IdDataGridTextBoxColumn.MappingName = "id"
        IdDataGridTextBoxColumn.Width = 0
        '
        'HeaderIDDataGridTextBoxColumn
        '
        HeaderIDDataGridTextBoxColumn.HeaderText = "HeaderID"
        HeaderIDDataGridTextBoxColumn.MappingName = "HeaderID"
        HeaderIDDataGridTextBoxColumn.Width = 0
        '
        'PayDataGridTextBoxColumn
        '
        PayDataGridTextBoxColumn.HeaderText = "Pay"
        PayDataGridTextBoxColumn.MappingName = "Pay"
        PayDataGridTextBoxColumn.Width = 0
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HeadersBindingSource
        '
        Me.HeadersBindingSource.DataMember = "Headers"
        Me.HeadersBindingSource.DataSource = Me.IPocketDataSet
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.IPocketDataSet
        '
        'ParamsBindingSource
        '
        Me.ParamsBindingSource.DataMember = "params"
        Me.ParamsBindingSource.DataSource = Me.IPocketDataSet
        '
        'HeadersTableAdapter
        '
        Me.HeadersTableAdapter.ClearBeforeFill = True
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'ParamsTableAdapter
        '
        Me.ParamsTableAdapter.ClearBeforeFill = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 20)
        Me.Label5.Text = "Παραστατικό:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.Location = New System.Drawing.Point(0, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 16)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 36)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 180)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.DetailsDataGrid)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(232, 154)
        Me.TabPage1.Text = "Γραμμές"
        '
        'DetailsDataGrid
        '
        Me.DetailsDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetailsDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.DetailsDataGrid.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.DetailsDataGrid.Name = "DetailsDataGrid"
        Me.DetailsDataGrid.Size = New System.Drawing.Size(232, 128)
        Me.DetailsDataGrid.TabIndex = 2
        Me.DetailsDataGrid.TableStyles.Add(Me.DetailsTableStyleDataGridTableStyle)
        '
        'DetailsTableStyleDataGridTableStyle
        '
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(ProdCodeDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(DescrDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(QuantityDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(PriceDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(DiscountDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(TotalDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(TotalVATDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(TotalENDDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(IdDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(HeaderIDDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(PayDataGridTextBoxColumn)
        Me.DetailsTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.VATposostoDataGridTextBoxColumn1)
        Me.DetailsTableStyleDataGridTableStyle.MappingName = CType(Me.DetailsBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'VATposostoDataGridTextBoxColumn1
        '
        Me.VATposostoDataGridTextBoxColumn1.HeaderText = "ΦΠΑ %"
        Me.VATposostoDataGridTextBoxColumn1.MappingName = "VATpososto"
        Me.VATposostoDataGridTextBoxColumn1.Width = 40
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(0, 131)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 20)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Αφαίρεση"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ΚατάστασηΕπικεφαλίδας)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.ParNoTextBox)
        Me.TabPage2.Controls.Add(Me.ParNoLabel)
        Me.TabPage2.Controls.Add(Me.ParCodeTextBox)
        Me.TabPage2.Controls.Add(Me.ParCodeLabel)
        Me.TabPage2.Controls.Add(Me.SalesManTextBox)
        Me.TabPage2.Controls.Add(Me.SalesManLabel)
        Me.TabPage2.Controls.Add(Me.DateTextBox)
        Me.TabPage2.Controls.Add(Me.DateLabel)
        Me.TabPage2.Controls.Add(Me.IdAddrrTextBox)
        Me.TabPage2.Controls.Add(Me.IdAddrrLabel)
        Me.TabPage2.Controls.Add(Me.CustCodeTextBox)
        Me.TabPage2.Controls.Add(Me.CustCodeLabel)
        Me.TabPage2.Controls.Add(Me.TrackNumberTextBox)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.IdTextBox1)
        Me.TabPage2.Controls.Add(Me.IdLabel1)
        Me.TabPage2.Controls.Add(Me.TotalVatTextBox1)
        Me.TabPage2.Controls.Add(Me.TotalVatLabel1)
        Me.TabPage2.Controls.Add(Me.TotalTextBox1)
        Me.TabPage2.Controls.Add(Me.TotalLabel1)
        Me.TabPage2.Controls.Add(Me.PayTextBox)
        Me.TabPage2.Controls.Add(Me.PayLabel)
        Me.TabPage2.Controls.Add(Me.TotalEndTextBox1)
        Me.TabPage2.Controls.Add(Me.TotalEndLabel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 154)
        Me.TabPage2.Text = "Επικεφ."
        '
        'ParCodeLabel
        '
        Me.ParCodeLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ParCodeLabel.Location = New System.Drawing.Point(0, 4)
        Me.ParCodeLabel.Name = "ParCodeLabel"
        Me.ParCodeLabel.Size = New System.Drawing.Size(52, 16)
        Me.ParCodeLabel.Text = "Κωδ.:"
        '
        'ParCodeTextBox
        '
        Me.ParCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "ParCode", True))
        Me.ParCodeTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ParCodeTextBox.Location = New System.Drawing.Point(53, 2)
        Me.ParCodeTextBox.Name = "ParCodeTextBox"
        Me.ParCodeTextBox.Size = New System.Drawing.Size(62, 19)
        Me.ParCodeTextBox.TabIndex = 4
        '
        'ParNoLabel
        '
        Me.ParNoLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ParNoLabel.Location = New System.Drawing.Point(117, 4)
        Me.ParNoLabel.Name = "ParNoLabel"
        Me.ParNoLabel.Size = New System.Drawing.Size(52, 16)
        Me.ParNoLabel.Text = "Αριθ.:"
        '
        'ParNoTextBox
        '
        Me.ParNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "ParNo", True))
        Me.ParNoTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ParNoTextBox.Location = New System.Drawing.Point(170, 2)
        Me.ParNoTextBox.Name = "ParNoTextBox"
        Me.ParNoTextBox.Size = New System.Drawing.Size(62, 19)
        Me.ParNoTextBox.TabIndex = 5
        '
        'DateLabel
        '
        Me.DateLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.DateLabel.Location = New System.Drawing.Point(0, 25)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(52, 16)
        Me.DateLabel.Text = "Ημ/νία:"
        '
        'DateTextBox
        '
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "Date", True))
        Me.DateTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.DateTextBox.Location = New System.Drawing.Point(53, 23)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(62, 19)
        Me.DateTextBox.TabIndex = 6
        '
        'SalesManLabel
        '
        Me.SalesManLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.SalesManLabel.Location = New System.Drawing.Point(117, 25)
        Me.SalesManLabel.Name = "SalesManLabel"
        Me.SalesManLabel.Size = New System.Drawing.Size(52, 16)
        Me.SalesManLabel.Text = "Πωλητής:"
        '
        'SalesManTextBox
        '
        Me.SalesManTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "SalesMan", True))
        Me.SalesManTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.SalesManTextBox.Location = New System.Drawing.Point(170, 23)
        Me.SalesManTextBox.Name = "SalesManTextBox"
        Me.SalesManTextBox.Size = New System.Drawing.Size(62, 19)
        Me.SalesManTextBox.TabIndex = 7
        '
        'CustCodeLabel
        '
        Me.CustCodeLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CustCodeLabel.Location = New System.Drawing.Point(0, 46)
        Me.CustCodeLabel.Name = "CustCodeLabel"
        Me.CustCodeLabel.Size = New System.Drawing.Size(52, 16)
        Me.CustCodeLabel.Text = "Πελάτης:"
        '
        'CustCodeTextBox
        '
        Me.CustCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "CustCode", True))
        Me.CustCodeTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.CustCodeTextBox.Location = New System.Drawing.Point(53, 44)
        Me.CustCodeTextBox.Name = "CustCodeTextBox"
        Me.CustCodeTextBox.Size = New System.Drawing.Size(62, 19)
        Me.CustCodeTextBox.TabIndex = 8
        '
        'IdAddrrLabel
        '
        Me.IdAddrrLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.IdAddrrLabel.Location = New System.Drawing.Point(117, 46)
        Me.IdAddrrLabel.Name = "IdAddrrLabel"
        Me.IdAddrrLabel.Size = New System.Drawing.Size(52, 16)
        Me.IdAddrrLabel.Text = "Διεύθ.:"
        '
        'IdAddrrTextBox
        '
        Me.IdAddrrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "idAddrr", True))
        Me.IdAddrrTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.IdAddrrTextBox.Location = New System.Drawing.Point(170, 44)
        Me.IdAddrrTextBox.Name = "IdAddrrTextBox"
        Me.IdAddrrTextBox.Size = New System.Drawing.Size(62, 19)
        Me.IdAddrrTextBox.TabIndex = 9
        '
        'IdLabel1
        '
        Me.IdLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.IdLabel1.Location = New System.Drawing.Point(0, 67)
        Me.IdLabel1.Name = "IdLabel1"
        Me.IdLabel1.Size = New System.Drawing.Size(52, 16)
        Me.IdLabel1.Text = "id:"
        '
        'IdTextBox1
        '
        Me.IdTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "id", True))
        Me.IdTextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.IdTextBox1.Location = New System.Drawing.Point(53, 65)
        Me.IdTextBox1.Name = "IdTextBox1"
        Me.IdTextBox1.Size = New System.Drawing.Size(62, 19)
        Me.IdTextBox1.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(117, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 16)
        Me.Label8.Text = "Αρ.κυκλ.:"
        '
        'TrackNumberTextBox
        '
        Me.TrackNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParamsBindingSource, "TrackNumber", True))
        Me.TrackNumberTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TrackNumberTextBox.Location = New System.Drawing.Point(170, 65)
        Me.TrackNumberTextBox.Name = "TrackNumberTextBox"
        Me.TrackNumberTextBox.Size = New System.Drawing.Size(62, 19)
        Me.TrackNumberTextBox.TabIndex = 11
        '
        'TotalLabel1
        '
        Me.TotalLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalLabel1.Location = New System.Drawing.Point(0, 88)
        Me.TotalLabel1.Name = "TotalLabel1"
        Me.TotalLabel1.Size = New System.Drawing.Size(52, 16)
        Me.TotalLabel1.Text = "Καθ.αξία:"
        '
        'TotalTextBox1
        '
        Me.TotalTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "Total", True))
        Me.TotalTextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalTextBox1.Location = New System.Drawing.Point(53, 86)
        Me.TotalTextBox1.Name = "TotalTextBox1"
        Me.TotalTextBox1.Size = New System.Drawing.Size(62, 19)
        Me.TotalTextBox1.TabIndex = 12
        '
        'TotalVatLabel1
        '
        Me.TotalVatLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalVatLabel1.Location = New System.Drawing.Point(117, 88)
        Me.TotalVatLabel1.Name = "TotalVatLabel1"
        Me.TotalVatLabel1.Size = New System.Drawing.Size(52, 16)
        Me.TotalVatLabel1.Text = "ΦΠΑ:"
        '
        'TotalVatTextBox1
        '
        Me.TotalVatTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "TotalVat", True))
        Me.TotalVatTextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalVatTextBox1.Location = New System.Drawing.Point(170, 86)
        Me.TotalVatTextBox1.Name = "TotalVatTextBox1"
        Me.TotalVatTextBox1.Size = New System.Drawing.Size(62, 19)
        Me.TotalVatTextBox1.TabIndex = 13
        '
        'TotalEndLabel1
        '
        Me.TotalEndLabel1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalEndLabel1.Location = New System.Drawing.Point(0, 109)
        Me.TotalEndLabel1.Name = "TotalEndLabel1"
        Me.TotalEndLabel1.Size = New System.Drawing.Size(52, 16)
        Me.TotalEndLabel1.Text = "Σύνολο:"
        '
        'TotalEndTextBox1
        '
        Me.TotalEndTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "TotalEnd", True))
        Me.TotalEndTextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalEndTextBox1.Location = New System.Drawing.Point(53, 107)
        Me.TotalEndTextBox1.Name = "TotalEndTextBox1"
        Me.TotalEndTextBox1.Size = New System.Drawing.Size(62, 19)
        Me.TotalEndTextBox1.TabIndex = 14
        '
        'PayLabel
        '
        Me.PayLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PayLabel.Location = New System.Drawing.Point(117, 109)
        Me.PayLabel.Name = "PayLabel"
        Me.PayLabel.Size = New System.Drawing.Size(52, 16)
        Me.PayLabel.Text = "Είσπρ.:"
        '
        'PayTextBox
        '
        Me.PayTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HeadersBindingSource, "Pay", True))
        Me.PayTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PayTextBox.Location = New System.Drawing.Point(170, 107)
        Me.PayTextBox.Name = "PayTextBox"
        Me.PayTextBox.Size = New System.Drawing.Size(62, 19)
        Me.PayTextBox.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(0, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 16)
        Me.Label7.Text = "Κατάστ.:"
        '
        'ΚατάστασηΕπικεφαλίδας
        '
        Me.ΚατάστασηΕπικεφαλίδας.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ΚατάστασηΕπικεφαλίδας.Location = New System.Drawing.Point(53, 130)
        Me.ΚατάστασηΕπικεφαλίδας.Name = "ΚατάστασηΕπικεφαλίδας"
        Me.ΚατάστασηΕπικεφαλίδας.Size = New System.Drawing.Size(179, 16)
        '
        'TabPage3
        '
        ' The line fields write to the current row as they change, since Mono writes bound fields
        ' back only then; FormattingEnabled is set again because Mono's Binding ignores the flag
        ' given to its constructor, and without it a blank field stops the row from being shown.
        Me.TabPage3.Controls.Add(Me.HeaderIDTextBox)
        Me.TabPage3.Controls.Add(Me.HeaderIDLabel)
        Me.TabPage3.Controls.Add(Me.IdTextBox)
        Me.TabPage3.Controls.Add(Me.IdLabel)
        Me.TabPage3.Controls.Add(Me.PriceTextBox)
        Me.TabPage3.Controls.Add(Me.PriceLabel)
        Me.TabPage3.Controls.Add(Me.QuantityTextBox)
        Me.TabPage3.Controls.Add(Me.QuantityLabel)
        Me.TabPage3.Controls.Add(Me.VATPosostoTextBox)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.DiscountTextBox)
        Me.TabPage3.Controls.Add(Me.DiscountLabel)
        Me.TabPage3.Controls.Add(Me.TotalVATTextBox)
        Me.TabPage3.Controls.Add(Me.TotalVATLabel)
        Me.TabPage3.Controls.Add(Me.TotalTextBox)
        Me.TabPage3.Controls.Add(Me.TotalLabel)
        Me.TabPage3.Controls.Add(Me.TotalENDTextBox)
        Me.TabPage3.Controls.Add(Me.TotalENDLabel)
        Me.TabPage3.Controls.Add(Me.DescrTextBox)
        Me.TabPage3.Controls.Add(Me.ProdCodeTextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(232, 154)
        Me.TabPage3.Text = "Γραμμή"
        '
        'ProdCodeTextBox
        '
        Me.ProdCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "ProdCode", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.ProdCodeTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ProdCodeTextBox.Location = New System.Drawing.Point(0, 2)
        Me.ProdCodeTextBox.Name = "ProdCodeTextBox"
        Me.ProdCodeTextBox.Size = New System.Drawing.Size(66, 19)
        Me.ProdCodeTextBox.TabIndex = 16
        '
        'DescrTextBox
        '
        Me.DescrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "Descr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.DescrTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.DescrTextBox.Location = New System.Drawing.Point(68, 2)
        Me.DescrTextBox.Name = "DescrTextBox"
        Me.DescrTextBox.Size = New System.Drawing.Size(164, 19)
        Me.DescrTextBox.TabIndex = 17
        '
        'IdLabel
        '
        Me.IdLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.IdLabel.Location = New System.Drawing.Point(0, 25)
        Me.IdLabel.Name = "IdLabel"
        Me.IdLabel.Size = New System.Drawing.Size(52, 16)
        Me.IdLabel.Text = "id:"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "id", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.IdTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.IdTextBox.Location = New System.Drawing.Point(53, 23)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(62, 19)
        Me.IdTextBox.TabIndex = 18
        '
        'HeaderIDLabel
        '
        Me.HeaderIDLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.HeaderIDLabel.Location = New System.Drawing.Point(117, 25)
        Me.HeaderIDLabel.Name = "HeaderIDLabel"
        Me.HeaderIDLabel.Size = New System.Drawing.Size(52, 16)
        Me.HeaderIDLabel.Text = "Header:"
        '
        'HeaderIDTextBox
        '
        Me.HeaderIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "HeaderID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.HeaderIDTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.HeaderIDTextBox.Location = New System.Drawing.Point(170, 23)
        Me.HeaderIDTextBox.Name = "HeaderIDTextBox"
        Me.HeaderIDTextBox.Size = New System.Drawing.Size(62, 19)
        Me.HeaderIDTextBox.TabIndex = 19
        '
        'QuantityLabel
        '
        Me.QuantityLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.QuantityLabel.Location = New System.Drawing.Point(0, 46)
        Me.QuantityLabel.Name = "QuantityLabel"
        Me.QuantityLabel.Size = New System.Drawing.Size(52, 16)
        Me.QuantityLabel.Text = "Ποσότ.:"
        '
        'QuantityTextBox
        '
        Me.QuantityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "Quantity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.QuantityTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.QuantityTextBox.Location = New System.Drawing.Point(53, 44)
        Me.QuantityTextBox.Name = "QuantityTextBox"
        Me.QuantityTextBox.Size = New System.Drawing.Size(62, 19)
        Me.QuantityTextBox.TabIndex = 20
        '
        'PriceLabel
        '
        Me.PriceLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PriceLabel.Location = New System.Drawing.Point(117, 46)
        Me.PriceLabel.Name = "PriceLabel"
        Me.PriceLabel.Size = New System.Drawing.Size(52, 16)
        Me.PriceLabel.Text = "Τιμή:"
        '
        'PriceTextBox
        '
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "Price", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.PriceTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.PriceTextBox.Location = New System.Drawing.Point(170, 44)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(62, 19)
        Me.PriceTextBox.TabIndex = 21
        '
        'DiscountLabel
        '
        Me.DiscountLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.DiscountLabel.Location = New System.Drawing.Point(0, 67)
        Me.DiscountLabel.Name = "DiscountLabel"
        Me.DiscountLabel.Size = New System.Drawing.Size(52, 16)
        Me.DiscountLabel.Text = "Έκπτ.%:"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "Discount", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.DiscountTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.DiscountTextBox.Location = New System.Drawing.Point(53, 65)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.Size = New System.Drawing.Size(62, 19)
        Me.DiscountTextBox.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(117, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 16)
        Me.Label10.Text = "ΦΠΑ %:"
        '
        'VATPosostoTextBox
        '
        Me.VATPosostoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "VATpososto", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.VATPosostoTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.VATPosostoTextBox.Location = New System.Drawing.Point(170, 65)
        Me.VATPosostoTextBox.Name = "VATPosostoTextBox"
        Me.VATPosostoTextBox.Size = New System.Drawing.Size(62, 19)
        Me.VATPosostoTextBox.TabIndex = 23
        '
        'TotalLabel
        '
        Me.TotalLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalLabel.Location = New System.Drawing.Point(0, 88)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Size = New System.Drawing.Size(52, 16)
        Me.TotalLabel.Text = "Αξία:"
        '
        'TotalTextBox
        '
        Me.TotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "Total", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.TotalTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalTextBox.Location = New System.Drawing.Point(53, 86)
        Me.TotalTextBox.Name = "TotalTextBox"
        Me.TotalTextBox.Size = New System.Drawing.Size(62, 19)
        Me.TotalTextBox.TabIndex = 24
        '
        'TotalVATLabel
        '
        Me.TotalVATLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalVATLabel.Location = New System.Drawing.Point(117, 88)
        Me.TotalVATLabel.Name = "TotalVATLabel"
        Me.TotalVATLabel.Size = New System.Drawing.Size(52, 16)
        Me.TotalVATLabel.Text = "ΦΠΑ:"
        '
        'TotalVATTextBox
        '
        Me.TotalVATTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "TotalVAT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.TotalVATTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalVATTextBox.Location = New System.Drawing.Point(170, 86)
        Me.TotalVATTextBox.Name = "TotalVATTextBox"
        Me.TotalVATTextBox.Size = New System.Drawing.Size(62, 19)
        Me.TotalVATTextBox.TabIndex = 25
        '
        'TotalENDLabel
        '
        Me.TotalENDLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalENDLabel.Location = New System.Drawing.Point(0, 109)
        Me.TotalENDLabel.Name = "TotalENDLabel"
        Me.TotalENDLabel.Size = New System.Drawing.Size(52, 16)
        Me.TotalENDLabel.Text = "Σύνολο:"
        '
        'TotalENDTextBox
        '
        Me.TotalENDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DetailsBindingSource, "TotalEND", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.TotalENDTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TotalENDTextBox.Location = New System.Drawing.Point(53, 107)
        Me.TotalENDTextBox.Name = "TotalENDTextBox"
        Me.TotalENDTextBox.Size = New System.Drawing.Size(62, 19)
        Me.TotalENDTextBox.TabIndex = 26
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBoxΜήνυμα)
        Me.TabPage4.Controls.Add(Me.TextBoxΝέοΥπόλ)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.ΕλαβαButton)
        Me.TabPage4.Controls.Add(Me.PictureBox5)
        Me.TabPage4.Controls.Add(Me.TextBoxΤρΠληρωμήςΠεριγραφή)
        Me.TabPage4.Controls.Add(Me.TextBoxΤρΠληρωμής)
        Me.TabPage4.Controls.Add(Me.AgreementLabel)
        Me.TabPage4.Controls.Add(Me.TextBoxΕίσπραξη)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.TextBoxΤελΑξία)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.TextBoxΦΠΑ)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.TextBoxΚαθΑξία)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(232, 154)
        Me.TabPage4.Text = "Σύνολα"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(232, 30)
        Me.Label9.Text = "Σύνολα παραστατικού:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(0, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 16)
        Me.Label1.Text = "Καθ.αξία:"
        '
        'TextBoxΚαθΑξία
        '
        Me.TextBoxΚαθΑξία.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΚαθΑξία.Location = New System.Drawing.Point(53, 32)
        Me.TextBoxΚαθΑξία.Name = "TextBoxΚαθΑξία"
        Me.TextBoxΚαθΑξία.Size = New System.Drawing.Size(62, 19)
        Me.TextBoxΚαθΑξία.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(117, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.Text = "ΦΠΑ:"
        '
        'TextBoxΦΠΑ
        '
        Me.TextBoxΦΠΑ.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΦΠΑ.Location = New System.Drawing.Point(170, 32)
        Me.TextBoxΦΠΑ.Name = "TextBoxΦΠΑ"
        Me.TextBoxΦΠΑ.Size = New System.Drawing.Size(62, 19)
        Me.TextBoxΦΠΑ.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(0, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.Text = "Τελ.αξία:"
        '
        'TextBoxΤελΑξία
        '
        Me.TextBoxΤελΑξία.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΤελΑξία.Location = New System.Drawing.Point(53, 53)
        Me.TextBoxΤελΑξία.Name = "TextBoxΤελΑξία"
        Me.TextBoxΤελΑξία.Size = New System.Drawing.Size(62, 19)
        Me.TextBoxΤελΑξία.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(117, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 16)
        Me.Label4.Text = "Είσπρ.:"
        '
        'TextBoxΕίσπραξη
        '
        Me.TextBoxΕίσπραξη.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΕίσπραξη.Location = New System.Drawing.Point(170, 53)
        Me.TextBoxΕίσπραξη.Name = "TextBoxΕίσπραξη"
        Me.TextBoxΕίσπραξη.Size = New System.Drawing.Size(62, 19)
        Me.TextBoxΕίσπραξη.TabIndex = 30
        '
        'AgreementLabel
        '
        Me.AgreementLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.AgreementLabel.Location = New System.Drawing.Point(0, 76)
        Me.AgreementLabel.Name = "AgreementLabel"
        Me.AgreementLabel.Size = New System.Drawing.Size(52, 16)
        Me.AgreementLabel.Text = "Πληρ.:"
        '
        'TextBoxΤρΠληρωμής
        '
        Me.TextBoxΤρΠληρωμής.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΤρΠληρωμής.Location = New System.Drawing.Point(53, 74)
        Me.TextBoxΤρΠληρωμής.Name = "TextBoxΤρΠληρωμής"
        Me.TextBoxΤρΠληρωμής.Size = New System.Drawing.Size(24, 19)
        Me.TextBoxΤρΠληρωμής.TabIndex = 31
        '
        'TextBoxΤρΠληρωμήςΠεριγραφή
        '
        Me.TextBoxΤρΠληρωμήςΠεριγραφή.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΤρΠληρωμήςΠεριγραφή.Location = New System.Drawing.Point(79, 74)
        Me.TextBoxΤρΠληρωμήςΠεριγραφή.Name = "TextBoxΤρΠληρωμήςΠεριγραφή"
        Me.TextBoxΤρΠληρωμήςΠεριγραφή.ReadOnly = True
        Me.TextBoxΤρΠληρωμήςΠεριγραφή.Size = New System.Drawing.Size(63, 19)
        Me.TextBoxΤρΠληρωμήςΠεριγραφή.TabIndex = 32
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(144, 72)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(22, 22)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ΕλαβαButton
        '
        Me.ΕλαβαButton.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ΕλαβαButton.Location = New System.Drawing.Point(168, 74)
        Me.ΕλαβαButton.Name = "ΕλαβαButton"
        Me.ΕλαβαButton.Size = New System.Drawing.Size(64, 20)
        Me.ΕλαβαButton.TabIndex = 33
        Me.ΕλαβαButton.Text = "Έλαβα"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(0, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.Text = "Νέο υπ.:"
        '
        'TextBoxΝέοΥπόλ
        '
        Me.TextBoxΝέοΥπόλ.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΝέοΥπόλ.Location = New System.Drawing.Point(53, 97)
        Me.TextBoxΝέοΥπόλ.Name = "TextBoxΝέοΥπόλ"
        Me.TextBoxΝέοΥπόλ.Size = New System.Drawing.Size(62, 19)
        Me.TextBoxΝέοΥπόλ.TabIndex = 34
        '
        'TextBoxΜήνυμα
        '
        Me.TextBoxΜήνυμα.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxΜήνυμα.Location = New System.Drawing.Point(0, 118)
        Me.TextBoxΜήνυμα.Multiline = True
        Me.TextBoxΜήνυμα.Name = "TextBoxΜήνυμα"
        Me.TextBoxΜήνυμα.ReadOnly = True
        Me.TextBoxΜήνυμα.Size = New System.Drawing.Size(232, 34)
        Me.TextBoxΜήνυμα.TabIndex = 35
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(190, 218)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(95, 218)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 218)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(190, 218)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.Visible = False
        '
        'FrmDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmDetails"
        Me.Text = "Παραστατικό"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ParCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CustCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesManTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IdAddrrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParCodeLabel As System.Windows.Forms.Label
    Friend WithEvents ParNoLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents CustCodeLabel As System.Windows.Forms.Label
    Friend WithEvents SalesManLabel As System.Windows.Forms.Label
    Friend WithEvents IdLabel1 As System.Windows.Forms.Label
    Friend WithEvents IdAddrrLabel As System.Windows.Forms.Label
    Friend WithEvents HeadersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeadersTableAdapter As iPocket.iPocketDataSetTableAdapters.HeadersTableAdapter
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents QuantityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProdCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IdLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderIDLabel As System.Windows.Forms.Label
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxΤελΑξία As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxΦΠΑ As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxΚαθΑξία As System.Windows.Forms.TextBox
    Friend WithEvents AgreementLabel As System.Windows.Forms.Label
    Friend WithEvents TextBoxΤρΠληρωμής As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxΕίσπραξη As System.Windows.Forms.TextBox
    Friend WithEvents DetailsTableAdapter As iPocket.iPocketDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DetailsTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TotalENDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalVATTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalVATLabel As System.Windows.Forms.Label
    Friend WithEvents TotalENDLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxΝέοΥπόλ As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxΜήνυμα As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxΤρΠληρωμήςΠεριγραφή As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ΚατάστασηΕπικεφαλίδας As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PayTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalEndTextBox1 As System.Windows.Forms.TextBox
End Class
