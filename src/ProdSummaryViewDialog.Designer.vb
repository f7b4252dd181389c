<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProdSummaryViewDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Me.ProdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.DescLabel = New System.Windows.Forms.Label
        Me.MMLabel = New System.Windows.Forms.Label
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.VatLabel = New System.Windows.Forms.Label
        Me.CategoryLabel = New System.Windows.Forms.Label
        Me.YpoloipoLabel = New System.Windows.Forms.Label
        Me.ArTajinomisisLabel = New System.Windows.Forms.Label
        Me.CustCodeLabel = New System.Windows.Forms.Label
        Me.IdLabel = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.EditMenuItemMenuItem = New System.Windows.Forms.MenuItem
        Me.CodeLabel1 = New System.Windows.Forms.Label
        Me.DescLabel1 = New System.Windows.Forms.Label
        Me.MMLabel1 = New System.Windows.Forms.Label
        Me.PriceLabel1 = New System.Windows.Forms.Label
        Me.VatLabel1 = New System.Windows.Forms.Label
        Me.CategoryLabel1 = New System.Windows.Forms.Label
        Me.YpoloipoLabel1 = New System.Windows.Forms.Label
        Me.ArTajinomisisLabel1 = New System.Windows.Forms.Label
        Me.CustCodeLabel1 = New System.Windows.Forms.Label
        Me.IdLabel1 = New System.Windows.Forms.Label
        Me.topBorderPanel = New System.Windows.Forms.Panel
        Me.leftBorderPanel = New System.Windows.Forms.Panel
        Me.rightBorderPanel = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'ProdBindingSource
        '
        Me.ProdBindingSource.DataMember = "Prod"
        Me.ProdBindingSource.DataSource = GetType(iPocket.iPocketDataSet)
        '
        'CodeLabel
        '
        Me.CodeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Code", True))
        Me.CodeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CodeLabel.Location = New System.Drawing.Point(4, 2)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(219, 21)
        Me.CodeLabel.Text = "Κωδικός:"
        '
        'DescLabel
        '
        Me.DescLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Desc", True))
        Me.DescLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DescLabel.Location = New System.Drawing.Point(4, 43)
        Me.DescLabel.Name = "DescLabel"
        Me.DescLabel.Size = New System.Drawing.Size(219, 21)
        Me.DescLabel.Text = "Περιγραφή:"
        '
        'MMLabel
        '
        Me.MMLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "MM", True))
        Me.MMLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MMLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.MMLabel.Location = New System.Drawing.Point(4, 84)
        Me.MMLabel.Name = "MMLabel"
        Me.MMLabel.Size = New System.Drawing.Size(219, 21)
        Me.MMLabel.Text = "Μονάδα μέτρησης:"
        '
        'PriceLabel
        '
        Me.PriceLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Price", True))
        Me.PriceLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PriceLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.PriceLabel.Location = New System.Drawing.Point(4, 125)
        Me.PriceLabel.Name = "PriceLabel"
        Me.PriceLabel.Size = New System.Drawing.Size(219, 21)
        Me.PriceLabel.Text = "Τιμή:"
        '
        'VatLabel
        '
        Me.VatLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Vat", True))
        Me.VatLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.VatLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.VatLabel.Location = New System.Drawing.Point(4, 166)
        Me.VatLabel.Name = "VatLabel"
        Me.VatLabel.Size = New System.Drawing.Size(219, 21)
        Me.VatLabel.Text = "Φ.Π.Α.:"
        '
        'CategoryLabel
        '
        Me.CategoryLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Category", True))
        Me.CategoryLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CategoryLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CategoryLabel.Location = New System.Drawing.Point(4, 207)
        Me.CategoryLabel.Name = "CategoryLabel"
        Me.CategoryLabel.Size = New System.Drawing.Size(219, 21)
        Me.CategoryLabel.Text = "Κατηγορία:"
        '
        'YpoloipoLabel
        '
        Me.YpoloipoLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Ypoloipo", True))
        Me.YpoloipoLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.YpoloipoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.YpoloipoLabel.Location = New System.Drawing.Point(4, 248)
        Me.YpoloipoLabel.Name = "YpoloipoLabel"
        Me.YpoloipoLabel.Size = New System.Drawing.Size(219, 21)
        Me.YpoloipoLabel.Text = "Υπόλοιπο:"
        '
        'ArTajinomisisLabel
        '
        Me.ArTajinomisisLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "ArTajinomisis", True))
        Me.ArTajinomisisLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.ArTajinomisisLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ArTajinomisisLabel.Location = New System.Drawing.Point(4, 289)
        Me.ArTajinomisisLabel.Name = "ArTajinomisisLabel"
        Me.ArTajinomisisLabel.Size = New System.Drawing.Size(219, 21)
        Me.ArTajinomisisLabel.Text = "Αριθμός ταξινόμισης:"
        '
        'CustCodeLabel
        '
        Me.CustCodeLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "CustCode", True))
        Me.CustCodeLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustCodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CustCodeLabel.Location = New System.Drawing.Point(4, 330)
        Me.CustCodeLabel.Name = "CustCodeLabel"
        Me.CustCodeLabel.Size = New System.Drawing.Size(219, 21)
        Me.CustCodeLabel.Text = "Κωδικός πελάτη:"
        '
        'IdLabel
        '
        Me.IdLabel.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "id", True))
        Me.IdLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.IdLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.IdLabel.Location = New System.Drawing.Point(4, 371)
        Me.IdLabel.Name = "IdLabel"
        Me.IdLabel.Size = New System.Drawing.Size(219, 21)
        Me.IdLabel.Text = "id:"
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.EditMenuItemMenuItem)
        '
        'EditMenuItemMenuItem
        '
        Me.EditMenuItemMenuItem.Text = "ΠΙΣΩ"
        '
        'CodeLabel1
        '
        Me.CodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "Code", True))
        Me.CodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Code", True))
        Me.CodeLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CodeLabel1.Location = New System.Drawing.Point(4, 23)
        Me.CodeLabel1.Name = "CodeLabel1"
        Me.CodeLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'DescLabel1
        '
        Me.DescLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "Desc", True))
        Me.DescLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Desc", True))
        Me.DescLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DescLabel1.Location = New System.Drawing.Point(4, 64)
        Me.DescLabel1.Name = "DescLabel1"
        Me.DescLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'MMLabel1
        '
        Me.MMLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "MM", True))
        Me.MMLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "MM", True))
        Me.MMLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MMLabel1.Location = New System.Drawing.Point(4, 105)
        Me.MMLabel1.Name = "MMLabel1"
        Me.MMLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'PriceLabel1
        '
        Me.PriceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "Price", True))
        Me.PriceLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Price", True))
        Me.PriceLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PriceLabel1.Location = New System.Drawing.Point(4, 146)
        Me.PriceLabel1.Name = "PriceLabel1"
        Me.PriceLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'VatLabel1
        '
        Me.VatLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "Vat", True))
        Me.VatLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Vat", True))
        Me.VatLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.VatLabel1.Location = New System.Drawing.Point(4, 187)
        Me.VatLabel1.Name = "VatLabel1"
        Me.VatLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'CategoryLabel1
        '
        Me.CategoryLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "Category", True))
        Me.CategoryLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Category", True))
        Me.CategoryLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CategoryLabel1.Location = New System.Drawing.Point(4, 228)
        Me.CategoryLabel1.Name = "CategoryLabel1"
        Me.CategoryLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'YpoloipoLabel1
        '
        Me.YpoloipoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "Ypoloipo", True))
        Me.YpoloipoLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "Ypoloipo", True))
        Me.YpoloipoLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.YpoloipoLabel1.Location = New System.Drawing.Point(4, 269)
        Me.YpoloipoLabel1.Name = "YpoloipoLabel1"
        Me.YpoloipoLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'ArTajinomisisLabel1
        '
        Me.ArTajinomisisLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "ArTajinomisis", True))
        Me.ArTajinomisisLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "ArTajinomisis", True))
        Me.ArTajinomisisLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ArTajinomisisLabel1.Location = New System.Drawing.Point(4, 310)
        Me.ArTajinomisisLabel1.Name = "ArTajinomisisLabel1"
        Me.ArTajinomisisLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'CustCodeLabel1
        '
        Me.CustCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "CustCode", True))
        Me.CustCodeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "CustCode", True))
        Me.CustCodeLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustCodeLabel1.Location = New System.Drawing.Point(4, 351)
        Me.CustCodeLabel1.Name = "CustCodeLabel1"
        Me.CustCodeLabel1.Size = New System.Drawing.Size(219, 20)
        '
        'IdLabel1
        '
        Me.IdLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProdBindingSource, "id", True))
        Me.IdLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", Me.ProdBindingSource, "id", True))
        Me.IdLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.IdLabel1.Location = New System.Drawing.Point(4, 392)
        Me.IdLabel1.Name = "IdLabel1"
        Me.IdLabel1.Size = New System.Drawing.Size(219, 20)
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
        'ProdSummaryViewDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.IdLabel1)
        Me.Controls.Add(Me.IdLabel)
        Me.Controls.Add(Me.CustCodeLabel1)
        Me.Controls.Add(Me.CustCodeLabel)
        Me.Controls.Add(Me.ArTajinomisisLabel1)
        Me.Controls.Add(Me.ArTajinomisisLabel)
        Me.Controls.Add(Me.YpoloipoLabel1)
        Me.Controls.Add(Me.YpoloipoLabel)
        Me.Controls.Add(Me.CategoryLabel1)
        Me.Controls.Add(Me.CategoryLabel)
        Me.Controls.Add(Me.VatLabel1)
        Me.Controls.Add(Me.VatLabel)
        Me.Controls.Add(Me.PriceLabel1)
        Me.Controls.Add(Me.PriceLabel)
        Me.Controls.Add(Me.MMLabel1)
        Me.Controls.Add(Me.MMLabel)
        Me.Controls.Add(Me.DescLabel1)
        Me.Controls.Add(Me.DescLabel)
        Me.Controls.Add(Me.CodeLabel1)
        Me.Controls.Add(Me.CodeLabel)
        Me.Controls.Add(Me.topBorderPanel)
        Me.Controls.Add(Me.leftBorderPanel)
        Me.Controls.Add(Me.rightBorderPanel)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "ProdSummaryViewDialog"
        Me.Text = "ProdSummaryViewDialog"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EditMenuItemMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ProdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents DescLabel1 As System.Windows.Forms.Label
    Friend WithEvents MMLabel1 As System.Windows.Forms.Label
    Friend WithEvents PriceLabel1 As System.Windows.Forms.Label
    Friend WithEvents VatLabel1 As System.Windows.Forms.Label
    Friend WithEvents CategoryLabel1 As System.Windows.Forms.Label
    Friend WithEvents YpoloipoLabel1 As System.Windows.Forms.Label
    Friend WithEvents ArTajinomisisLabel1 As System.Windows.Forms.Label
    Friend WithEvents CustCodeLabel1 As System.Windows.Forms.Label
    Friend WithEvents IdLabel1 As System.Windows.Forms.Label
    Friend WithEvents topBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents leftBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents rightBorderPanel As System.Windows.Forms.Panel
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents DescLabel As System.Windows.Forms.Label
    Friend WithEvents MMLabel As System.Windows.Forms.Label
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents VatLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents YpoloipoLabel As System.Windows.Forms.Label
    Friend WithEvents ArTajinomisisLabel As System.Windows.Forms.Label
    Friend WithEvents CustCodeLabel As System.Windows.Forms.Label
    Friend WithEvents IdLabel As System.Windows.Forms.Label
End Class
