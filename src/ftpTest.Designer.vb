<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ftpTest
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
        Me.components = New System.ComponentModel.Container()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HeadersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeadersDataGrid = New System.Windows.Forms.DataGrid()
        Me.HeadersTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Details4ExportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IPocketDataSet = New iPocket.iPocketDataSet()
        Me.HeadersTableAdapter = New iPocket.iPocketDataSetTableAdapters.HeadersTableAdapter()
        Me.Details4ExportTableAdapter = New iPocket.iPocketDataSetTableAdapters.Details4ExportTableAdapter()
        Me.Details4ExportDataGrid = New System.Windows.Forms.DataGrid()
        Me.Details4ExportTableStyleDataGridTableStyle = New System.Windows.Forms.DataGridTableStyle()
        Dim DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn22 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn19 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn20 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn18 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn17 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn24 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn23 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn21 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn25 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn26 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn27 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn28 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn29 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Dim DataGridTextBoxColumn30 As System.Windows.Forms.DataGridTextBoxColumn = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.SuspendLayout()
        '
        'DataGridTextBoxColumn10
        '
        DataGridTextBoxColumn10.HeaderText = "ParCode"
        DataGridTextBoxColumn10.MappingName = "ParCode"
        '
        'DataGridTextBoxColumn15
        '
        DataGridTextBoxColumn15.HeaderText = "ParNo"
        DataGridTextBoxColumn15.MappingName = "ParNo"
        '
        'DataGridTextBoxColumn2
        '
        DataGridTextBoxColumn2.HeaderText = "Date"
        DataGridTextBoxColumn2.MappingName = "Date"
        '
        'DataGridTextBoxColumn7
        '
        DataGridTextBoxColumn7.HeaderText = "CustCode"
        DataGridTextBoxColumn7.MappingName = "CustCode"
        '
        'DataGridTextBoxColumn5
        '
        DataGridTextBoxColumn5.HeaderText = "SalesMan"
        DataGridTextBoxColumn5.MappingName = "SalesMan"
        '
        'DataGridTextBoxColumn8
        '
        DataGridTextBoxColumn8.HeaderText = "Agreement"
        DataGridTextBoxColumn8.MappingName = "Agreement"
        '
        'DataGridTextBoxColumn1
        '
        DataGridTextBoxColumn1.HeaderText = "id"
        DataGridTextBoxColumn1.MappingName = "id"
        '
        'DataGridTextBoxColumn3
        '
        DataGridTextBoxColumn3.HeaderText = "idAddrr"
        DataGridTextBoxColumn3.MappingName = "idAddrr"
        '
        'DataGridTextBoxColumn16
        '
        DataGridTextBoxColumn16.HeaderText = "Total"
        DataGridTextBoxColumn16.MappingName = "Total"
        '
        'DataGridTextBoxColumn9
        '
        DataGridTextBoxColumn9.HeaderText = "TotalVat"
        DataGridTextBoxColumn9.MappingName = "TotalVat"
        '
        'DataGridTextBoxColumn6
        '
        DataGridTextBoxColumn6.HeaderText = "TotalEnd"
        DataGridTextBoxColumn6.MappingName = "TotalEnd"
        '
        'DataGridTextBoxColumn4
        '
        DataGridTextBoxColumn4.HeaderText = "Pay"
        DataGridTextBoxColumn4.MappingName = "Pay"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 97)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(234, 68)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Να αποσταλεί μέσο Internet τώρα"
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
        Me.HeadersDataGrid.Location = New System.Drawing.Point(3, 53)
        Me.HeadersDataGrid.Name = "HeadersDataGrid"
        Me.HeadersDataGrid.Size = New System.Drawing.Size(234, 38)
        Me.HeadersDataGrid.TabIndex = 1
        Me.HeadersDataGrid.TableStyles.Add(Me.HeadersTableStyleDataGridTableStyle)
        '
        'HeadersTableStyleDataGridTableStyle
        '
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn10)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn15)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn2)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn7)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn5)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn8)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn1)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn3)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn16)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn9)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn6)
        Me.HeadersTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn4)
        Me.HeadersTableStyleDataGridTableStyle.MappingName = CType(Me.HeadersBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 218)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(234, 47)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Εξοδος"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(234, 68)
        Me.Label1.Text = "Δημιουργεί το αρχείο Invoices.txt και η εφαρμογή \ClientFTP αναλαμβάνει την αποστο" & _
            "λή του."
        '
        'Details4ExportBindingSource
        '
        Me.Details4ExportBindingSource.DataMember = "Details4Export"
        Me.Details4ExportBindingSource.DataSource = Me.IPocketDataSet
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
        'Details4ExportTableAdapter
        '
        Me.Details4ExportTableAdapter.ClearBeforeFill = True
        '
        'Details4ExportDataGrid
        '
        Me.Details4ExportDataGrid.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Details4ExportDataGrid.DataSource = Me.Details4ExportBindingSource
        Me.Details4ExportDataGrid.Location = New System.Drawing.Point(3, 172)
        Me.Details4ExportDataGrid.Name = "Details4ExportDataGrid"
        Me.Details4ExportDataGrid.Size = New System.Drawing.Size(234, 40)
        Me.Details4ExportDataGrid.TabIndex = 4
        Me.Details4ExportDataGrid.TableStyles.Add(Me.Details4ExportTableStyleDataGridTableStyle)
        '
        'Details4ExportTableStyleDataGridTableStyle
        '
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn24)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn23)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn22)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn14)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn21)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn20)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn13)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn12)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn18)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn11)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn19)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn17)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn25)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn26)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn27)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn28)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn29)
        Me.Details4ExportTableStyleDataGridTableStyle.GridColumnStyles.Add(DataGridTextBoxColumn30)
        Me.Details4ExportTableStyleDataGridTableStyle.MappingName = CType(Me.Details4ExportBindingSource, System.ComponentModel.ITypedList).GetListName(Nothing)
        '
        'DataGridTextBoxColumn24
        '
        DataGridTextBoxColumn24.HeaderText = "id"
        DataGridTextBoxColumn24.MappingName = "id"
        '
        'DataGridTextBoxColumn23
        '
        DataGridTextBoxColumn23.HeaderText = "HeaderID"
        DataGridTextBoxColumn23.MappingName = "HeaderID"
        '
        'DataGridTextBoxColumn22
        '
        DataGridTextBoxColumn22.HeaderText = "ProdCode"
        DataGridTextBoxColumn22.MappingName = "ProdCode"
        '
        'DataGridTextBoxColumn14
        '
        DataGridTextBoxColumn14.HeaderText = "Quantity"
        DataGridTextBoxColumn14.MappingName = "Quantity"
        '
        'DataGridTextBoxColumn21
        '
        DataGridTextBoxColumn21.HeaderText = "Price"
        DataGridTextBoxColumn21.MappingName = "Price"
        '
        'DataGridTextBoxColumn20
        '
        DataGridTextBoxColumn20.HeaderText = "Discount"
        DataGridTextBoxColumn20.MappingName = "Discount"
        '
        'DataGridTextBoxColumn13
        '
        DataGridTextBoxColumn13.HeaderText = "Total"
        DataGridTextBoxColumn13.MappingName = "Total"
        '
        'DataGridTextBoxColumn12
        '
        DataGridTextBoxColumn12.HeaderText = "Descr"
        DataGridTextBoxColumn12.MappingName = "Descr"
        '
        'DataGridTextBoxColumn18
        '
        DataGridTextBoxColumn18.HeaderText = "TotalVAT"
        DataGridTextBoxColumn18.MappingName = "TotalVAT"
        '
        'DataGridTextBoxColumn11
        '
        DataGridTextBoxColumn11.HeaderText = "TotalEND"
        DataGridTextBoxColumn11.MappingName = "TotalEND"
        '
        'DataGridTextBoxColumn19
        '
        DataGridTextBoxColumn19.HeaderText = "Pay"
        DataGridTextBoxColumn19.MappingName = "Pay"
        '
        'DataGridTextBoxColumn17
        '
        DataGridTextBoxColumn17.HeaderText = "VATpososto"
        DataGridTextBoxColumn17.MappingName = "VATpososto"
        '
        'DataGridTextBoxColumn25
        '
        DataGridTextBoxColumn25.HeaderText = "ParCode"
        DataGridTextBoxColumn25.MappingName = "ParCode"
        '
        'DataGridTextBoxColumn26
        '
        DataGridTextBoxColumn26.HeaderText = "ParNo"
        DataGridTextBoxColumn26.MappingName = "ParNo"
        '
        'DataGridTextBoxColumn27
        '
        DataGridTextBoxColumn27.HeaderText = "Date"
        DataGridTextBoxColumn27.MappingName = "Date"
        '
        'DataGridTextBoxColumn28
        '
        DataGridTextBoxColumn28.HeaderText = "CustCode"
        DataGridTextBoxColumn28.MappingName = "CustCode"
        '
        'DataGridTextBoxColumn29
        '
        DataGridTextBoxColumn29.HeaderText = "SalesMan"
        DataGridTextBoxColumn29.MappingName = "SalesMan"
        '
        'DataGridTextBoxColumn30
        '
        DataGridTextBoxColumn30.HeaderText = "Agreement"
        DataGridTextBoxColumn30.MappingName = "Agreement"
        '
        'ftpTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Details4ExportDataGrid)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.HeadersDataGrid)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "ftpTest"
        Me.Text = "FTP Client"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents IPocketDataSet As iPocket.iPocketDataSet
    Friend WithEvents HeadersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeadersTableAdapter As iPocket.iPocketDataSetTableAdapters.HeadersTableAdapter
    Friend WithEvents HeadersDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents HeadersTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Details4ExportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Details4ExportTableAdapter As iPocket.iPocketDataSetTableAdapters.Details4ExportTableAdapter
    Friend WithEvents Details4ExportDataGrid As System.Windows.Forms.DataGrid
    Friend WithEvents Details4ExportTableStyleDataGridTableStyle As System.Windows.Forms.DataGridTableStyle
End Class
