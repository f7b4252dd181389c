Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Private mainMenu1 As System.Windows.Forms.MainMenu

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCustView))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.CustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustTableAdapter = New iPocket.iPocketDataSetTableAdapters.CustTableAdapter
        Me.CustDataGrid = New System.Windows.Forms.DataGrid
        Me.CustTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Dim coCodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim coNameDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim AddrDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TownDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TelDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim coTaxNoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim YpoloipoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim DromologioDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'coCodeDataGridTextBoxColumn
        '
        coCodeDataGridTextBoxColumn.HeaderText = "Κωδικός"
        coCodeDataGridTextBoxColumn.MappingName = "Code"
        '
        'coNameDataGridTextBoxColumn
        '
        coNameDataGridTextBoxColumn.HeaderText = "Επωνυμία"
        coNameDataGridTextBoxColumn.MappingName = "Name"
        coNameDataGridTextBoxColumn.Width = 100
        '
        'AddrDataGridTextBoxColumn
        '
        AddrDataGridTextBoxColumn.HeaderText = "Διεύθ.Εδρας"
        AddrDataGridTextBoxColumn.MappingName = "Addr"
        '
        'TownDataGridTextBoxColumn
        '
        TownDataGridTextBoxColumn.HeaderText = "Πόλη έδρας"
        TownDataGridTextBoxColumn.MappingName = "Town"
        '
        'TelDataGridTextBoxColumn
        '
        TelDataGridTextBoxColumn.HeaderText = "Τηλέφωνο"
        TelDataGridTextBoxColumn.MappingName = "Tel"
        TelDataGridTextBoxColumn.Width = 70
        '
        'coTaxNoDataGridTextBoxColumn
        '
        coTaxNoDataGridTextBoxColumn.HeaderText = "ΑΦΜ"
        coTaxNoDataGridTextBoxColumn.MappingName = "TaxNo"
        '
        'YpoloipoDataGridTextBoxColumn
        '
        YpoloipoDataGridTextBoxColumn.HeaderText = "Υπόλοιπο"
        YpoloipoDataGridTextBoxColumn.MappingName = "Ypoloipo"
        '
        'DromologioDataGridTextBoxColumn
        '
        DromologioDataGridTextBoxColumn.HeaderText = "Δρομολόγιο"
        DromologioDataGridTextBoxColumn.MappingName = "Dromologio"
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustBindingSource
        '
        Me.CustBindingSource.DataMember = "Cust"
        Me.CustBindingSource.DataSource = Me.IPocketDataSet
        '
        'CustTableAdapter
        '
        Me.CustTableAdapter.ClearBeforeFill = True
        '
        'CustDataGrid
        '
        Me.CustDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CustDataGrid.DataSource = Me.CustBindingSource
        Me.CustDataGrid.Location = New System.Drawing.Point(0, 54)
        Me.CustDataGrid.Name = "CustDataGrid"
        Me.CustDataGrid.Size = New System.Drawing.Size(237, 165)
        Me.CustDataGrid.TabIndex = 0
        Me.CustDataGrid.TableStyles.Add(Me.CustTableStyleDataGridTableStyle)
        '
        'CustTableStyleDataGridTableStyle
        '
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(coCodeDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(coNameDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(TelDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(AddrDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(TownDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(coTaxNoDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(YpoloipoDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.GridColumnStyles.Add(DromologioDataGridTextBoxColumn)
        Me.CustTableStyleDataGridTableStyle.MappingName = CType(Me.CustBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(59, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(121, 21)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 17)
        Me.Label1.Text = "Βρες:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(188, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 20)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = ">"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 225)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(69, 66)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Highlight
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 20)
        Me.Label5.Text = "Λίστα πελατών:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrmCustView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CustDataGrid)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "FrmCustView"
        Me.Text = "FrmCustView"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

	End Sub
	Friend WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents CustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustTableAdapter As iPocket.iPocketDataSetTableAdapters.CustTableAdapter
	Friend WithEvents CustDataGrid As System.Windows.Forms.DataGrid
	Friend WithEvents CustTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
	Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
#End Region
End Class
