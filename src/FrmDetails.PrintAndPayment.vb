Partial Public Class FrmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each reset step runs even if an earlier one throws. Clearing the filters makes the customer,
    ''' address and document lists show all rows again.
    ''' </summary>
    Private Sub ΕκλεισαΤοΠαραστατικό()
        ' Θέτει διάφορους πίνακες κτλ σε σημείο αφετηρίας
        On Error Resume Next
        Me.Hide()
        frmCustAddrs.Hide()
        FrmParast.Hide()
        FrmProd.Hide()
        FrmProdΕπιλεγμένο.Hide()

        Me.SumsΣυνΠοσότητα = 0

        PictureBox4.Visible = False ' Εκτύπωση switch
        PictureBox1.Visible = True ' Εκτύπωση switch
        FrmCust.CustBindingSource.Filter = Nothing
        frmCustAddrs.CustAddrsBindingSource.Filter = Nothing
        FrmParast.ParastBindingSource.Filter = Nothing

    End Sub
    ''' <summary>
    ''' Header, item lines and footer are written in that order. If any of them throws, the form is
    ''' not reset.
    ''' </summary>
    Public Sub ΔημιουργίαΤουInvoiceTXTκαιΕκτύπωσήΤου(ByVal Είναι_ή_οχι_Ακυρωτικό As Boolean, ByVal Επανεκτύπωση As Boolean)
        ' Να δημιουργήσει το InvoiceTXT του συγκεκριμένου παραστατικού

        Try
            ΔημιούργησεΕπιεκφαλίδαΣτοInvoiceTXT(Είναι_ή_οχι_Ακυρωτικό, Επανεκτύπωση)
            ΔημιούργησεΓραμμέςΕιδώνΣτοInvoiceTXT(Είναι_ή_οχι_Ακυρωτικό, Επανεκτύπωση)
            ΔημιούργησεΥποσέλιδοΣτοInvoiceTXT(Είναι_ή_οχι_Ακυρωτικό, Επανεκτύπωση)
            ΕκλεισαΤοΠαραστατικό()

        Catch ex As Exception
            MsgBox("Πρόβλημα στην δημιουργία του παραστατικού")
        End Try

        ' This block runs on its own, so the print question is asked even after a creation error.
        Try
            If MsgBox("Να εκτυπωθεί;", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Form1.ΕκτύπωσηΠαραστατικού()

            End If

        Catch ex As Exception
            MsgBox("Πρόβλημα στην εκτύπωση του παραστατικού")
        End Try
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ΠάτησαΤοΚουμπίΕκτύπωσης()

    End Sub
    Private Sub ΠάτησαΤοΚουμπίΕκτύπωσης()

        Cursor.Current = Cursors.WaitCursor
        Me.PictureBox2.Visible = True

        ' The counter is advanced before the invoice is stamped with ΠροηγούμενοςΑυξωνΑριθμός(),
        ' so that value is read after the increment.
        FrmParast.ΑυξησηΑρίθμισηςΚατάΕνα()

        FrmParast.ParastTableAdapter.UpdateQueryParNumber(FrmParast.ΠροηγούμενοςΑυξωνΑριθμός(), Me.ParCodeTextBox.Text)
        ΕνημέρωσηHeader(HeaderIDTextBoxGet)

        ' The customer balance is set both in memory and in the table so the two agree.
        FrmCust.Υπόλοιπο = CDbl(Me.TextBoxΝέοΥπόλ.Text)
        FrmCust.CustTableAdapter.UpdateQueryYpoloipo(CDbl(Me.TextBoxΝέοΥπόλ.Text), Me.CustCodeTextBox.Text)

        Cursor.Current = Cursors.Default

        ' In FTP mode the form is reset and ftpTest is shown instead of building and printing
        ' InvoiceTXT.
        If FrmParams.ComboBox1.Text = "FTP" Then
            ΕκλεισαΤοΠαραστατικό() : ftpTest.Show()
        Else

            ΔημιουργίαΤουInvoiceTXTκαιΕκτύπωσήΤου(False, False)
        End If
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' Αλλάζει την πληρωμή από επί πιστώσει σε μετρητά και αντίστροφα

        Cursor.Current = Cursors.WaitCursor
        ' The image is blanked and repainted at once because the UI thread is busy until the
        ' toggle ends. It is restored afterwards.
        Dim tmpImage As Image = PictureBox1.Image
        PictureBox1.Image = Nothing
        PictureBox1.Refresh()
        ΕνημέρωσηΠληρωμήςΚαιΝέουΥπολοίπου()
        Cursor.Current = Cursors.Default
        PictureBox1.Image = tmpImage

    End Sub

    Private Sub ΕνημέρωσηΠληρωμήςΚαιΝέουΥπολοίπου()

        ' Payment code 1 is cash and 99 is credit. Setting the text fires
        ' TextBoxΤρΠληρωμής_TextChanged, which updates the description, the receipt button and the
        ' totals. An empty or non-numeric code counts as credit.
        If Val(Me.TextBoxΤρΠληρωμής.Text) = 1 Then
            Me.TextBoxΤρΠληρωμής.Text = 99
        Else
            Me.TextBoxΤρΠληρωμής.Text = 1
        End If
    End Sub

    Private Sub TextBoxΕίσπραξη_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxΕίσπραξη.TextChanged


        ΕνημέρωσηΝέουΥπολοίπουΣταΣύνολα()
    End Sub

    Private Sub TextBoxΝέοΥπόλ_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxΝέοΥπόλ.TextChanged
        ' Να ενημερώσει το ενδεχόμενο μήνυμα που αναφέρεται στο υπέρβαση του πλαφόν

        On Error Resume Next
        ' If the text does not parse, Νέο_Υπόλοιπο stays 0.
        Dim ΉδηΕλεύθερο_Υπόλοιπο As Double = FrmCust.ΕλεύθεροΥπόλοιπο()
        Dim Νέο_Υπόλοιπο As Double = CDbl(Me.TextBoxΝέοΥπόλ.Text)

        Me.PictureBox5.Visible = True

        ' Equality counts as over the limit: free 500 with new 500 is flagged. Code 2 forces cash
        ' and hides the toggle, code 1 only warns, and any other code leaves the message as it
        ' was.
        If ΉδηΕλεύθερο_Υπόλοιπο <= Νέο_Υπόλοιπο Then ' Αν το νέο υπόλοιπο είναι πάνω από το όριο του πλαφόν
            If FrmCust.ΕλεγχοςΠλαφόν() = 2 Then
                Me.TextBoxΜήνυμα.Text = "Προσοχή, υπέρβαση πλαφόν! Επιτρέπεται μόνο μετρητά."
                Me.PictureBox5.Visible = False
                Me.TextBoxΤρΠληρωμής.Text = 1
            End If
            If FrmCust.ΕλεγχοςΠλαφόν() = 1 Then
                Me.TextBoxΜήνυμα.Text = "Προσοχή, προειδοποίηση υπέρβασης πλαφόν!"

                Me.PictureBox5.Visible = True

            End If
        Else
            Me.TextBoxΜήνυμα.Text = ""
            Me.PictureBox5.Visible = True

        End If
    End Sub

    Private Sub TextBoxΤρΠληρωμής_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxΤρΠληρωμής.TextChanged
        ' Να κάνει ενημέρωση στην περιγραφή του τρόπου πληρωμής και να ενεργοποιεί ή απενεργοποιεί την είσπραξη
        On Error Resume Next
        ' Any value other than 1 is shown as credit, and receipts are only offered for cash.
        If Val(Me.TextBoxΤρΠληρωμής.Text) = 1 Then
            Me.TextBoxΤρΠληρωμήςΠεριγραφή.Text = "Μετρητά"
            Me.ΕλαβαButton.Visible = True
        Else
            Me.TextBoxΤρΠληρωμήςΠεριγραφή.Text = "Με πίστωση"
            Me.ΕλαβαButton.Visible = False
        End If
        ΕνημέρωσηΣυνόλων()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Να αφαιρέσει την επιλεγμένη γραμμή από το παραστατικό και από το dataset
        ' Και να ενημερώσει τα υπόλοιπα και τα σύνολα

        On Error Resume Next
        ' Να υπολογίσει το συνολικό υπόλοιπο

        Dim Υπόλοιπο_Νέο, Υπόλοιπο_Παρόν As Double

        ' The new stock is current + quantity × sign. For example, 10 with quantity 3 gives 13 at
        ' sign 1 and 7 at sign −1.
        Dim ΛειτουργίαΜείωσης As Double = FrmParast.ΠρόσημοΕίδους()

        ' The product list is taken to the line's own product, which is not always the last one
        ' chosen.
        ΒάλεΦίλτρο(FrmProd.ProdBindingSource, "Code='" & ΚωδικόςΕπιλεγμένηςΓραμμήςGet() & "'")
        Υπόλοιπο_Παρόν = FrmProd.ΥπόλοιποΕπιλεγμένηςΓραμμήςGet
        Υπόλοιπο_Νέο = Υπόλοιπο_Παρόν - CDbl(ΠοσότηταΕπιλεγμένηςΓραμμήςGet()) * ΛειτουργίαΜείωσης * -1 ' Αυτό είναι το νέο υπόλοιπο.

        FrmProd.ΥπόλοιποΕπιλεγμένηςΓραμμήςSet(Υπόλοιπο_Νέο)


        ' The row is removed only after its stock effect has been reversed.
        DetailsBindingSource.Remove(DetailsBindingSource.Current)
        ΕνημέρωσηΣυνόλων()

    End Sub

    Private Sub TabPage1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.GotFocus
        Me.PictureBox3.Hide()
        Me.PictureBox4.Hide()
    End Sub

    Private Sub ΕλαβαButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΕλαβαButton.Click
        ' The prompt shows TextBoxΝέοΥπόλ plus TextBoxΤελΑξία, e.g. 120 + 30 = 150. Cancel returns
        ' an empty string, which clears the receipt and triggers recalculation.
        Dim ΝέοΥπόλοιπο As String = CDbl(Me.TextBoxΝέοΥπόλ.Text) + CDbl(Me.TextBoxΤελΑξία.Text)
        Me.TextBoxΕίσπραξη.Text = InputBox("Προηγούμενο υπόλοιπο: " & Me.TextBoxΝέοΥπόλ.Text & vbCrLf & _
        "Αξία του παραστατικού είναι: " & Me.TextBoxΤελΑξία.Text & vbCrLf & _
        "Νέο υπόλοιπο: " & ΝέοΥπόλοιπο & vbCrLf & vbCrLf & _
        "Ποσό είσπραξης:", "Είσπραξη", Me.TextBoxΕίσπραξη.Text)

    End Sub

End Class
