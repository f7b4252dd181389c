<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCust
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCust))
        Dim Code_Name As System.Windows.Forms.DataGridTextBoxColumn
        Dim Name_Name As System.Windows.Forms.DataGridTextBoxColumn
        Dim AddrName As System.Windows.Forms.DataGridTextBoxColumn
        Dim TownName As System.Windows.Forms.DataGridTextBoxColumn
        Me.TelLabel = New System.Windows.Forms.Label
        Me.YpoloipoLabel = New System.Windows.Forms.Label
        Me.CustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.CustDataGrid = New System.Windows.Forms.DataGrid
        Me.CustTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.AggrGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.YpoloipoDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PlafonDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ElegPlafDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TaxNoDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TelDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TaxOfficeDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Cust_CustAddrsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ΥπόλοιποTextBox = New System.Windows.Forms.TextBox
        Me.CustTableAdapter = New iPocket.iPocketDataSetTableAdapters.CustTableAdapter
        Me.CustAddrsTableAdapter = New iPocket.iPocketDataSetTableAdapters.CustAddrsTableAdapter
        Me.Label5 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.TelTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProfessDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Code_Name = New System.Windows.Forms.DataGridTextBoxColumn
        Name_Name = New System.Windows.Forms.DataGridTextBoxColumn
        AddrName = New System.Windows.Forms.DataGridTextBoxColumn
        TownName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'Code_Name
        '
        Code_Name.HeaderText = "Κωδικός"
        Code_Name.MappingName = "Code"
        Code_Name.Width = 0
        '
        'Name_Name
        '
        Name_Name.HeaderText = "Επωνυμία"
        Name_Name.MappingName = "Name"
        Name_Name.Width = 100
        '
        'AddrName
        '
        AddrName.HeaderText = "Διεύθ.έδρας"
        AddrName.MappingName = "Addr"
        '
        'TownName
        '
        TownName.HeaderText = "Πόλη έδρας"
        TownName.MappingName = "Town"
        '
        'TelLabel
        '
        Me.TelLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TelLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TelLabel.Location = New System.Drawing.Point(6, 222)
        Me.TelLabel.Name = "TelLabel"
        Me.TelLabel.Size = New System.Drawing.Size(29, 14)
        Me.TelLabel.Text = "Tηλ:"
        '
        'YpoloipoLabel
        '
        Me.YpoloipoLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.YpoloipoLabel.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.YpoloipoLabel.Location = New System.Drawing.Point(130, 222)
        Me.YpoloipoLabel.Name = "YpoloipoLabel"
        Me.YpoloipoLabel.Size = New System.Drawing.Size(36, 14)
        Me.YpoloipoLabel.Text = "Υπόλ:"
        '
        'CustBindingSource
        '
        Me.CustBindingSource.DataMember = "Cust"
        Me.CustBindingSource.DataSource = Me.IPocketDataSet
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustDataGrid
        '
        Me.CustDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CustDataGrid.DataSource = Me.CustBindingSource
        Me.CustDataGrid.Location = New System.Drawing.Point(0, 39)
        Me.CustDataGrid.Name = "CustDataGrid"
        Me.CustDataGrid.Size = New System.Drawing.Size(240, 180)
        Me.CustDataGrid.TabIndex = 0
        Me.CustDataGrid.TableStyles.Add(Me.CustTableStyleDataGridTableStyle)
        '
        'CustTableStyleDataGridTableStyle
        '
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Code_Name)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Name_Name)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(AddrName)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(TownName)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.AggrGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.YpoloipoDataGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.PlafonDataGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.ElegPlafDataGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.TaxNoDataGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.TelDataGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.TaxOfficeDataGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.ProfessDataGridTextBoxColumn1)
        Me.CustTableStyleDataGridTableStyle.MappingName = CType(Me.CustBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'AggrGridTextBoxColumn1
        '
        Me.AggrGridTextBoxColumn1.HeaderText = "Τρ.Πληρ."
        Me.AggrGridTextBoxColumn1.MappingName = "Aggreament"
        '
        'YpoloipoDataGridTextBoxColumn1
        '
        Me.YpoloipoDataGridTextBoxColumn1.HeaderText = "Υπόλοιπο"
        Me.YpoloipoDataGridTextBoxColumn1.MappingName = "Ypoloipo"
        '
        'PlafonDataGridTextBoxColumn1
        '
        Me.PlafonDataGridTextBoxColumn1.HeaderText = "Πλαφόν"
        Me.PlafonDataGridTextBoxColumn1.MappingName = "Plafon"
        '
        'ElegPlafDataGridTextBoxColumn1
        '
        Me.ElegPlafDataGridTextBoxColumn1.HeaderText = "Ελεγχος Πλαφόν"
        Me.ElegPlafDataGridTextBoxColumn1.MappingName = "ElegxosPlafon"
        '
        'TaxNoDataGridTextBoxColumn1
        '
        Me.TaxNoDataGridTextBoxColumn1.MappingName = "TaxNo"
        '
        'TelDataGridTextBoxColumn1
        '
        Me.TelDataGridTextBoxColumn1.MappingName = "Tel"
        '
        'TaxOfficeDataGridTextBoxColumn1
        '
        Me.TaxOfficeDataGridTextBoxColumn1.MappingName = "TaxOffice"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.Location = New System.Drawing.Point(56, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(139, 19)
        Me.TextBox1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(202, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 20)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = ">"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.Location = New System.Drawing.Point(2, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.Text = "Βρές:"
        '
        'Cust_CustAddrsBindingSource
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(187, 244)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 244)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ΥπόλοιποTextBox
        '
        Me.ΥπόλοιποTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ΥπόλοιποTextBox.BackColor = System.Drawing.SystemColors.Info
        Me.ΥπόλοιποTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        ' The balance writes to the customer's row as it changes, as FrmDetails' line fields do, so the
        ' balance that a printed document sets stays in the row under Mono.
        Me.ΥπόλοιποTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Ypoloipo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged) With {.FormattingEnabled = True})
        Me.ΥπόλοιποTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ΥπόλοιποTextBox.Location = New System.Drawing.Point(172, 222)
        Me.ΥπόλοιποTextBox.Name = "ΥπόλοιποTextBox"
        Me.ΥπόλοιποTextBox.Size = New System.Drawing.Size(68, 19)
        Me.ΥπόλοιποTextBox.TabIndex = 8
        '
        'CustTableAdapter
        '
        Me.CustTableAdapter.ClearBeforeFill = True
        '
        'CustAddrsTableAdapter
        '
        Me.CustAddrsTableAdapter.ClearBeforeFill = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 20)
        Me.Label5.Text = "Επιλογή πελάτη:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TelTextBox
        '
        Me.TelTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TelTextBox.BackColor = System.Drawing.SystemColors.Info
        Me.TelTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Tel", True))
        Me.TelTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TelTextBox.Location = New System.Drawing.Point(41, 222)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(83, 19)
        Me.TelTextBox.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(56, 244)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 50)
        Me.Label2.Text = "."
        '
        'ProfessDataGridTextBoxColumn1
        '
        Me.ProfessDataGridTextBoxColumn1.MappingName = "Profess"
        '
        'FrmCust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TelLabel)
        Me.Controls.Add(Me.TelTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.YpoloipoLabel)
        Me.Controls.Add(Me.ΥπόλοιποTextBox)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CustDataGrid)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmCust"
        Me.Text = "Πελάτες"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents CustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustTableAdapter As iPocket.iPocketDataSetTableAdapters.CustTableAdapter
    Friend WithEvents CustDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents CustTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cust_CustAddrsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustAddrsTableAdapter As iPocket.iPocketDataSetTableAdapters.CustAddrsTableAdapter
    Friend WithEvents AggrGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents YpoloipoDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PlafonDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ElegPlafDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ΥπόλοιποTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YpoloipoLabel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelLabel As System.Windows.Forms.Label
    Friend WithEvents TaxNoDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TelDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TaxOfficeDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProfessDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
End Class
