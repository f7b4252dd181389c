<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustSummaryViewDialog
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
        Me.CustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.AddrLabel = New System.Windows.Forms.Label()
        Me.TownLabel = New System.Windows.Forms.Label()
        Me.TelLabel = New System.Windows.Forms.Label()
        Me.TaxNoLabel = New System.Windows.Forms.Label()
        Me.TaxOfficeLabel = New System.Windows.Forms.Label()
        Me.YpoloipoLabel = New System.Windows.Forms.Label()
        Me.ElegxosPlafonLabel = New System.Windows.Forms.Label()
        Me.PlafonLabel = New System.Windows.Forms.Label()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.EditMenuItemMenuItem = New System.Windows.Forms.MenuItem()
        Me.CodeLabel1 = New System.Windows.Forms.Label()
        Me.NameLabel1 = New System.Windows.Forms.Label()
        Me.AddrLabel1 = New System.Windows.Forms.Label()
        Me.TownLabel1 = New System.Windows.Forms.Label()
        Me.TelLabel1 = New System.Windows.Forms.Label()
        Me.TaxNoLabel1 = New System.Windows.Forms.Label()
        Me.TaxOfficeLabel1 = New System.Windows.Forms.Label()
        Me.YpoloipoLabel1 = New System.Windows.Forms.Label()
        Me.ElegxosPlafonLabel1 = New System.Windows.Forms.Label()
        Me.PlafonLabel1 = New System.Windows.Forms.Label()
        Me.topBorderPanel = New System.Windows.Forms.Panel()
        Me.leftBorderPanel = New System.Windows.Forms.Panel()
        Me.rightBorderPanel = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'CustBindingSource
        '
        Me.CustBindingSource.DataMember = "Cust"
        Me.CustBindingSource.DataSource = GetType(iPocket.iPocketDataSet)
        '
        'CodeLabel
        '
        Me.CodeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Code", True))
        Me.CodeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabel.Location = New System.Drawing.Point(4, 2)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(219, 21)
        Me.CodeLabel.Text = "Κωδικός:"
        '
        'NameLabel
        '
        Me.NameLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Name", True))
        Me.NameLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.NameLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NameLabel.Location = New System.Drawing.Point(4, 43)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(219, 21)
        Me.NameLabel.Text = "Επωνυμία:"
        '
        'AddrLabel
        '
        Me.AddrLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Addr", True))
        Me.AddrLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.AddrLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.AddrLabel.Location = New System.Drawing.Point(4, 84)
        Me.AddrLabel.Name = "AddrLabel"
        Me.AddrLabel.Size = New System.Drawing.Size(219, 21)
        Me.AddrLabel.Text = "Διεύθυνση:"
        '
        'TownLabel
        '
        Me.TownLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Town", True))
        Me.TownLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TownLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TownLabel.Location = New System.Drawing.Point(4, 125)
        Me.TownLabel.Name = "TownLabel"
        Me.TownLabel.Size = New System.Drawing.Size(219, 21)
        Me.TownLabel.Text = "Πόλη:"
        '
        'TelLabel
        '
        Me.TelLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Tel", True))
        Me.TelLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TelLabel.Location = New System.Drawing.Point(4, 166)
        Me.TelLabel.Name = "TelLabel"
        Me.TelLabel.Size = New System.Drawing.Size(219, 21)
        Me.TelLabel.Text = "Τηλέφωνο:"
        '
        'TaxNoLabel
        '
        Me.TaxNoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "TaxNo", True))
        Me.TaxNoLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxNoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TaxNoLabel.Location = New System.Drawing.Point(4, 207)
        Me.TaxNoLabel.Name = "TaxNoLabel"
        Me.TaxNoLabel.Size = New System.Drawing.Size(219, 21)
        Me.TaxNoLabel.Text = "Α.Φ.Μ.:"
        '
        'TaxOfficeLabel
        '
        Me.TaxOfficeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "TaxOffice", True))
        Me.TaxOfficeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxOfficeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TaxOfficeLabel.Location = New System.Drawing.Point(4, 248)
        Me.TaxOfficeLabel.Name = "TaxOfficeLabel"
        Me.TaxOfficeLabel.Size = New System.Drawing.Size(219, 21)
        Me.TaxOfficeLabel.Text = "Δ.Ο.Υ.:"
        '
        'YpoloipoLabel
        '
        Me.YpoloipoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Ypoloipo", True))
        Me.YpoloipoLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.YpoloipoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.YpoloipoLabel.Location = New System.Drawing.Point(4, 289)
        Me.YpoloipoLabel.Name = "YpoloipoLabel"
        Me.YpoloipoLabel.Size = New System.Drawing.Size(219, 21)
        Me.YpoloipoLabel.Text = "Υπόλοιπο:"
        '
        'ElegxosPlafonLabel
        '
        Me.ElegxosPlafonLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "ElegxosPlafon", True))
        Me.ElegxosPlafonLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElegxosPlafonLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ElegxosPlafonLabel.Location = New System.Drawing.Point(4, 330)
        Me.ElegxosPlafonLabel.Name = "ElegxosPlafonLabel"
        Me.ElegxosPlafonLabel.Size = New System.Drawing.Size(219, 21)
        Me.ElegxosPlafonLabel.Text = "Ελεγχος πλαφόν:"
        '
        'PlafonLabel
        '
        Me.PlafonLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Plafon", True))
        Me.PlafonLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PlafonLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PlafonLabel.Location = New System.Drawing.Point(4, 371)
        Me.PlafonLabel.Name = "PlafonLabel"
        Me.PlafonLabel.Size = New System.Drawing.Size(219, 21)
        Me.PlafonLabel.Text = "Πλαφόν:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.EditMenuItemMenuItem)
        '
        'EditMenuItemMenuItem
        '
        Me.EditMenuItemMenuItem.Enabled = False
        Me.EditMenuItemMenuItem.Text = "Τροποποίηση"
        '
        'CodeLabel1
        '
        Me.CodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Code", True))
        Me.CodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Code", True))
        Me.CodeLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CodeLabel1.Location = New System.Drawing.Point(4, 23)
        Me.CodeLabel1.Name = "CodeLabel1"
        Me.CodeLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'NameLabel1
        '
        Me.NameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Name", True))
        Me.NameLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Name", True))
        Me.NameLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.NameLabel1.Location = New System.Drawing.Point(4, 64)
        Me.NameLabel1.Name = "NameLabel1"
        Me.NameLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'AddrLabel1
        '
        Me.AddrLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Addr", True))
        Me.AddrLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Addr", True))
        Me.AddrLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.AddrLabel1.Location = New System.Drawing.Point(4, 105)
        Me.AddrLabel1.Name = "AddrLabel1"
        Me.AddrLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'TownLabel1
        '
        Me.TownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Town", True))
        Me.TownLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Town", True))
        Me.TownLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TownLabel1.Location = New System.Drawing.Point(4, 146)
        Me.TownLabel1.Name = "TownLabel1"
        Me.TownLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'TelLabel1
        '
        Me.TelLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Tel", True))
        Me.TelLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Tel", True))
        Me.TelLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TelLabel1.Location = New System.Drawing.Point(4, 187)
        Me.TelLabel1.Name = "TelLabel1"
        Me.TelLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'TaxNoLabel1
        '
        Me.TaxNoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "TaxNo", True))
        Me.TaxNoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "TaxNo", True))
        Me.TaxNoLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxNoLabel1.Location = New System.Drawing.Point(4, 228)
        Me.TaxNoLabel1.Name = "TaxNoLabel1"
        Me.TaxNoLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'TaxOfficeLabel1
        '
        Me.TaxOfficeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "TaxOffice", True))
        Me.TaxOfficeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "TaxOffice", True))
        Me.TaxOfficeLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxOfficeLabel1.Location = New System.Drawing.Point(4, 269)
        Me.TaxOfficeLabel1.Name = "TaxOfficeLabel1"
        Me.TaxOfficeLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'YpoloipoLabel1
        '
        Me.YpoloipoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Ypoloipo", True))
        Me.YpoloipoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Ypoloipo", True))
        Me.YpoloipoLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.YpoloipoLabel1.Location = New System.Drawing.Point(4, 310)
        Me.YpoloipoLabel1.Name = "YpoloipoLabel1"
        Me.YpoloipoLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'ElegxosPlafonLabel1
        '
        Me.ElegxosPlafonLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "ElegxosPlafon", True))
        Me.ElegxosPlafonLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "ElegxosPlafon", True))
        Me.ElegxosPlafonLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ElegxosPlafonLabel1.Location = New System.Drawing.Point(4, 351)
        Me.ElegxosPlafonLabel1.Name = "ElegxosPlafonLabel1"
        Me.ElegxosPlafonLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'PlafonLabel1
        '
        Me.PlafonLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustBindingSource, "Plafon", True))
        Me.PlafonLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.CustBindingSource, "Plafon", True))
        Me.PlafonLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PlafonLabel1.Location = New System.Drawing.Point(4, 392)
        Me.PlafonLabel1.Name = "PlafonLabel1"
        Me.PlafonLabel1.Size = New System.Drawing.Size(219, 20)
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
        Me.leftBorderPanel.Size = New System.Drawing.Size(4, 412)
        '
        'rightBorderPanel
        '
        Me.rightBorderPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightBorderPanel.Location = New System.Drawing.Point(223, 0)
        Me.rightBorderPanel.Name = "rightBorderPanel"
        Me.rightBorderPanel.Size = New System.Drawing.Size(4, 412)
        '
        'CustSummaryViewDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.PlafonLabel1)
        Me.Controls.Add(Me.PlafonLabel)
        Me.Controls.Add(Me.ElegxosPlafonLabel1)
        Me.Controls.Add(Me.ElegxosPlafonLabel)
        Me.Controls.Add(Me.YpoloipoLabel1)
        Me.Controls.Add(Me.YpoloipoLabel)
        Me.Controls.Add(Me.TaxOfficeLabel1)
        Me.Controls.Add(Me.TaxOfficeLabel)
        Me.Controls.Add(Me.TaxNoLabel1)
        Me.Controls.Add(Me.TaxNoLabel)
        Me.Controls.Add(Me.TelLabel1)
        Me.Controls.Add(Me.TelLabel)
        Me.Controls.Add(Me.TownLabel1)
        Me.Controls.Add(Me.TownLabel)
        Me.Controls.Add(Me.AddrLabel1)
        Me.Controls.Add(Me.AddrLabel)
        Me.Controls.Add(Me.NameLabel1)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.CodeLabel1)
        Me.Controls.Add(Me.CodeLabel)
        Me.Controls.Add(Me.topBorderPanel)
        Me.Controls.Add(Me.leftBorderPanel)
        Me.Controls.Add(Me.rightBorderPanel)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "CustSummaryViewDialog"
        Me.Text = "Πελάτης (προβολή)"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EditMenuItemMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents CustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents NameLabel1 As System.Windows.Forms.Label
    Friend WithEvents AddrLabel1 As System.Windows.Forms.Label
    Friend WithEvents TownLabel1 As System.Windows.Forms.Label
    Friend WithEvents TelLabel1 As System.Windows.Forms.Label
    Friend WithEvents TaxNoLabel1 As System.Windows.Forms.Label
    Friend WithEvents TaxOfficeLabel1 As System.Windows.Forms.Label
    Friend WithEvents YpoloipoLabel1 As System.Windows.Forms.Label
    Friend WithEvents ElegxosPlafonLabel1 As System.Windows.Forms.Label
    Friend WithEvents PlafonLabel1 As System.Windows.Forms.Label
    Friend WithEvents topBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents leftBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents rightBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents AddrLabel As System.Windows.Forms.Label
    Friend WithEvents TownLabel As System.Windows.Forms.Label
    Friend WithEvents TelLabel As System.Windows.Forms.Label
    Friend WithEvents TaxNoLabel As System.Windows.Forms.Label
    Friend WithEvents TaxOfficeLabel As System.Windows.Forms.Label
    Friend WithEvents YpoloipoLabel As System.Windows.Forms.Label
    Friend WithEvents ElegxosPlafonLabel As System.Windows.Forms.Label
    Friend WithEvents PlafonLabel As System.Windows.Forms.Label

End Class
