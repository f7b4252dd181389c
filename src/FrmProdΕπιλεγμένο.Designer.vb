<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProdΕπιλεγμένο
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProdΕπιλεγμένο))
        Me.YpoloipoLabel = New System.Windows.Forms.Label
        Me.CategoryLabel = New System.Windows.Forms.Label
        Me.VatLabel = New System.Windows.Forms.Label
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.MMLabel = New System.Windows.Forms.Label
        Me.DescLabel = New System.Windows.Forms.Label
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxΚωδικόςΕίδους = New System.Windows.Forms.TextBox
        Me.ΠεριγραφήΕίδουςTextBox2 = New System.Windows.Forms.TextBox
        Me.ΜονΜέτρησηςTextBox3 = New System.Windows.Forms.TextBox
        Me.ΠοσότηταTextBox4 = New System.Windows.Forms.TextBox
        Me.ΤιμήTextBox5 = New System.Windows.Forms.TextBox
        Me.ΕκπτωσηTextBox6 = New System.Windows.Forms.TextBox
        Me.ΕκπτωσηΕυρωTextBox7 = New System.Windows.Forms.TextBox
        Me.ΑξίαTextBox8 = New System.Windows.Forms.TextBox
        Me.ΥπόλοιποTextBox9 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ΦΠΑTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'YpoloipoLabel
        '
        Me.YpoloipoLabel.Location = New System.Drawing.Point(0, 204)
        Me.YpoloipoLabel.Name = "YpoloipoLabel"
        Me.YpoloipoLabel.Size = New System.Drawing.Size(83, 21)
        Me.YpoloipoLabel.Text = "Αξία:"
        '
        'CategoryLabel
        '
        Me.CategoryLabel.Location = New System.Drawing.Point(0, 124)
        Me.CategoryLabel.Name = "CategoryLabel"
        Me.CategoryLabel.Size = New System.Drawing.Size(83, 21)
        Me.CategoryLabel.Text = "Ποσότητα:"
        '
        'VatLabel
        '
        Me.VatLabel.Location = New System.Drawing.Point(0, 164)
        Me.VatLabel.Name = "VatLabel"
        Me.VatLabel.Size = New System.Drawing.Size(83, 21)
        Me.VatLabel.Text = "Εκπτ.%:"
        '
        'PriceLabel
        '
        Me.PriceLabel.Location = New System.Drawing.Point(0, 144)
        Me.PriceLabel.Name = "PriceLabel"
        Me.PriceLabel.Size = New System.Drawing.Size(83, 21)
        Me.PriceLabel.Text = "Τιμή:"
        '
        'MMLabel
        '
        Me.MMLabel.Location = New System.Drawing.Point(0, 104)
        Me.MMLabel.Name = "MMLabel"
        Me.MMLabel.Size = New System.Drawing.Size(83, 21)
        Me.MMLabel.Text = "Μον.Μέτρ.:"
        '
        'DescLabel
        '
        Me.DescLabel.Location = New System.Drawing.Point(0, 43)
        Me.DescLabel.Name = "DescLabel"
        Me.DescLabel.Size = New System.Drawing.Size(83, 21)
        Me.DescLabel.Text = "Περιγραφή:"
        '
        'CodeLabel
        '
        Me.CodeLabel.Location = New System.Drawing.Point(0, 29)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Size = New System.Drawing.Size(83, 21)
        Me.CodeLabel.Text = "Κωδικός:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(173, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 21)
        Me.Label2.Text = "Υπόλοιπο:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 21)
        Me.Label1.Text = "Εκπτ.Ευρώ:"
        '
        'TextBoxΚωδικόςΕίδους
        '
        Me.TextBoxΚωδικόςΕίδους.BackColor = System.Drawing.SystemColors.Info
        Me.TextBoxΚωδικόςΕίδους.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxΚωδικόςΕίδους.Location = New System.Drawing.Point(68, 29)
        Me.TextBoxΚωδικόςΕίδους.Name = "TextBoxΚωδικόςΕίδους"
        Me.TextBoxΚωδικόςΕίδους.ReadOnly = True
        Me.TextBoxΚωδικόςΕίδους.Size = New System.Drawing.Size(104, 21)
        Me.TextBoxΚωδικόςΕίδους.TabIndex = 26
        Me.TextBoxΚωδικόςΕίδους.Text = "TextBox1"
        '
        'ΠεριγραφήΕίδουςTextBox2
        '
        Me.ΠεριγραφήΕίδουςTextBox2.BackColor = System.Drawing.Color.NavajoWhite
        Me.ΠεριγραφήΕίδουςTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΠεριγραφήΕίδουςTextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ΠεριγραφήΕίδουςTextBox2.ForeColor = System.Drawing.Color.Navy
        Me.ΠεριγραφήΕίδουςTextBox2.Location = New System.Drawing.Point(0, 56)
        Me.ΠεριγραφήΕίδουςTextBox2.Multiline = True
        Me.ΠεριγραφήΕίδουςTextBox2.Name = "ΠεριγραφήΕίδουςTextBox2"
        Me.ΠεριγραφήΕίδουςTextBox2.ReadOnly = True
        Me.ΠεριγραφήΕίδουςTextBox2.Size = New System.Drawing.Size(172, 45)
        Me.ΠεριγραφήΕίδουςTextBox2.TabIndex = 27
        Me.ΠεριγραφήΕίδουςTextBox2.TabStop = False
        Me.ΠεριγραφήΕίδουςTextBox2.Text = "TextBox2"
        Me.ΠεριγραφήΕίδουςTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ΜονΜέτρησηςTextBox3
        '
        Me.ΜονΜέτρησηςTextBox3.BackColor = System.Drawing.SystemColors.Info
        Me.ΜονΜέτρησηςTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΜονΜέτρησηςTextBox3.Location = New System.Drawing.Point(104, 104)
        Me.ΜονΜέτρησηςTextBox3.Name = "ΜονΜέτρησηςTextBox3"
        Me.ΜονΜέτρησηςTextBox3.ReadOnly = True
        Me.ΜονΜέτρησηςTextBox3.Size = New System.Drawing.Size(68, 21)
        Me.ΜονΜέτρησηςTextBox3.TabIndex = 28
        Me.ΜονΜέτρησηςTextBox3.Text = "TextBox3"
        '
        'ΠοσότηταTextBox4
        '
        Me.ΠοσότηταTextBox4.BackColor = System.Drawing.SystemColors.Info
        Me.ΠοσότηταTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΠοσότηταTextBox4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ΠοσότηταTextBox4.Location = New System.Drawing.Point(104, 124)
        Me.ΠοσότηταTextBox4.Name = "ΠοσότηταTextBox4"
        Me.ΠοσότηταTextBox4.Size = New System.Drawing.Size(68, 21)
        Me.ΠοσότηταTextBox4.TabIndex = 0
        Me.ΠοσότηταTextBox4.Text = "1"
        '
        'ΤιμήTextBox5
        '
        Me.ΤιμήTextBox5.BackColor = System.Drawing.SystemColors.Info
        Me.ΤιμήTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΤιμήTextBox5.Location = New System.Drawing.Point(104, 144)
        Me.ΤιμήTextBox5.Name = "ΤιμήTextBox5"
        Me.ΤιμήTextBox5.Size = New System.Drawing.Size(68, 21)
        Me.ΤιμήTextBox5.TabIndex = 1
        Me.ΤιμήTextBox5.Text = "1"
        '
        'ΕκπτωσηTextBox6
        '
        Me.ΕκπτωσηTextBox6.BackColor = System.Drawing.SystemColors.Info
        Me.ΕκπτωσηTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΕκπτωσηTextBox6.Location = New System.Drawing.Point(104, 164)
        Me.ΕκπτωσηTextBox6.Name = "ΕκπτωσηTextBox6"
        Me.ΕκπτωσηTextBox6.Size = New System.Drawing.Size(68, 21)
        Me.ΕκπτωσηTextBox6.TabIndex = 2
        Me.ΕκπτωσηTextBox6.Text = "0"
        '
        'ΕκπτωσηΕυρωTextBox7
        '
        Me.ΕκπτωσηΕυρωTextBox7.BackColor = System.Drawing.SystemColors.Info
        Me.ΕκπτωσηΕυρωTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΕκπτωσηΕυρωTextBox7.Location = New System.Drawing.Point(104, 184)
        Me.ΕκπτωσηΕυρωTextBox7.Name = "ΕκπτωσηΕυρωTextBox7"
        Me.ΕκπτωσηΕυρωTextBox7.ReadOnly = True
        Me.ΕκπτωσηΕυρωTextBox7.Size = New System.Drawing.Size(68, 21)
        Me.ΕκπτωσηΕυρωTextBox7.TabIndex = 3
        Me.ΕκπτωσηΕυρωTextBox7.Text = "0"
        '
        'ΑξίαTextBox8
        '
        Me.ΑξίαTextBox8.BackColor = System.Drawing.SystemColors.Info
        Me.ΑξίαTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΑξίαTextBox8.Location = New System.Drawing.Point(104, 204)
        Me.ΑξίαTextBox8.Name = "ΑξίαTextBox8"
        Me.ΑξίαTextBox8.ReadOnly = True
        Me.ΑξίαTextBox8.Size = New System.Drawing.Size(68, 21)
        Me.ΑξίαTextBox8.TabIndex = 33
        Me.ΑξίαTextBox8.TabStop = False
        Me.ΑξίαTextBox8.Text = "1"
        '
        'ΥπόλοιποTextBox9
        '
        Me.ΥπόλοιποTextBox9.BackColor = System.Drawing.SystemColors.Info
        Me.ΥπόλοιποTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΥπόλοιποTextBox9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ΥπόλοιποTextBox9.Location = New System.Drawing.Point(178, 80)
        Me.ΥπόλοιποTextBox9.Name = "ΥπόλοιποTextBox9"
        Me.ΥπόλοιποTextBox9.Size = New System.Drawing.Size(59, 21)
        Me.ΥπόλοιποTextBox9.TabIndex = 34
        Me.ΥπόλοιποTextBox9.TabStop = False
        Me.ΥπόλοιποTextBox9.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 225)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(71, 66)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(173, 225)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 66)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ΦΠΑTextBox
        '
        Me.ΦΠΑTextBox.BackColor = System.Drawing.SystemColors.Info
        Me.ΦΠΑTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ΦΠΑTextBox.Location = New System.Drawing.Point(205, 204)
        Me.ΦΠΑTextBox.Name = "ΦΠΑTextBox"
        Me.ΦΠΑTextBox.ReadOnly = True
        Me.ΦΠΑTextBox.Size = New System.Drawing.Size(32, 21)
        Me.ΦΠΑTextBox.TabIndex = 44
        Me.ΦΠΑTextBox.Text = "0"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Gold
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 20)
        Me.Label5.Text = "Νέα γραμμή είδους:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(178, 204)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 21)
        Me.Label3.Text = "Φ:"
        '
        'FrmProdΕπιλεγμένο
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ΦΠΑTextBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ΥπόλοιποTextBox9)
        Me.Controls.Add(Me.ΑξίαTextBox8)
        Me.Controls.Add(Me.ΕκπτωσηΕυρωTextBox7)
        Me.Controls.Add(Me.ΕκπτωσηTextBox6)
        Me.Controls.Add(Me.ΤιμήTextBox5)
        Me.Controls.Add(Me.ΠοσότηταTextBox4)
        Me.Controls.Add(Me.ΜονΜέτρησηςTextBox3)
        Me.Controls.Add(Me.ΠεριγραφήΕίδουςTextBox2)
        Me.Controls.Add(Me.TextBoxΚωδικόςΕίδους)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.YpoloipoLabel)
        Me.Controls.Add(Me.CategoryLabel)
        Me.Controls.Add(Me.VatLabel)
        Me.Controls.Add(Me.PriceLabel)
        Me.Controls.Add(Me.MMLabel)
        Me.Controls.Add(Me.DescLabel)
        Me.Controls.Add(Me.CodeLabel)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmProdΕπιλεγμένο"
        Me.Text = "FrmProdΕπιλεγμένο"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents YpoloipoLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents VatLabel As System.Windows.Forms.Label
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents MMLabel As System.Windows.Forms.Label
    Friend WithEvents DescLabel As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxΚωδικόςΕίδους As System.Windows.Forms.TextBox
    Friend WithEvents ΠεριγραφήΕίδουςTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ΜονΜέτρησηςTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ΠοσότηταTextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ΤιμήTextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ΕκπτωσηTextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ΕκπτωσηΕυρωTextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ΑξίαTextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ΥπόλοιποTextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ΦΠΑTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
