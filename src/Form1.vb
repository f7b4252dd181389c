' Main menu form of the handheld app. On load it fills the params table, builds a status line from
' the first params row, and opens FrmProd once and hides it again. The picture boxes and menu
' items each open another form; the customer picture first checks that FrmParams holds a printer
' type, COM port and product search digit. The reprint menu reads \iPocket\invoice.txt, converts
' it for the printer type chosen in FrmParams, and then either sends it through an AsciiCE serial
' port or writes it to \iPocket\Com.txt.
Imports FieldSoftware.PrinterCE_NetCF

Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Shared Sub Main()
        ' Runs the default instance of Form1 through the project's iPocket namespace, not a newly
        ' constructed form.
        Application.Run(iPocket.Form1)
    End Sub
    ''' <summary>
    ''' Returns the salesman of the first params row as text. If the read throws, for example
    ''' because the table has no rows so Item(0) fails, it returns a single space instead.
    ''' </summary>
    Public Function ΠωλητήςGet() As String
        Try
            ΠωλητήςGet = ParamsTableAdapter.GetData.Item(0).SalesMan.ToString()
        Catch ex As Exception
            ΠωλητήςGet = " "
        End Try
    End Function
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If iPocketDataSetUtil.DesignerUtil.IsRunTime() Then

            ' The Show/Hide pair below raises FrmProd's Load once at start-up, so the form is
            ' built before the user opens it.
            Me.ParamsTableAdapter.Fill(Me.IPocketDataSet.params)
            FrmProd.Show()
            FrmProd.Hide()

        End If
        Dim PDA, Αποθήκη, Πελάτης, SalesMan, Κείμενο As String

        ' These reads use GetData, not the table filled above. They sit outside the IsRunTime
        ' check, so a params table with no rows throws here. SalesMan alone goes through
        ' ΠωλητήςGet and falls back to a space.
        PDA = ParamsTableAdapter.GetData.Item(0).idPocketPC.ToString()
        Αποθήκη = ParamsTableAdapter.GetData.Item(0).TrackNumber.ToString()
        Πελάτης = ParamsTableAdapter.GetData.Item(0).LocationTravel.ToString()
        SalesMan = ΠωλητήςGet()

        Κείμενο = "PDA:" & PDA
        Κείμενο = Κείμενο & " Πωλητής:" & SalesMan
        Κείμενο = Κείμενο & " Αυτ/το:" & Αποθήκη
        Κείμενο = Κείμενο & " Περιοχή:" & Πελάτης
        ' For idPocketPC 3, SalesMan A, TrackNumber 7 and LocationTravel X, the label reads "PDA:3
        ' Πωλητής:A Αυτ/το:7 Περιοχή:X".
        Label5.Text = Κείμενο
        Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If iPocketDataSetUtil.DesignerUtil.IsRunTime() Then

        End If
        FrmCust.Show()
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        FrmParams.TabPage1.Focus()
        FrmParams.TabPage2.Focus()
        FrmParams.TabPage3.Focus()

        ' The three settings are checked in order, and the first empty one stops the click with
        ' its own message, so FrmCust opens only when all three are set.
        If FrmParams.ΠροεπιλεγμένοςΕκτυπωτής = "" Then
            MsgBox("Πρέπει να επιλέξετε τύπο εκτυπωτή. (Στις παραμέτρους)")
            Exit Sub
        End If
        If FrmParams.ΠροεπιλεγμένηComm = "" Then
            MsgBox("Πρέπει να επιλέξετε την θύρα Com του εκτυπωτή. (Στις παραμέτρους)")
            Exit Sub
        End If
        If FrmParams.ΨηφίοΑναζήτησηςΕιδών = "" Then
            MsgBox("Πρέπει να επιλέξετε το ψηφίο αναζήτησης των ειδών. (Στις παραμέτρους)")
            Exit Sub
        End If
        ' Clearing and repainting the picture leaves it blank while the next form loads, which
        ' shows the tap was taken. The saved image is put back afterwards.
        Dim ImageΠελατών As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        PictureBox1.Refresh()

        ΑνοιγμαΠελατών()
        PictureBox1.Image = ImageΠελατών
        ' Runs after ΑνοιγμαΠελατών has shown FrmCust, so the picture on that form is switched on
        ' once it exists.
        FrmCust.PictureBox1.Visible = True
    End Sub

    Private Sub ΑνοιγμαΠελατών()


        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If iPocketDataSetUtil.DesignerUtil.IsRunTime() Then

        End If
        FrmCust.Show()
        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' Uses the same blank-while-loading pattern as the customer picture, here around
        ' FrmTameio.
        Dim ImageΤαμείο As Image = PictureBox4.Image
        PictureBox4.Image = Nothing
        PictureBox4.Refresh()
        FrmTameio.Show()
        PictureBox4.Image = ImageΤαμείο
        Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' Uses the same pattern, opening FrmProdView.
        Dim ImageΠροϊόντων As Image = PictureBox3.Image
        PictureBox3.Image = Nothing
        PictureBox3.Refresh()
        FrmProdView.Show()
        PictureBox3.Image = ImageΠροϊόντων
        Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' Uses the same pattern, opening FrmCustView. There is no parameter check here, unlike the
        ' other customer picture.
        Dim ImageΠελατών As Image = PictureBox2.Image
        PictureBox2.Image = Nothing
        PictureBox2.Refresh()

        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If iPocketDataSetUtil.DesignerUtil.IsRunTime() Then

        End If
        FrmCustView.Show()
        Windows.Forms.Cursor.Current = Cursors.Default


        PictureBox2.Image = ImageΠελατών
        Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    Private Sub Label5_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.ParentChanged

    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        FrmParams.Show()
        Windows.Forms.Cursor.Current = Cursors.Default

    End Sub
    Public Sub ΕκτύπωσηΠαραστατικού()
        ' Any failure in reading, converting or printing ends the reprint with a message to the
        ' user, and the port is closed.
        Dim Printer As AsciiCE = Nothing
        Try
            Dim ΤύποςΕκτυπωτή As String = FrmParams.ΠροεπιλεγμένοςΕκτυπωτής
            Dim Κείμενο As String = ""
            ' The type "Καμμία" ends the method before any AsciiCE object exists, so nothing is
            ' printed or written.
            If ΤύποςΕκτυπωτή = "Καμμία" Then Exit Sub
            Printer = New AsciiCE("PRINTERCE_LICENSE_KEY")
            ' Each port name maps to a fixed SelectPort value written as number minus one. For
            ' example, "COM3" passes 4, not 2. A name outside COM1–COM9 selects no port. A failure
            ' on COM9 is ignored, and the method carries on to the text calls.
            Select Case FrmParams.ΠροεπιλεγμένηComm
                Case "COM1"
                    Printer.SelectPort(1 - 1)
                Case "COM2"
                    Printer.SelectPort(2 - 1)
                Case "COM3"
                    Printer.SelectPort(5 - 1)
                Case "COM4"
                    Printer.SelectPort(6 - 1)
                Case "COM5"
                    Printer.SelectPort(7 - 1)
                Case "COM6"
                    Printer.SelectPort(8 - 1)
                Case "COM7"
                    Printer.SelectPort(14 - 1)
                Case "COM8"
                    Printer.SelectPort(15 - 1)
                Case "COM9"
                    Try
                        Printer.SelectPort(18 - 1)
                    Catch ex As Exception
                    End Try
            End Select

            ' This escape pair is sent to every printer type, before the Intermec-only sequence
            ' that follows.
            Printer.Text(Chr(27) & Chr(15))
            Select Case ΤύποςΕκτυπωτή
                Case "Intermec 6820"
                    Printer.Text(Chr(27) & "R" & Chr(14))
                Case "Ascii printer Greek"
            End Select
            ' The reader is told to detect the file's encoding from a byte-order mark. The whole
            ' file is then passed to DOSChar for the chosen type. "ASCII αρχείο 1253" leaves the
            ' text as read.
            Using X As System.IO.StreamReader = New System.IO.StreamReader("\iPocket\invoice.txt", True)
                With X
                    Κείμενο = .ReadToEnd
                    Select Case ΤύποςΕκτυπωτή
                        Case "Intermec 6820"
                            Κείμενο = DOSChar.ToPrint_Intermec6820_from_windows1253(Κείμενο)
                        Case "ASCII printer Greek", "ASCII αρχείο 437"
                            Κείμενο = DOSChar.ToPC8Char(Κείμενο)
                        Case "ASCII αρχείο 1253"
                    End Select
                    .Close()
                End With
            End Using
            Select Case ΤύποςΕκτυπωτή
                Case "Intermec 6820", "ASCII printer Greek"
                    ' An empty invoice only shows a message. The closing escape, line feed and
                    ' port close still run.
                    If Κείμενο.Length > 0 Then
                        Printer.PrDialogBoxText("Αποστολή δεδομένων για εκτύπωση...", "Εκτύπωση", "Ακύρωση")
                        Printer.Text(Κείμενο)
                        Printer.CrLf()
                    Else
                        MsgBox("Πρόβλημα στην εκτύπωση του Invoice.txt")
                    End If
                    Printer.Text(Chr(27) & Chr(18))
                    Printer.CrLf()
                    If ΤύποςΕκτυπωτή = "Intermec 6820" Then
                        ' On the Intermec the question is shown before the port is closed, so
                        ' closing waits until the user answers.
                        MsgBox("Η εκτύπωση τελείωσε?")
                    End If

                    Printer.ClosePort()
                    Printer.ShutDown()
                Case "ASCII αρχείο 1253", "ASCII αρχείο 437"
                    Dim Z As System.IO.StreamWriter
                    ' Opened with append False, so each reprint replaces the previous Com.txt
                    ' rather than adding to it.
                    Z = New System.IO.StreamWriter("\iPocket\Com.txt", False)
                    Z.WriteLine(Κείμενο)
                    Z.Flush()
                    Z.Close()
                    ' The port took the opening code above, so it is closed here too.
                    Printer.ClosePort()
                    Printer.ShutDown()
            End Select
        Catch ex As Exception
            MsgBox("Πρόβλημα στην εκτύπωση του Invoice.txt")
            If Printer IsNot Nothing Then Printer.ShutDown()
        End Try

    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ΕκτύπωσηΠαραστατικού()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Activate brings the list to the front even when it was already open behind this form.
        FrmΛίσταΠαραστατικών.Show()
        FrmΛίσταΠαραστατικών.Activate()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        ftpTest.Show()
    End Sub

End Class
