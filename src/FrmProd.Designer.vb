<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProd))
        Dim ArTajinomisisDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
        Dim DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
        Me.ProdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdDataGrid = New System.Windows.Forms.DataGrid
        Me.ProdTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.YpolDataGridColumnStyleDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ArTajinomisisDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.CustCodeDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.DescTextBox = New System.Windows.Forms.TextBox
        Me.Prod1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PriceTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.IPocketDataSet = New Global.iPocket.iPocketDataSet
        Me.ProdTableAdapter = New Global.iPocket.iPocketDataSetTableAdapters.ProdTableAdapter
        Me.Prod1TableAdapter = New Global.iPocket.iPocketDataSetTableAdapters.Prod1TableAdapter
        ArTajinomisisDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'DataGridTextBoxColumn4
        '
        DataGridTextBoxColumn4.HeaderText = "Vat"
        DataGridTextBoxColumn4.MappingName = "Vat"
        DataGridTextBoxColumn4.Width = 30
        '
        'DataGridTextBoxColumn3
        '
        DataGridTextBoxColumn3.HeaderText = "Τιμή"
        DataGridTextBoxColumn3.MappingName = "Price"
        DataGridTextBoxColumn3.Width = 45
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.HeaderText = "MM"
        DataGridTextBoxColumn1.MappingName = "MM"
        DataGridTextBoxColumn1.Width = 20
        '
        'DataGridTextBoxColumn2
        '
        DataGridTextBoxColumn2.HeaderText = "Περιγραφή"
        DataGridTextBoxColumn2.MappingName = "Desc"
        DataGridTextBoxColumn2.Width = 120
        '
        'ArTajinomisisDataGridTextBoxColumn
        '
        ArTajinomisisDataGridTextBoxColumn.HeaderText = "Κωδικός"
        ArTajinomisisDataGridTextBoxColumn.MappingName = "Code"
        ArTajinomisisDataGridTextBoxColumn.Width = 30
        '
        'ProdBindingSource
        '
        Me.ProdBindingSource.DataMember = "Prod"
        Me.ProdBindingSource.DataSource = Me.IPocketDataSet
        '
        'ProdDataGrid
        '
        Me.ProdDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProdDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ProdDataGrid.DataSource = Me.ProdBindingSource
        Me.ProdDataGrid.Location = New System.Drawing.Point(0, 78)
        Me.ProdDataGrid.Name = "ProdDataGrid"
        Me.ProdDataGrid.Size = New System.Drawing.Size(237, 163)
        Me.ProdDataGrid.TabIndex = 0
        Me.ProdDataGrid.TableStyles.Add(Me.ProdTableStyleDataGridTableStyle)
        '
        'ProdTableStyleDataGridTableStyle
        '
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(ArTajinomisisDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn2)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.YpolDataGridColumnStyleDataGridTextBoxColumn)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn1)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn3)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn4)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.ArTajinomisisDataGridTextBoxColumn1)
        Me.ProdTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.CustCodeDataGridTextBoxColumn1)
        Me.ProdTableStyleDataGridTableStyle.MappingName = CType(Me.ProdBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'YpolDataGridColumnStyleDataGridTextBoxColumn
        '
        Me.YpolDataGridColumnStyleDataGridTextBoxColumn.HeaderText = "Υπόλοιπο"
        Me.YpolDataGridColumnStyleDataGridTextBoxColumn.MappingName = "Ypoloipo"
        Me.YpolDataGridColumnStyleDataGridTextBoxColumn.Width = 30
        '
        'ArTajinomisisDataGridTextBoxColumn1
        '
        Me.ArTajinomisisDataGridTextBoxColumn1.HeaderText = "Ταξινόμιση"
        Me.ArTajinomisisDataGridTextBoxColumn1.MappingName = "ArTajinomisis"
        Me.ArTajinomisisDataGridTextBoxColumn1.Width = 20
        '
        'CustCodeDataGridTextBoxColumn1
        '
        Me.CustCodeDataGridTextBoxColumn1.HeaderText = "Πελάτης"
        Me.CustCodeDataGridTextBoxColumn1.MappingName = "CustCode"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 16)
        Me.Label1.Text = "Βρές:"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.Location = New System.Drawing.Point(56, 53)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(147, 19)
        Me.TextBox1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Button1.Location = New System.Drawing.Point(209, 53)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(28, 21)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = ">"
        Me.Button1.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(56, 271)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 20)
        Me.Label2.Text = "Τιμοκατάλογος:"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 241)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(187, 241)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(3, -1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 21)
        Me.Label5.Text = "Επιλογή είδους:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DescTextBox
        '
        Me.DescTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "Desc", True))
        Me.DescTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.DescTextBox.Location = New System.Drawing.Point(56, 241)
        Me.DescTextBox.Multiline = True
        Me.DescTextBox.Name = "DescTextBox"
        Me.DescTextBox.Size = New System.Drawing.Size(125, 30)
        Me.DescTextBox.TabIndex = 14
        Me.DescTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Prod1BindingSource
        '
        Me.Prod1BindingSource.DataMember = "Prod1"
        Me.Prod1BindingSource.DataSource = Me.IPocketDataSet
        '
        'PriceTextBox
        '
        Me.PriceTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PriceTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Prod1BindingSource, "Price", True))
        Me.PriceTextBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.PriceTextBox.ForeColor = System.Drawing.Color.Blue
        Me.PriceTextBox.Location = New System.Drawing.Point(144, 272)
        Me.PriceTextBox.Name = "PriceTextBox"
        Me.PriceTextBox.Size = New System.Drawing.Size(37, 19)
        Me.PriceTextBox.TabIndex = 26
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.Add("μεικτός")
        Me.ComboBox1.Items.Add("με κωδικό")
        Me.ComboBox1.Items.Add("με περιγραφή")
        Me.ComboBox1.Items.Add("ξεκινάει ο κωδικός")
        Me.ComboBox1.Items.Add("ξεκινάει η περιγραφή")
        Me.ComboBox1.Location = New System.Drawing.Point(58, 23)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(87, 22)
        Me.ComboBox1.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(5, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.Text = "Τρόπος:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(151, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 20)
        Me.Label4.Text = "Τιμ/γος:"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.Add("Όχι")
        Me.ComboBox2.Items.Add("Ναί")
        Me.ComboBox2.Location = New System.Drawing.Point(209, 23)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(28, 22)
        Me.ComboBox2.TabIndex = 39
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProdTableAdapter
        '
        Me.ProdTableAdapter.ClearBeforeFill = True
        '
        'Prod1TableAdapter
        '
        Me.Prod1TableAdapter.ClearBeforeFill = True
        '
        'FrmProd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PriceTextBox)
        Me.Controls.Add(Me.DescTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProdDataGrid)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmProd"
        Me.Text = "FrmProd"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPocketDataSet As Global.iPocket.iPocketDataSet
    Friend WithEvents ProdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdTableAdapter As Global.iPocket.iPocketDataSetTableAdapters.ProdTableAdapter
    Friend WithEvents ProdDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ProdTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents YpolDataGridColumnStyleDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ArTajinomisisDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents CustCodeDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prod1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Prod1TableAdapter As Global.iPocket.iPocketDataSetTableAdapters.Prod1TableAdapter
    Friend WithEvents PriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
End Class
