<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProdView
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
        Dim CodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DescDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim MMDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim PriceDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim VatDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CategoryDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim YpoloipoDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim ArTajinomisisDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim CustCodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim idDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProdView))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.ProdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdTableAdapter = New iPocket.iPocketDataSetTableAdapters.ProdTableAdapter
        Me.ProdDataGrid = New System.Windows.Forms.DataGrid
        Me.ProdTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        CodeDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DescDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        MMDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        PriceDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        VatDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        CategoryDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        YpoloipoDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        ArTajinomisisDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        CustCodeDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        idDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'CodeDataGridTextBoxColumn
        '
        CodeDataGridTextBoxColumn.HeaderText = "Κωδικός"
        CodeDataGridTextBoxColumn.MappingName = "Code"
        '
        'DescDataGridTextBoxColumn
        '
        DescDataGridTextBoxColumn.HeaderText = "Περιγραφή"
        DescDataGridTextBoxColumn.MappingName = "Desc"
        DescDataGridTextBoxColumn.Width = 110
        '
        'MMDataGridTextBoxColumn
        '
        MMDataGridTextBoxColumn.HeaderText = "MM"
        MMDataGridTextBoxColumn.MappingName = "MM"
        MMDataGridTextBoxColumn.Width = 0
        '
        'PriceDataGridTextBoxColumn
        '
        PriceDataGridTextBoxColumn.HeaderText = "Price"
        PriceDataGridTextBoxColumn.MappingName = "Price"
        PriceDataGridTextBoxColumn.Width = 0
        '
        'VatDataGridTextBoxColumn
        '
        VatDataGridTextBoxColumn.HeaderText = "Vat"
        VatDataGridTextBoxColumn.MappingName = "Vat"
        VatDataGridTextBoxColumn.Width = 0
        '
        'CategoryDataGridTextBoxColumn
        '
        CategoryDataGridTextBoxColumn.HeaderText = "Category"
        CategoryDataGridTextBoxColumn.MappingName = "Category"
        CategoryDataGridTextBoxColumn.Width = 0
        '
        'YpoloipoDataGridTextBoxColumn
        '
        YpoloipoDataGridTextBoxColumn.HeaderText = "Υπόλοιπο"
        YpoloipoDataGridTextBoxColumn.MappingName = "Ypoloipo"
        '
        'ArTajinomisisDataGridTextBoxColumn
        '
        ArTajinomisisDataGridTextBoxColumn.HeaderText = "ArTajinomisis"
        ArTajinomisisDataGridTextBoxColumn.MappingName = "ArTajinomisis"
        ArTajinomisisDataGridTextBoxColumn.Width = 0
        '
        'CustCodeDataGridTextBoxColumn
        '
        CustCodeDataGridTextBoxColumn.HeaderText = "CustCode"
        CustCodeDataGridTextBoxColumn.MappingName = "CustCode"
        CustCodeDataGridTextBoxColumn.Width = 0
        '
        'idDataGridTextBoxColumn
        '
        idDataGridTextBoxColumn.HeaderText = "id"
        idDataGridTextBoxColumn.MappingName = "id"
        idDataGridTextBoxColumn.Width = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 218)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(78, 73)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProdBindingSource
        '
        Me.ProdBindingSource.DataMember = "Prod"
        Me.ProdBindingSource.DataSource = Me.IPocketDataSet
        '
        'ProdTableAdapter
        '
        Me.ProdTableAdapter.ClearBeforeFill = True
        '
        'ProdDataGrid
        '
        Me.ProdDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProdDataGrid.DataSource = Me.ProdBindingSource
        Me.ProdDataGrid.Location = New System.Drawing.Point(0, 55)
        Me.ProdDataGrid.Name = "ProdDataGrid"
        Me.ProdDataGrid.Size = New System.Drawing.Size(237, 157)
        Me.ProdDataGrid.TabIndex = 1
        Me.ProdDataGrid.TableStyles.Add(Me.ProdTableStyleDataGridTableStyle)
        '
        'ProdTableStyleDataGridTableStyle
        '
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(CodeDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(DescDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(MMDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(PriceDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(VatDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(CategoryDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(YpoloipoDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(ArTajinomisisDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(CustCodeDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(idDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.MappingName = CType(Me.ProdBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 20)
        Me.Label5.Text = "Επιλογή είδους:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(211, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 18)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = ">"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(56, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(149, 21)
        Me.TextBox1.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.Text = "Βρές:"
        '
        'FrmProdView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProdDataGrid)
        Me.Controls.Add(Me.PictureBox1)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmProdView"
        Me.Text = "FrmProdView"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents ProdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdTableAdapter As iPocket.iPocketDataSetTableAdapters.ProdTableAdapter
    Friend WithEvents ProdDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ProdTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
End Class
