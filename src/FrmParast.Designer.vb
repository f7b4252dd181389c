<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmParast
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
        Me.components = New System.ComponentModel.Container()
        Dim CodeDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim DescDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim NumberDataGridTextBoxColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmParast))
        Me.ParastBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.ParastDataGrid = New System.Windows.Forms.DataGrid
        Me.ParastTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.ProsimoDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ProsimoItemsDataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ParastTableAdapter = New iPocket.iPocketDataSetTableAdapters.ParastTableAdapter
        Me.Label5 = New System.Windows.Forms.Label
        CodeDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        DescDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
        NumberDataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn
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
        DescDataGridTextBoxColumn.Width = 120
        '
        'NumberDataGridTextBoxColumn
        '
        NumberDataGridTextBoxColumn.HeaderText = "Αριθμός"
        NumberDataGridTextBoxColumn.MappingName = "Number"
        NumberDataGridTextBoxColumn.Width = 45
        '
        'ParastBindingSource
        '
        Me.ParastBindingSource.DataMember = "Parast"
        Me.ParastBindingSource.DataSource = Me.IPocketDataSet
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ParastDataGrid
        '
        Me.ParastDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ParastDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ParastDataGrid.DataSource = Me.ParastBindingSource
        Me.ParastDataGrid.Location = New System.Drawing.Point(0, 23)
        Me.ParastDataGrid.Name = "ParastDataGrid"
        Me.ParastDataGrid.Size = New System.Drawing.Size(240, 227)
        Me.ParastDataGrid.TabIndex = 0
        Me.ParastDataGrid.TableStyles.Add(Me.ParastTableStyleDataGridTableStyle)
        '
        'ParastTableStyleDataGridTableStyle
        '
        Me.ParastTableStyleDataGridTableStyle.GridColumnStyles.Add(CodeDataGridTextBoxColumn)
        Me.ParastTableStyleDataGridTableStyle.GridColumnStyles.Add(DescDataGridTextBoxColumn)
        Me.ParastTableStyleDataGridTableStyle.GridColumnStyles.Add(NumberDataGridTextBoxColumn)
        Me.ParastTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.ProsimoDataGridTextBoxColumn1)
        Me.ParastTableStyleDataGridTableStyle.GridColumnStyles.Add(Me.ProsimoItemsDataGridTextBoxColumn1)
        Me.ParastTableStyleDataGridTableStyle.MappingName = CType(Me.ParastBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'ProsimoDataGridTextBoxColumn1
        '
        Me.ProsimoDataGridTextBoxColumn1.HeaderText = "Πρόσημο"
        Me.ProsimoDataGridTextBoxColumn1.MappingName = "Prosimo"
        '
        'ProsimoItemsDataGridTextBoxColumn1
        '
        Me.ProsimoItemsDataGridTextBoxColumn1.HeaderText = "Πρόσημο ειδών"
        Me.ProsimoItemsDataGridTextBoxColumn1.MappingName = "ProsimoItems"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 256)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(68, 61)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(169, 256)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 61)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'ParastTableAdapter
        '
        Me.ParastTableAdapter.ClearBeforeFill = True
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
        Me.Label5.Text = "Επιλογή παραστατικού:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FrmParast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ParastDataGrid)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmParast"
        Me.Text = "Παραστατικά"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents ParastBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ParastTableAdapter As iPocket.iPocketDataSetTableAdapters.ParastTableAdapter
    Friend WithEvents ParastDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ParastTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProsimoDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ProsimoItemsDataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
