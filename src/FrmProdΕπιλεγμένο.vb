''' <summary>
''' Edits one product line before it joins a sales document. As the quantity, price and discount
''' boxes change, it recomputes the discount amount and the value, and for the quantity also the
''' remaining stock. Enter or the second picture box saves the line. That first inserts a document
''' header when FrmDetails marks the document as new, keeping its id in ΕπικεφαλίδαςID for later
''' lines. It then inserts the detail line under that id, refreshes FrmDetails, writes the product's
''' new stock through FrmProd and hides FrmProd and this form. The other forms' default instances
''' are read directly, so they must already hold the chosen document type, customer, address and
''' product row.
''' </summary>
Public Class FrmProdΕπιλεγμένο
    ' Η μεταβλητή αυτή παίζει όταν εχει γίνει εισαγωγή του παραστατικού στο header όπως και το id του
    Dim ΕπικεφαλίδαςID As Integer = 0


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Function ΚαταχώρησηΝέουHeaderΚαιΕπιστροφήΤουID() As Integer
        'Αποθήκευση του επικεφαλής
        Dim Πωλητής As String = " "
        ' If reading the seller from Form1 throws, the header is saved with a single space as its
        ' seller.
        Try
            Πωλητής = Form1.ΠωλητήςGet
        Catch ex As Exception
            Πωλητής = " "
        End Try

        ' The serial number is the previous one plus 1. The four total boxes of FrmDetails are
        ' passed as their text. An exception from this insert is not caught here and goes back to
        ' the caller.
        FrmHeaders.HeadersTableAdapter.Insert(FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος, _
       FrmParast.ΠροηγούμενοςΑυξωνΑριθμός + 1, _
            Date.Now, FrmCust.ΚωδικόςΠελάτη, Πωλητής, FrmCust.ΚωδικόςΤρόπουΠληρωμής, _
            frmCustAddrs.ΚωδικόςΠελάτηΔιεύθυνσηΕπιλεγμένηID, FrmDetails.TextBoxΚαθΑξία.Text, FrmDetails.TextBoxΤελΑξία.Text, _
            FrmDetails.TextBoxΦΠΑ.Text, FrmDetails.TextBoxΕίσπραξη.Text)


        'Παρακάτω για να βρώ το id της τελευταίας εγγραφής
        Dim Count As Integer = FrmHeaders.HeadersTableAdapter.GetData.Count
        ' The new header's id is taken as the id of the last row GetData returns, so it relies on
        ' that row being the one just inserted. With no rows, Count - 1 is -1 and Item throws,
        ' which yields 0.
        Try
            Return FrmHeaders.HeadersTableAdapter.GetData.Item(Count - 1).id

        Catch ex As Exception
            Return 0
        End Try


    End Function

    ''' <summary>
    ''' Gross value = value + value * VAT% / 100. For example, a value of 19 at 24% gives 19 + 4.56
    ''' = 23.56. A value or VAT box that is empty or not a number counts as 0.
    ''' </summary>
    Private Function ΣυνολικήΑξίαGet() As Double

        Dim Αποτέλεσμα As Double
        Try

            Αποτέλεσμα = ΑξίαTextBox8.Text
        Catch ex As Exception
            Αποτέλεσμα = 0

        End Try

        Try
            Dim ΦΠΑΑξία As Double
            Try

                ΦΠΑΑξία = ΦΠΑTextBox.Text
            Catch ex As Exception
                ΦΠΑΑξία = 0

            End Try
            Return Αποτέλεσμα + (Αποτέλεσμα * ΦΠΑΑξία / 100)
        Catch ex As Exception
            Return Αποτέλεσμα
        End Try
    End Function
    ''' <summary>
    ''' Uses the same parsing as ΣυνολικήΑξίαGet but returns only the VAT part. For example, 19 at
    ''' 24% gives 4.56.
    ''' </summary>
    Private Function ΦΠΑΑξίαGet() As Double

        Dim Αποτέλεσμα As Double
        Try

            Αποτέλεσμα = ΑξίαTextBox8.Text
        Catch ex As Exception
            Αποτέλεσμα = 0

        End Try

        Try
            Dim ΦΠΑΑξία As Double
            Try

                ΦΠΑΑξία = ΦΠΑTextBox.Text
            Catch ex As Exception
                ΦΠΑΑξία = 0

            End Try
            Return Αποτέλεσμα * ΦΠΑΑξία / 100
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' The header must be saved before the detail line, because the line is stored under
    ''' ΕπικεφαλίδαςID. Clearing the status text means later lines reuse the same id. If the header
    ''' insert fails, or a box of the line is not a number, a message is shown and the line is not
    ''' saved; the screen stays for it.
    ''' </summary>
    Private Sub ΚαταχώρησηΓραμμής()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If FrmDetails.ΚατάστασηΕπικεφαλίδας.Text = "Νέο παραστατικό" Then
            ' Only the header insert is guarded here. A failure shows its message and leaves
            ' before any line data is touched.
            Try
                ΕπικεφαλίδαςID = ΚαταχώρησηΝέουHeaderΚαιΕπιστροφήΤουID()
                FrmDetails.ΚατάστασηΕπικεφαλίδας.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

        End If

        With FrmDetails

            ' The line's values are copied into FrmDetails' bound boxes. The VAT and gross value
            ' come from the two helper functions rather than from boxes on this form.
            .HeaderIDTextBox.Text = ΕπικεφαλίδαςID
            .IdTextBox1.Text = ΕπικεφαλίδαςID
            .ProdCodeTextBox.Text = TextBoxΚωδικόςΕίδους.Text
            .DescrTextBox.Text = ΠεριγραφήΕίδουςTextBox2.Text
            .QuantityTextBox.Text = ΠοσότηταTextBox4.Text
            .PriceTextBox.Text = ΤιμήTextBox5.Text
            .DiscountTextBox.Text = ΕκπτωσηTextBox6.Text
            .TotalTextBox.Text = ΑξίαTextBox8.Text
            .TotalVATTextBox.Text = ΦΠΑΑξίαGet()
            .TotalENDTextBox.Text = ΣυνολικήΑξίαGet()
            .VATPosostoTextBox.Text = ΦΠΑTextBox.Text
            ' CDec throws if any of these boxes holds text that is not a number, and then the line
            ' is not saved. The header stays with the open document, which the line can join later.
            Try
                ' Arguments are evaluated left to right, so the first non-numeric box stops the
                ' call before anything is inserted.
                .DetailsTableAdapter.InsertQuery(.IdTextBox1.Text, TextBoxΚωδικόςΕίδους.Text, CDec(ΠοσότηταTextBox4.Text), CDec(ΤιμήTextBox5.Text), _
                    CDec(ΕκπτωσηTextBox6.Text), CDec(ΑξίαTextBox8.Text), ΠεριγραφήΕίδουςTextBox2.Text, 0, ΣυνολικήΑξίαGet, ΦΠΑΑξίαGet, CDec(ΦΠΑTextBox.Text))
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            ' The line is ended here, since the filter that follows may not change and end it.
            .DetailsBindingSource.EndEdit()
            ' Moving first and then last leaves the binding source positioned on its last row
            ' before the document is redisplayed and the totals are updated.
            .DetailsBindingSource.MoveFirst()
            .DetailsBindingSource.MoveLast()
            .ΔείξεΤοΠαραστατικό()
            .ΕνημέρωσηΣυνόλων()

            ' FrmDetails is switched back to its first tab.
            .TabControl1.SelectedIndex = 0


        End With
        ΕνημέρωσηΥπολοίπουΕίδους()
        FrmProd.Hide()
        Me.Hide()

        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' New stock = current stock of FrmProd's selected row - quantity * the document's stock sign.
    ''' For example, 50 with quantity 3 and sign 1 gives 47, and with sign -1 gives 53. The value
    ''' goes both to the selected row and to the database by product code.
    ''' </summary>
    Private Sub ΕνημέρωσηΥπολοίπουΕίδους()
        ' With On Error Resume Next, a failing statement is skipped and the following ones still
        ' run.
        On Error Resume Next
        Dim ΤελικόΥπόλοιπο As Double
        Dim Πρόσημο, ΥπόλοιποΠρογρ As Double
        Πρόσημο = FrmParast.ΠρόσημοΕίδους
        ΥπόλοιποΠρογρ = FrmProd.ΥπόλοιποΕπιλεγμένηςΓραμμήςGet
        ΤελικόΥπόλοιπο = ΥπόλοιποΠρογρ - CDbl(ΠοσότηταTextBox4.Text) * Πρόσημο
        FrmProd.ΥπόλοιποΕπιλεγμένηςΓραμμήςSet(ΤελικόΥπόλοιπο)

        'Κάνω Update για να μου πάρει πίσω το σωστό υπόλοιπο
        FrmProd.ProdTableAdapter.UpdateQueryNeoYpoloipo(CDec(ΤελικόΥπόλοιπο), TextBoxΚωδικόςΕίδους.Text)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Each of these boxes selects its whole text on focus, so typing replaces the old value.
    ''' </summary>
    Private Sub TextBox4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΠοσότηταTextBox4.GotFocus
        ΠοσότηταTextBox4.SelectAll()
    End Sub

    Private Sub TextBox5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΤιμήTextBox5.GotFocus
        ΤιμήTextBox5.SelectAll()
    End Sub

    Private Sub TextBox6_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΕκπτωσηTextBox6.GotFocus
        ΕκπτωσηTextBox6.SelectAll()
    End Sub

    Private Sub TextBox7_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΕκπτωσηΕυρωTextBox7.GotFocus
        ΕκπτωσηΕυρωTextBox7.SelectAll()
    End Sub

    Private Sub TextBox8_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΑξίαTextBox8.GotFocus
        ΑξίαTextBox8.SelectAll()
    End Sub

    Private Sub TextBox9_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΥπόλοιποTextBox9.GotFocus
        ΥπόλοιποTextBox9.SelectAll()
    End Sub

    ''' <summary>
    ''' Up and Down move focus in a ring among quantity, price and discount. KeyData includes
    ''' modifiers, so Shift+Up and the like match no case.
    ''' </summary>
    Private Sub TextBox4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ΠοσότηταTextBox4.KeyDown

        Select Case e.KeyData
            Case Keys.Up

                ΕκπτωσηTextBox6.Focus()

            Case Keys.Down
                ΤιμήTextBox5.Focus()


        End Select
    End Sub

    ''' <summary>
    ''' Returns 0 for any text CDbl cannot convert.
    ''' </summary>
    Private Function Αριθμός(ByVal ΥποθέτωΑριθμός As String) As Double
        Try
            Return CDbl(ΥποθέτωΑριθμός)
        Catch ex As Exception
            Return 0

        End Try

    End Function
    Private Sub ΑνΕγραψαΤηνΠοσότηταΣωστά()
        Dim Πρώτος As String
        Dim Δεύτερος As String

        Dim i As Integer
        ' An empty or non-numeric quantity makes CDbl throw, and the catch writes 0. Setting Text
        ' raises TextChanged again, so this method re-runs with "0".
        Try
            If CDbl(ΠοσότηταTextBox4.Text) = 0 Then
                ΠοσότηταTextBox4.SelectAll()
            End If
            If ΠοσότηταTextBox4.Text = "" Then
                ΠοσότηταTextBox4.Text = 0
                ΠοσότηταTextBox4.SelectAll()
            End If
        Catch ex As Exception
            ΠοσότηταTextBox4.Text = 0

        End Try
        Πρώτος = ΠοσότηταTextBox4.Text
        Δεύτερος = ""
        ' Every character that is not a digit 0-9 becomes a dot. For example, "2,5" becomes "2.5"
        ' and "1a" becomes "1.".
        For i = 1 To Πρώτος.Length

            Select Case Mid(Πρώτος, i, 1)
                Case "1", "2", "3", "4", "5", "6", "7", "8", "9", "0"
                    Δεύτερος = Δεύτερος & Mid(Πρώτος, i, 1)
                Case Else
                    Δεύτερος = Δεύτερος & "."

            End Select

        Next
        ' Discount = quantity * price * discount% / 100, and value = quantity * price - discount.
        ' For example, 2 * 10 at 5% gives a discount of 1 and a value of 19. The shown remaining
        ' stock is stock - quantity * the document's stock sign, as the saved line leaves it. If a
        ' step fails, the boxes it did not reach keep their old values.
        Try

            ΕκπτωσηΕυρωTextBox7.Text = Δεύτερος * ΤιμήTextBox5.Text * ΕκπτωσηTextBox6.Text / 100
            ΑξίαTextBox8.Text = Δεύτερος * ΤιμήTextBox5.Text - ΕκπτωσηΕυρωTextBox7.Text
            ΥπόλοιποTextBox9.Text = FrmProd.ΥπόλοιποΕπιλεγμένηςΓραμμήςGet - Δεύτερος * FrmParast.ΠρόσημοΕίδους


        Catch ex As Exception

        End Try
    End Sub
    Private Sub ΠοσότηταTextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΠοσότηταTextBox4.TextChanged
        ΑνΕγραψαΤηνΠοσότηταΣωστά()


    End Sub

    Private Sub ΤιμήTextBox5_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ΤιμήTextBox5.KeyDown
        Select Case e.KeyData
            Case Keys.Up

                ΠοσότηταTextBox4.Focus()

            Case Keys.Down
                ΕκπτωσηTextBox6.Focus()


        End Select
    End Sub

    ''' <summary>
    ''' An empty price becomes 0. Setting Text re-raises this handler with the new value.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΤιμήTextBox5.TextChanged
        Try
            If ΤιμήTextBox5.Text = "" Then
                ΤιμήTextBox5.Text = 0
                ΤιμήTextBox5.SelectAll()

            End If
        Catch ex As Exception
            ΤιμήTextBox5.Text = 0
        End Try
        ' As for the quantity, a box that is empty or not a number yet leaves the results as they were.
        Try
            ΕκπτωσηΕυρωTextBox7.Text = ΠοσότηταTextBox4.Text * ΤιμήTextBox5.Text * ΕκπτωσηTextBox6.Text / 100
            ΑξίαTextBox8.Text = ΠοσότηταTextBox4.Text * ΤιμήTextBox5.Text - ΕκπτωσηΕυρωTextBox7.Text
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ΕκπτωσηTextBox6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ΕκπτωσηTextBox6.KeyDown
        Select Case e.KeyData
            Case Keys.Up
                ΤιμήTextBox5.Focus()

            Case Keys.Down
                ΠοσότηταTextBox4.Focus()

        End Select
    End Sub
    ''' <summary>
    ''' Only Enter with no modifier saves the line.
    ''' </summary>
    Private Sub FrmProdΕπιλεγμένο_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyData
            Case Keys.Enter
                ΚαταχώρησηΓραμμής()
        End Select

    End Sub

    ''' <summary>
    ''' Works like the price handler. For example, quantity 3, price 4 and discount 10 give a
    ''' discount amount of 1.2 and a value of 10.8. Remaining stock is not recomputed here, since
    ''' only the quantity affects it.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΕκπτωσηTextBox6.TextChanged
        Try
            If ΕκπτωσηTextBox6.Text = "" Then
                ΕκπτωσηTextBox6.Text = 0
                ΕκπτωσηTextBox6.SelectAll()
            End If
        Catch ex As Exception
            ΕκπτωσηTextBox6.Text = 0
        End Try
        Try
            ΕκπτωσηΕυρωTextBox7.Text = ΠοσότηταTextBox4.Text * ΤιμήTextBox5.Text * ΕκπτωσηTextBox6.Text / 100
            ΑξίαTextBox8.Text = ΠοσότηταTextBox4.Text * ΤιμήTextBox5.Text - ΕκπτωσηΕυρωTextBox7.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ΕκπτωσηTextBox6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ΕκπτωσηTextBox6.Validated


    End Sub
    ''' <summary>
    ''' Splits at the first dot, or failing that at the first comma, and rebuilds the number from up
    ''' to four decimal digits. For example, "3,25" gives 3 + 25/100 = 3.25, and "3." gives 3. Text
    ''' with no separator, or with more than four decimals, returns 0.
    ''' </summary>
    Private Function ΕλεγξεΤονΑριθμό(ByVal Αρ As String) As Double

        Dim i As Integer
        Dim ΚανονικόςΑριθμός As Double
        Dim Αριστερά, Δεξιά, Μορίου As Double
        i = InStr(Αρ, ".")
        If i = 0 Then
            i = InStr(Αρ, ",")

        End If
        If i Then
            Try
                Αριστερά = CDbl(Mid(Αρ, 1, i - 1))
            Catch ex As Exception
                Αριστερά = 0
            End Try

            Try
                Δεξιά = CDbl(Mid(Αρ, i + 1))
            Catch ex As Exception
                Δεξιά = 0

            End Try
            Μορίου = 0
            Select Case Mid(Αρ, i + 1).Length
                Case 0
                    Μορίου = Αριστερά

                Case 1
                    Μορίου = Αριστερά + Δεξιά / 10
                Case 2
                    Μορίου = Αριστερά + Δεξιά / 100
                Case 3
                    Μορίου = Αριστερά + Δεξιά / 1000
                Case 4
                    Μορίου = Αριστερά + Δεξιά / 10000
            End Select
            ΚανονικόςΑριθμός = Μορίου
        Else
        End If
        Return ΚανονικόςΑριθμός
    End Function

    ''' <summary>
    ''' Closes the form without saving the line.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Hide()
    End Sub


    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ΚαταχώρησηΓραμμής()
    End Sub

    ''' <summary>
    ''' On every activation the quantity text is selected, so a new quantity can be typed directly.
    ''' </summary>
    Private Sub FrmProdΕπιλεγμένο_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Try
            ΠοσότηταTextBox4.SelectAll()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Text starting with "-", meaning the stock would go negative, is shown red on yellow. Any
    ''' other text resets the box to black on white.
    ''' </summary>
    Private Sub ΥπόλοιποTextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΥπόλοιποTextBox9.TextChanged
        If Mid(Me.ΥπόλοιποTextBox9.Text, 1, 1) = "-" Then
            Me.ΥπόλοιποTextBox9.BackColor = Color.Red
            Me.ΥπόλοιποTextBox9.ForeColor = Color.Yellow
        Else
            Me.ΥπόλοιποTextBox9.BackColor = Color.White
            Me.ΥπόλοιποTextBox9.ForeColor = Color.Black
        End If

    End Sub

    Private Sub ΕκπτωσηΕυρωTextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ΕκπτωσηΕυρωTextBox7.TextChanged

    End Sub
End Class
