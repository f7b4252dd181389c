Imports System.Data.SqlServerCe


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHeaders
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHeaders))
        Dim ParCodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim ParNoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DateDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CustCodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim SalesManDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim AgreementDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim idDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Me.HeadersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeadersDataGrid = New System.Windows.Forms.DataGrid
        Me.HeadersTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.HeadersTableAdapter = New iPocket.iPocketDataSetTableAdapters.HeadersTableAdapter
        Me.TotalEndDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PayDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        ParCodeDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        ParNoDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DateDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        CustCodeDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        SalesManDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        AgreementDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        idDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'ParCodeDataGridTextBoxColumn
        '
        ParCodeDataGridTextBoxColumn.HeaderText = "Κωδικός"
        ParCodeDataGridTextBoxColumn.MappingName = "ParCode"
        '
        'ParNoDataGridTextBoxColumn
        '
        ParNoDataGridTextBoxColumn.HeaderText = "Αριθμός"
        ParNoDataGridTextBoxColumn.MappingName = "ParNo"
        '
        'DateDataGridTextBoxColumn
        '
        DateDataGridTextBoxColumn.HeaderText = "Ημερομηνία"
        DateDataGridTextBoxColumn.MappingName = "Date"
        '
        'CustCodeDataGridTextBoxColumn
        '
        CustCodeDataGridTextBoxColumn.HeaderText = "Κωδ.Πελάτη"
        CustCodeDataGridTextBoxColumn.MappingName = "CustCode"
        '
        'SalesManDataGridTextBoxColumn
        '
        SalesManDataGridTextBoxColumn.HeaderText = "Πωλητής"
        SalesManDataGridTextBoxColumn.MappingName = "SalesMan"
        '
        'AgreementDataGridTextBoxColumn
        '
        AgreementDataGridTextBoxColumn.HeaderText = "Τρ.Πληρωμής"
        AgreementDataGridTextBoxColumn.MappingName = "Agreement"
        '
        'idDataGridTextBoxColumn
        '
        idDataGridTextBoxColumn.HeaderText = "id"
        idDataGridTextBoxColumn.MappingName = "id"
        '
        'HeadersBindingSource
        '
        Me.HeadersBindingSource.DataMember = "Headers"
        Me.HeadersBindingSource.DataSource = Me.IPocketDataSet
        '
        'HeadersDataGrid
        '
        Me.HeadersDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HeadersDataGrid.DataSource = Me.HeadersBindingSource
        Me.HeadersDataGrid.Location = New System.Drawing.Point(0, 30)
        Me.HeadersDataGrid.Name = "HeadersDataGrid"
        Me.HeadersDataGrid.Size = New System.Drawing.Size(240, 213)
        Me.HeadersDataGrid.TabIndex = 0
        Me.HeadersDataGrid.TableStyles.Add(Me.HeadersTableStyleDataGridTableStyle)
        '
        'HeadersTableStyleDataGridTableStyle
        '
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(ParCodeDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(ParNoDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DateDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(CustCodeDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(SalesManDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(AgreementDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(idDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.TotalEndDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.PayDataGridTextBoxColumn)
        Me.HeadersTableStyleDataGridTableStyle.MappingName = CType(Me.HeadersBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 249)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 71)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(164, 249)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(76, 71)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(-3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 20)
        Me.Label5.Text = "Επιλογή παραστατικού:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HeadersTableAdapter
        '
        Me.HeadersTableAdapter.ClearBeforeFill = True
        '
        'TotalEndDataGridTextBoxColumn
        '
        Me.TotalEndDataGridTextBoxColumn.HeaderText = "ΤελΑξία"
        Me.TotalEndDataGridTextBoxColumn.MappingName = "TotalEnd"
        '
        'PayDataGridTextBoxColumn
        '
        Me.PayDataGridTextBoxColumn.HeaderText = "Εισπράξεις"
        Me.PayDataGridTextBoxColumn.MappingName = "Pay"
        '
        'FrmHeaders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.HeadersDataGrid)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmHeaders"
        Me.Text = "FrmHeaders"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents HeadersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeadersTableAdapter As iPocket.iPocketDataSetTableAdapters.HeadersTableAdapter
    Friend WithEvents HeadersDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents HeadersTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TotalEndDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PayDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
End Class
