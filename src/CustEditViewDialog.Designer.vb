<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustEditViewDialog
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
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.NameLabel = New System.Windows.Forms.Label
        Me.AddrLabel = New System.Windows.Forms.Label
        Me.TownLabel = New System.Windows.Forms.Label
        Me.TelLabel = New System.Windows.Forms.Label
        Me.YpoloipoLabel = New System.Windows.Forms.Label
        Me.ElegxosPlafonLabel = New System.Windows.Forms.Label
        Me.PlafonLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.CustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodeTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.AddrTextBox = New System.Windows.Forms.TextBox
        Me.TownTextBox = New System.Windows.Forms.TextBox
        Me.TelTextBox = New System.Windows.Forms.TextBox
        Me.TaxOfficeTextBox = New System.Windows.Forms.TextBox
        Me.YpoloipoTextBox = New System.Windows.Forms.TextBox
        Me.ElegxosPlafonTextBox = New System.Windows.Forms.TextBox
        Me.PlafonTextBox = New System.Windows.Forms.TextBox
        Me.topBorderPanel = New System.Windows.Forms.Panel
        Me.leftBorderPanel = New System.Windows.Forms.Panel
        Me.rightBorderPanel = New System.Windows.Forms.Panel
        Me.TaxOfficeLabel = New System.Windows.Forms.Label
        Me.TaxNoTextBox = New System.Windows.Forms.TextBox
        Me.TaxNoLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CodeLabel
        '
        Me.CodeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabel.Location = New System.Drawing.Point(4, 2)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(219, 21)
        Me.CodeLabel.Text = "Κωδικός:"
        '
        'NameLabel
        '
        Me.NameLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.NameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NameLabel.Location = New System.Drawing.Point(4, 44)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(219, 21)
        Me.NameLabel.Text = "Επωνυμία:"
        '
        'AddrLabel
        '
        Me.AddrLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AddrLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AddrLabel.Location = New System.Drawing.Point(4, 86)
        Me.AddrLabel.Name = "AddrLabel"
        Me.AddrLabel.Size = New System.Drawing.Size(219, 21)
        Me.AddrLabel.Text = "Διεύθυνση:"
        '
        'TownLabel
        '
        Me.TownLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TownLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TownLabel.Location = New System.Drawing.Point(4, 128)
        Me.TownLabel.Name = "TownLabel"
        Me.TownLabel.Size = New System.Drawing.Size(219, 21)
        Me.TownLabel.Text = "Πόλη:"
        '
        'TelLabel
        '
        Me.TelLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TelLabel.Location = New System.Drawing.Point(4, 170)
        Me.TelLabel.Name = "TelLabel"
        Me.TelLabel.Size = New System.Drawing.Size(219, 21)
        Me.TelLabel.Text = "Τηλέφωνο:"
        '
        'YpoloipoLabel
        '
        Me.YpoloipoLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.YpoloipoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.YpoloipoLabel.Location = New System.Drawing.Point(4, 296)
        Me.YpoloipoLabel.Name = "YpoloipoLabel"
        Me.YpoloipoLabel.Size = New System.Drawing.Size(219, 21)
        Me.YpoloipoLabel.Text = "Υπόλοιπο:"
        '
        'ElegxosPlafonLabel
        '
        Me.ElegxosPlafonLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElegxosPlafonLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ElegxosPlafonLabel.Location = New System.Drawing.Point(4, 338)
        Me.ElegxosPlafonLabel.Name = "ElegxosPlafonLabel"
        Me.ElegxosPlafonLabel.Size = New System.Drawing.Size(219, 21)
        Me.ElegxosPlafonLabel.Text = "Ελέγχος πλαφόν:"
        '
        'PlafonLabel
        '
        Me.PlafonLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PlafonLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PlafonLabel.Location = New System.Drawing.Point(4, 380)
        Me.PlafonLabel.Name = "PlafonLabel"
        Me.PlafonLabel.Size = New System.Drawing.Size(219, 21)
        Me.PlafonLabel.Text = "Πλαφόν:"
        '
        'CustBindingSource
        '
        Me.CustBindingSource.DataMember = "Cust"
        Me.CustBindingSource.DataSource = GetType(iPocket.iPocketDataSet)
        '
        'CodeTextBox
        '
        Me.CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Code", True))
        Me.CodeTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.CodeTextBox.Location = New System.Drawing.Point(4, 23)
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.CodeTextBox.Size = New System.Drawing.Size(219, 21)
        Me.CodeTextBox.TabIndex = 1
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Name", True))
        Me.NameTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.NameTextBox.Location = New System.Drawing.Point(4, 65)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(219, 21)
        Me.NameTextBox.TabIndex = 3
        '
        'AddrTextBox
        '
        Me.AddrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Addr", True))
        Me.AddrTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.AddrTextBox.Location = New System.Drawing.Point(4, 107)
        Me.AddrTextBox.Name = "AddrTextBox"
        Me.AddrTextBox.Size = New System.Drawing.Size(219, 21)
        Me.AddrTextBox.TabIndex = 5
        '
        'TownTextBox
        '
        Me.TownTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Town", True))
        Me.TownTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.TownTextBox.Location = New System.Drawing.Point(4, 149)
        Me.TownTextBox.Name = "TownTextBox"
        Me.TownTextBox.Size = New System.Drawing.Size(219, 21)
        Me.TownTextBox.TabIndex = 7
        '
        'TelTextBox
        '
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Tel", True))
        Me.TelTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelTextBox.Location = New System.Drawing.Point(4, 191)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(219, 21)
        Me.TelTextBox.TabIndex = 9
        '
        'TaxOfficeTextBox
        '
        Me.TaxOfficeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "TaxOffice", True))
        Me.TaxOfficeTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxOfficeTextBox.Location = New System.Drawing.Point(4, 275)
        Me.TaxOfficeTextBox.Name = "TaxOfficeTextBox"
        Me.TaxOfficeTextBox.Size = New System.Drawing.Size(219, 21)
        Me.TaxOfficeTextBox.TabIndex = 13
        '
        'YpoloipoTextBox
        '
        Me.YpoloipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Ypoloipo", True))
        Me.YpoloipoTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.YpoloipoTextBox.Enabled = False
        Me.YpoloipoTextBox.Location = New System.Drawing.Point(4, 317)
        Me.YpoloipoTextBox.Name = "YpoloipoTextBox"
        Me.YpoloipoTextBox.Size = New System.Drawing.Size(219, 21)
        Me.YpoloipoTextBox.TabIndex = 15
        '
        'ElegxosPlafonTextBox
        '
        Me.ElegxosPlafonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "ElegxosPlafon", True))
        Me.ElegxosPlafonTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElegxosPlafonTextBox.Enabled = False
        Me.ElegxosPlafonTextBox.Location = New System.Drawing.Point(4, 359)
        Me.ElegxosPlafonTextBox.Name = "ElegxosPlafonTextBox"
        Me.ElegxosPlafonTextBox.Size = New System.Drawing.Size(219, 21)
        Me.ElegxosPlafonTextBox.TabIndex = 17
        '
        'PlafonTextBox
        '
        Me.PlafonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Plafon", True))
        Me.PlafonTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.PlafonTextBox.Enabled = False
        Me.PlafonTextBox.Location = New System.Drawing.Point(4, 401)
        Me.PlafonTextBox.Name = "PlafonTextBox"
        Me.PlafonTextBox.Size = New System.Drawing.Size(219, 21)
        Me.PlafonTextBox.TabIndex = 19
        '
        'topBorderPanel
        '
        Me.topBorderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topBorderPanel.Location = New System.Drawing.Point(4, 0)
        Me.topBorderPanel.Name = "topBorderPanel"
        Me.topBorderPanel.Size = New System.Drawing.Size(219, 2)
        '
        'leftBorderPanel
        '
        Me.leftBorderPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftBorderPanel.Location = New System.Drawing.Point(0, 0)
        Me.leftBorderPanel.Name = "leftBorderPanel"
        Me.leftBorderPanel.Size = New System.Drawing.Size(4, 422)
        '
        'rightBorderPanel
        '
        Me.rightBorderPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightBorderPanel.Location = New System.Drawing.Point(223, 0)
        Me.rightBorderPanel.Name = "rightBorderPanel"
        Me.rightBorderPanel.Size = New System.Drawing.Size(4, 422)
        '
        'TaxOfficeLabel
        '
        Me.TaxOfficeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxOfficeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TaxOfficeLabel.Location = New System.Drawing.Point(4, 254)
        Me.TaxOfficeLabel.Name = "TaxOfficeLabel"
        Me.TaxOfficeLabel.Size = New System.Drawing.Size(219, 21)
        Me.TaxOfficeLabel.Text = "Δ.Ο.Υ.:"
        '
        'TaxNoTextBox
        '
        Me.TaxNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "TaxNo", True))
        Me.TaxNoTextBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxNoTextBox.Location = New System.Drawing.Point(4, 233)
        Me.TaxNoTextBox.Name = "TaxNoTextBox"
        Me.TaxNoTextBox.Size = New System.Drawing.Size(219, 21)
        Me.TaxNoTextBox.TabIndex = 11
        '
        'TaxNoLabel
        '
        Me.TaxNoLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TaxNoLabel.Location = New System.Drawing.Point(4, 212)
        Me.TaxNoLabel.Name = "TaxNoLabel"
        Me.TaxNoLabel.Size = New System.Drawing.Size(219, 21)
        Me.TaxNoLabel.Text = "Α.Φ.Μ.:"
        '
        'CustEditViewDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.PlafonTextBox)
        Me.Controls.Add(Me.PlafonLabel)
        Me.Controls.Add(Me.ElegxosPlafonTextBox)
        Me.Controls.Add(Me.ElegxosPlafonLabel)
        Me.Controls.Add(Me.YpoloipoTextBox)
        Me.Controls.Add(Me.YpoloipoLabel)
        Me.Controls.Add(Me.TaxOfficeTextBox)
        Me.Controls.Add(Me.TaxOfficeLabel)
        Me.Controls.Add(Me.TaxNoTextBox)
        Me.Controls.Add(Me.TaxNoLabel)
        Me.Controls.Add(Me.TelTextBox)
        Me.Controls.Add(Me.TelLabel)
        Me.Controls.Add(Me.TownTextBox)
        Me.Controls.Add(Me.TownLabel)
        Me.Controls.Add(Me.AddrTextBox)
        Me.Controls.Add(Me.AddrLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.CodeTextBox)
        Me.Controls.Add(Me.CodeLabel)
        Me.Controls.Add(Me.topBorderPanel)
        Me.Controls.Add(Me.leftBorderPanel)
        Me.Controls.Add(Me.rightBorderPanel)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "CustEditViewDialog"
        Me.Text = "Πελάτης (τροποποίηση)"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TownTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxOfficeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YpoloipoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ElegxosPlafonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlafonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents topBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents leftBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents rightBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents AddrLabel As System.Windows.Forms.Label
    Friend WithEvents TownLabel As System.Windows.Forms.Label
    Friend WithEvents TelLabel As System.Windows.Forms.Label
    Friend WithEvents YpoloipoLabel As System.Windows.Forms.Label
    Friend WithEvents ElegxosPlafonLabel As System.Windows.Forms.Label
    Friend WithEvents PlafonLabel As System.Windows.Forms.Label
    Friend WithEvents TaxOfficeLabel As System.Windows.Forms.Label
    Friend WithEvents TaxNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxNoLabel As System.Windows.Forms.Label
End Class
