Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTameio
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
        MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ParCodeColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTameio))
        Dim ΠλήθοςColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim ΑξίαΠαρασατατικώνColumn As System.Windows.Forms.DataGridTextBoxColumn
        Dim ΕισπράξειςColumn As System.Windows.Forms.DataGridTextBoxColumn
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ΤαμείοBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IPocketDataSet = New iPocket.iPocketDataSet
        Me.ΤαμείοTableAdapter = New iPocket.iPocketDataSetTableAdapters.ΤαμείοTableAdapter
        Me.ΤαμείοDataGrid = New System.Windows.Forms.DataGrid
        Me.ΤαμείοTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle
        ParCodeColumn = New System.Windows.Forms.DataGridTextBoxColumn
        ΠλήθοςColumn = New System.Windows.Forms.DataGridTextBoxColumn
        ΑξίαΠαρασατατικώνColumn = New System.Windows.Forms.DataGridTextBoxColumn
        ΕισπράξειςColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 20)
        Me.Label5.Text = "Σύνοψη:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 253)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(75, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ΤαμείοBindingSource
        '
        Me.ΤαμείοBindingSource.DataMember = "Ταμείο"
        Me.ΤαμείοBindingSource.DataSource = Me.IPocketDataSet
        '
        'IPocketDataSet
        '
        Me.IPocketDataSet.DataSetName = "iPocketDataSet"
        Me.IPocketDataSet.Prefix = ""
        Me.IPocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ΤαμείοTableAdapter
        '
        Me.ΤαμείοTableAdapter.ClearBeforeFill = True
        '
        'ΤαμείοDataGrid
        '
        Me.ΤαμείοDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ΤαμείοDataGrid.DataSource = Me.ΤαμείοBindingSource
        Me.ΤαμείοDataGrid.Location = New System.Drawing.Point(0, 23)
        Me.ΤαμείοDataGrid.Name = "ΤαμείοDataGrid"
        Me.ΤαμείοDataGrid.Size = New System.Drawing.Size(240, 210)
        Me.ΤαμείοDataGrid.TabIndex = 2
        Me.ΤαμείοDataGrid.TableStyles.Add(Me.ΤαμείοTableStyleDataGridTableStyle)
        '
        'ΤαμείοTableStyleDataGridTableStyle
        '
        Me.ΤαμείοTableStyleDataGridTableStyle.GridColumnStyles.Add(ParCodeColumn)
        Me.ΤαμείοTableStyleDataGridTableStyle.GridColumnStyles.Add(ΠλήθοςColumn)
        Me.ΤαμείοTableStyleDataGridTableStyle.GridColumnStyles.Add(ΑξίαΠαρασατατικώνColumn)
        Me.ΤαμείοTableStyleDataGridTableStyle.GridColumnStyles.Add(ΕισπράξειςColumn)
        Me.ΤαμείοTableStyleDataGridTableStyle.MappingName = CType(Me.ΤαμείοBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'ParCodeColumn
        '
        ParCodeColumn.HeaderText = "Κωδικός παραστατικού"
        ParCodeColumn.MappingName = "ParCode"
        '
        'ΠλήθοςColumn
        '
        ΠλήθοςColumn.HeaderText = "Πλήθος"
        ΠλήθοςColumn.MappingName = "Πλήθος"
        '
        'ΑξίαΠαρασατατικώνColumn
        '
        ΑξίαΠαρασατατικώνColumn.HeaderText = "ΑξίαΠαρασατατικών"
        ΑξίαΠαρασατατικώνColumn.MappingName = "ΑξίαΠαρασατατικών"
        '
        'ΕισπράξειςColumn
        '
        ΕισπράξειςColumn.HeaderText = "Εισπράξεις"
        ΕισπράξειςColumn.MappingName = "Εισπράξεις"
        '
        'FrmTameio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.ΤαμείοDataGrid)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "FrmTameio"
        Me.Text = "Σύνολα"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
#End Region
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents ΤαμείοBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ΤαμείοTableAdapter As iPocket.iPocketDataSetTableAdapters.ΤαμείοTableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ΤαμείοDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents ΤαμείοTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
End Class
