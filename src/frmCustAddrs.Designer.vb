<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustAddrs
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustAddrs))
        Me.CustAddrsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.CustAddrsDataGrid = New System.Windows.Forms.DataGrid
        Me.CustAddrsTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Dim PtimiCustAddrsDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim AddrsCustAddrsDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim CustCodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim IdDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim ProfesDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TaxOfficeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TaxCodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Dim TownDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CustAddrsTableAdapter = New iPocket.iPocketDataSetTableAdapters.CustAddrsTableAdapter
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'IdDataGridTextBoxColumn
        '
        IdDataGridTextBoxColumn.HeaderText = "id"
        IdDataGridTextBoxColumn.MappingName = "id"
        '
        'CustCodeDataGridTextBoxColumn
        '
        CustCodeDataGridTextBoxColumn.HeaderText = "Κωδικός πελάτη"
        CustCodeDataGridTextBoxColumn.MappingName = "CustCode"
        '
        'PtimiCustAddrsDataGridTextBoxColumn
        '
        PtimiCustAddrsDataGridTextBoxColumn.HeaderText = "Περιγραφή"
        PtimiCustAddrsDataGridTextBoxColumn.MappingName = "Name"
        PtimiCustAddrsDataGridTextBoxColumn.Width = 100
        '
        'AddrsCustAddrsDataGridTextBoxColumn
        '
        AddrsCustAddrsDataGridTextBoxColumn.HeaderText = "Διεύθυνση"
        AddrsCustAddrsDataGridTextBoxColumn.MappingName = "Addr"
        AddrsCustAddrsDataGridTextBoxColumn.Width = 80
        '
        'TownDataGridTextBoxColumn
        '
        TownDataGridTextBoxColumn.HeaderText = "Πόλη"
        TownDataGridTextBoxColumn.MappingName = "Town"
        '
        'TaxCodeDataGridTextBoxColumn
        '
        TaxCodeDataGridTextBoxColumn.HeaderText = "ΤΚ"
        TaxCodeDataGridTextBoxColumn.MappingName = "TaxCode"
        '
        'TaxOfficeDataGridTextBoxColumn
        '
        TaxOfficeDataGridTextBoxColumn.HeaderText = "ΔΟΥ"
        TaxOfficeDataGridTextBoxColumn.MappingName = "TaxOffice"
        '
        'ProfesDataGridTextBoxColumn
        '
        ProfesDataGridTextBoxColumn.HeaderText = "Επάγγελμα"
        ProfesDataGridTextBoxColumn.MappingName = "Profes"
        '
        'CustAddrsBindingSource
        '
        Me.CustAddrsBindingSource.DataMember = "CustAddrs"
        Me.CustAddrsBindingSource.DataSource = Me.IPocketDataSet
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustAddrsDataGrid
        '
        Me.CustAddrsDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustAddrsDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CustAddrsDataGrid.DataSource = Me.CustAddrsBindingSource
        Me.CustAddrsDataGrid.Location = New System.Drawing.Point(3, 23)
        Me.CustAddrsDataGrid.Name = "CustAddrsDataGrid"
        Me.CustAddrsDataGrid.Size = New System.Drawing.Size(237, 227)
        Me.CustAddrsDataGrid.TabIndex = 0
        Me.CustAddrsDataGrid.TableStyles.Add(Me.CustAddrsTableStyleDataGridTableStyle)
        '
        'CustAddrsTableStyleDataGridTableStyle
        '
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(PtimiCustAddrsDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(AddrsCustAddrsDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(TownDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(TaxCodeDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(TaxOfficeDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(ProfesDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(CustCodeDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.GridColumnStyles.Add(IdDataGridTextBoxColumn)
        Me.CustAddrsTableStyleDataGridTableStyle.MappingName = CType(Me.CustAddrsBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'CustAddrsTableAdapter
        '
        Me.CustAddrsTableAdapter.ClearBeforeFill = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 256)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(68, 61)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(172, 256)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 61)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        Me.Label5.Text = "Επιλογή διεύθυνσης παράδοσης:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmCustAddrs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CustAddrsDataGrid)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmCustAddrs"
        Me.Text = "Διευθύνσεις"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents CustAddrsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustAddrsTableAdapter As iPocket.iPocketDataSetTableAdapters.CustAddrsTableAdapter
    Friend WithEvents CustAddrsDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents CustAddrsTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
