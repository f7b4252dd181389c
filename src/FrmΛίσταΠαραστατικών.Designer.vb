<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmΛίσταΠαραστατικών
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Dim AddrDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CustCodeDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DateDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim idDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim NameDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim ParCodeDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim ParNoDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim PayDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmΛίσταΠαραστατικών))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.ΛίσταΠαραστατικώνBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ΛίσταΠαραστατικώνDataGrid = New System.Windows.Forms.DataGrid
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.idAddrDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SalesManDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Button4 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.ΛίσταΠαραστατικώνTableAdapter = New iPocket.iPocketDataSetTableAdapters.ΛίσταΠαραστατικώνTableAdapter
        ParCodeDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        ParNoDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DateDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TotalDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim TotalEndDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        CustCodeDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        NameDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        AddrDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TotalVatDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim TownDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        TotalDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        TotalVatDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        PayDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        idDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'ParCodeDataGridColumnStyleDataGridTextBoxColumn
        '
        ParCodeDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Παραστ."
        ParCodeDataGridColumnStyleDataGridTextBoxColumn.MappingName = "ParCode"
        '
        'ParNoDataGridColumnStyleDataGridTextBoxColumn
        '
        ParNoDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Αριθμός"
        ParNoDataGridColumnStyleDataGridTextBoxColumn.MappingName = "ParNo"
        '
        'DateDataGridColumnStyleDataGridTextBoxColumn
        '
        DateDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Date"
        DateDataGridColumnStyleDataGridTextBoxColumn.MappingName = "Date"
        DateDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'TotalEndDataGridColumnStyleDataGridTextBoxColumn
        '
        TotalEndDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "TotalEnd"
        TotalEndDataGridColumnStyleDataGridTextBoxColumn.MappingName = "TotalEnd"
        '
        'CustCodeDataGridColumnStyleDataGridTextBoxColumn
        '
        CustCodeDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "CustCode"
        CustCodeDataGridColumnStyleDataGridTextBoxColumn.MappingName = "CustCode"
        CustCodeDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'NameDataGridColumnStyleDataGridTextBoxColumn
        '
        NameDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Name"
        NameDataGridColumnStyleDataGridTextBoxColumn.MappingName = "Name"
        NameDataGridColumnStyleDataGridTextBoxColumn.Width = 100
        '
        'AddrDataGridColumnStyleDataGridTextBoxColumn
        '
        AddrDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Addr"
        AddrDataGridColumnStyleDataGridTextBoxColumn.MappingName = "Addr"
        AddrDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'TownDataGridColumnStyleDataGridTextBoxColumn
        '
        TownDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Town"
        TownDataGridColumnStyleDataGridTextBoxColumn.MappingName = "Town"
        TownDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'TotalDataGridColumnStyleDataGridTextBoxColumn
        '
        TotalDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Total"
        TotalDataGridColumnStyleDataGridTextBoxColumn.MappingName = "Total"
        TotalDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'TotalVatDataGridColumnStyleDataGridTextBoxColumn
        '
        TotalVatDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "TotalVat"
        TotalVatDataGridColumnStyleDataGridTextBoxColumn.MappingName = "TotalVat"
        TotalVatDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'PayDataGridColumnStyleDataGridTextBoxColumn
        '
        PayDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Pay"
        PayDataGridColumnStyleDataGridTextBoxColumn.MappingName = "Pay"
        PayDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'idDataGridColumnStyleDataGridTextBoxColumn
        '
        idDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "id"
        idDataGridColumnStyleDataGridTextBoxColumn.MappingName = "id"
        idDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'ΛίσταΠαραστατικώνBindingSource
        '
        Me.ΛίσταΠαραστατικώνBindingSource.DataMember = "ΛίσταΠαραστατικών"
        Me.ΛίσταΠαραστατικώνBindingSource.DataSource = Me.IPocketDataSet
        '
        'ΛίσταΠαραστατικώνDataGrid
        '
        Me.ΛίσταΠαραστατικώνDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΛίσταΠαραστατικώνDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ΛίσταΠαραστατικώνDataGrid.DataSource = Me.ΛίσταΠαραστατικώνBindingSource
        Me.ΛίσταΠαραστατικώνDataGrid.Location = New System.Drawing.Point(0, 0)
        Me.ΛίσταΠαραστατικώνDataGrid.Name = "ΛίσταΠαραστατικώνDataGrid"
        Me.ΛίσταΠαραστατικώνDataGrid.Size = New System.Drawing.Size(240, 179)
        Me.ΛίσταΠαραστατικώνDataGrid.TabIndex = 0
        Me.ΛίσταΠαραστατικώνDataGrid.TableStyles.Add(Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle)
        '
        'ΛίσταΠαραστατικώνTableStyleDataGridTableStyle
        '
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(ParCodeDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(ParNoDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(DateDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(TotalEndDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(CustCodeDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(NameDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(AddrDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(TownDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(TotalDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(TotalVatDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(PayDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(idDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.idAddrDataGridColumnStyleDataGridTextBoxColumn)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.SalesManDataGridTextBoxColumn1)
        Me.ΛίσταΠαραστατικώνTableStyleDataGridTableStyle.MappingName = CType(Me.ΛίσταΠαραστατικώνBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'idAddrDataGridColumnStyleDataGridTextBoxColumn
        '
        Me.idAddrDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "idAddr"
        Me.idAddrDataGridColumnStyleDataGridTextBoxColumn.MappingName = "idAddr"
        Me.idAddrDataGridColumnStyleDataGridTextBoxColumn.Width = 1
        '
        'SalesManDataGridTextBoxColumn1
        '
        Me.SalesManDataGridTextBoxColumn1.HeaderText = "SalesMan"
        Me.SalesManDataGridTextBoxColumn1.MappingName = "SalesMan"
        Me.SalesManDataGridTextBoxColumn1.Width = 20
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(3, 205)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(93, 30)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Μεταβολή"
        Me.Button4.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(179, 185)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(3, 241)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(179, 241)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(102, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 40)
        Me.Label1.Text = "Εκδοση ακυρωτικού"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(82, 260)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 31)
        Me.Label2.Text = "Επανεκτύπωση"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ΛίσταΠαραστατικώνTableAdapter
        '
        Me.ΛίσταΠαραστατικώνTableAdapter.ClearBeforeFill = True
        '
        'FrmΛίσταΠαραστατικών
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.ΛίσταΠαραστατικώνDataGrid)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "FrmΛίσταΠαραστατικών"
        Me.Text = "FrmΛίσταΠαραστατικών"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents ΛίσταΠαραστατικώνBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ΛίσταΠαραστατικώνTableAdapter As iPocket.iPocketDataSetTableAdapters.ΛίσταΠαραστατικώνTableAdapter
    Friend WithEvents ΛίσταΠαραστατικώνDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ΛίσταΠαραστατικώνTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents idAddrDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SalesManDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
End Class
