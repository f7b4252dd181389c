' A product picker: each edit of TextBox1 filters ProdBindingSource by code and/or description,
' and the current customer from FrmCust decides which CustCode rows are tried before falling back
' to CustCode '0'. A minimum-length rule decides whether an edit filters at all, and the search
' mode decides the filter's shape. Moving the current row looks up a customer price for
' PriceTextBox. Enter, a click on PictureBox1, or a filter that leaves exactly one row copies the
' current row into FrmProdΕπιλεγμένο. Two settings live as single lines in text files under
' \iPocket: the search mode is cached in a field, while the price-list flag is reread from its
' file on every use.
Imports System.IO
Partial Public Class FrmProd
    ''' <summary>
    ''' Rows left by the latest filter; ΕύρεσηΕίδους and TextBox1_TextChanged set it, and a value of
    ''' 0 triggers the fallback to CustCode '0'.
    ''' </summary>
    Public ΠλήθοςΕιδών As Integer = 0
    ''' <summary>
    ''' Read from TrAnazht.txt when the form is constructed ("μεικτός" if unreadable) and updated by
    ''' ComboBox1_TextChanged; a value matching no case in TextBox1_TextChanged leaves the filter
    ''' untouched.
    ''' </summary>
    Public ΤρόποςΑναζήτησηςΕίδους As String = ΠροεπιλεγμένοςΤρόποςΑναζήτησης()


    ''' <summary>
    ''' Converts the current row's cell to String; any failure, such as an empty grid or a column
    ''' past the end, yields "0", so the getters below return "0" instead of throwing.
    ''' </summary>
    Public Function ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(ByVal ColumnIndex As Integer) As String
        Try
            Return ProdDataGrid.Item(ΕπιλεγμένηΓραμμήGet(), ColumnIndex)
        Catch ex As Exception
            Return "0"
        End Try
    End Function

    Public Function ΕπιλεγμένηΓραμμήGet() As Integer
        Return Me.ProdDataGrid.CurrentRowIndex
    End Function
    Public Function ΚωδικόςΕπιλεγμένηςΓραμμήςGet() As String
        Return (Me.ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(0))
    End Function
    Public Function ΠεριγραφήΕπιλεγμένηςΓραμμήςGet() As String
        Return (Me.ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(1))
    End Function
    Public Function ΜΜΕπιλεγμένηςΓραμμήςGet() As String
        Return (Me.ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(3))
    End Function
    ''' <summary>
    ''' The PriceTextBox text is converted implicitly; empty or non-numeric text throws, so column 4
    ''' of the grid is used, and 0 if that fails too. Example: PriceTextBox "" and column 4 "2.50"
    ''' gives 2.5, parsed with the current culture.
    ''' </summary>
    Public Function ΤιμήΙσωςΤιμοκαταλόγουΕπιλεγμένηςΓραμμήςGet() As Double
        Try
            Return Me.PriceTextBox.Text
        Catch ex As Exception
            Try
                Return CDbl(ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(4))
            Catch ext As Exception
                Return 0
            End Try
        End Try
    End Function
    ''' <summary>
    ''' No catch here: a cell CDbl cannot parse throws to the caller, while an unreadable cell
    ''' arrives as "0" and gives 0.
    ''' </summary>
    Public Function ΥπόλοιποΕπιλεγμένηςΓραμμήςGet() As Double
        Return CDbl(ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(2))
    End Function
    ''' <summary>
    ''' Writes into column 2 of the grid's current row; nothing in this form saves it to the
    ''' database.
    ''' </summary>
    Public Sub ΥπόλοιποΕπιλεγμένηςΓραμμήςSet(ByVal ΝέοΥπόλοιποΕίδους As Double)
        Me.ProdDataGrid.Item(Me.ΕπιλεγμένηΓραμμήGet(), 2) = ΝέοΥπόλοιποΕίδους
    End Sub
    Public Function ΦΠΑΕπιλεγμένηςΓραμμήςGet() As String
        Return (Me.ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(5))
    End Function
    Public Function ΑρΤαξινόμΕπιλεγμένηςΓραμμήςGet() As String
        Return (Me.ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(6))
    End Function
    Public Function ΚωδΠελάτηΕπιλεγμένηςΓραμμήςGet() As String
        Return (Me.ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(7))
    End Function

    Private Sub FrmProd_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Clearing the search text raises TextChanged. When the combo texts change, their handlers
        ' rewrite the settings files, and ComboBox1's handler also refreshes ΤρόποςΑναζήτησηςΕίδους.
        Me.TextBox1.Text = ""
        Me.ComboBox1.Text = ΠροεπιλεγμένοςΤρόποςΑναζήτησης()
        ' When EnerTimok.txt can't be read its fallback is "μεικτός", not "Ναί", so filters then
        ' search only CustCode '0' rows.
        Me.ComboBox2.Text = ΕνεργοποιημένοςΤιμοκατάλογος()
    End Sub

    ''' <summary>
    ''' Up and Down move the binding position, which raises ProdBindingSource_PositionChanged and
    ''' its price lookup; focus visits the grid, then returns to TextBox1 so typing continues. Every
    ''' other key only refocuses TextBox1.
    ''' </summary>
    Private Sub FrmProd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyData
            Case Keys.Down
                ProdDataGrid.Focus()
                ProdBindingSource.MoveNext()
                TextBox1.Focus()
            Case Keys.Up
                ProdDataGrid.Focus()
                ProdBindingSource.MovePrevious()
                TextBox1.Focus()
            Case Keys.Right
                TextBox1.Focus()
            Case Else
                TextBox1.Focus()
        End Select
    End Sub

    Private Sub FrmProd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

    End Sub

    Private Sub FrmProd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ΠλέγμαΧωρίςΠληκτρολόγηση(ProdDataGrid, TextBox1)
        ' Loads with customer code "0", the same code every filter falls back to.
        Me.ProdTableAdapter.FillByΚωδΠελάτη(Me.IPocketDataSet.Prod, "0")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ΕύρεσηΕίδους()
    End Sub

    Private Function ΚείμενοΓιαΦίλτρο() As String
        ' Doubling single quotes keeps the typed text inside the quoted literal of the filter
        ' expression. For example, O'NEIL becomes O''NEIL, and 5*0 becomes 5[*]0.
        Return ΚείμενοΓιαLike(Me.TextBox1.Text)
    End Function

    ''' <summary>
    ''' Used by Button1: the text is matched anywhere in desc or code, first for the current
    ''' customer's CustCode, then for '0' if nothing matched. Example: customer C12, text ab, no C12
    ''' match gives (desc like '%ab%' or code like '%ab%') and CustCode ='0'. Unlike
    ''' TextBox1_TextChanged it ignores the search mode and the price-list setting.
    ''' </summary>
    Private Sub ΕύρεσηΕίδους()
        Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%' or code like '%" & ΚείμενοΓιαΦίλτρο() & "%') and CustCode ='" & FrmCust.ΚωδικόςΠελάτη() & "'"
        ΠλήθοςΕιδών = Me.ProdBindingSource.Count
        If ΠλήθοςΕιδών = 0 Then
            Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%'  or code like '%" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
            ΠλήθοςΕιδών = Me.ProdBindingSource.Count
        End If
        Me.ProdDataGrid.Focus()
    End Sub

    ''' <summary>
    ''' If the customer price query returns no rows, Item(0) throws and the grid's column 4 price is
    ''' shown instead, or 0 if that cell can't be read. Every assignment raises
    ''' PriceTextBox_TextChanged.
    ''' </summary>
    Private Sub ΒάλεΤιμήΤιμοκαταλόγουΑνΕχει()
        Try
            Dim Κωδικός As String = Me.ProdDataGrid.Item(Me.ProdDataGrid.CurrentRowIndex, 0)
            Me.PriceTextBox.Text = Me.Prod1TableAdapter.GetDataByΦέρεΤιμήΠελάτηΣτονΤιμοκατάλογο(Κωδικός, FrmCust.ΚωδικόςΠελάτη()).Item(0).Price.ToString
        Catch ex As Exception
            Try
                Me.PriceTextBox.Text = Me.ProdDataGrid.Item(Me.ProdDataGrid.CurrentRowIndex, 4)
            Catch exti As Exception
                Me.PriceTextBox.Text = 0
            End Try
        End Try
    End Sub

    Private Sub ProdDataGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProdDataGrid.Click
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog gets the binding source itself, so it sees the rows the current filter
        ' leaves.
        Dim Summary As ProdSummaryViewDialog = ProdSummaryViewDialog.Instance(Me.ProdBindingSource)
        Summary.Show()
    End Sub

    Private Sub ProdDataGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProdDataGrid.CurrentCellChanged
    End Sub

    ''' <summary>
    ''' Shows the FrmProdΕπιλεγμένο default instance and then fills it from the current row.
    ''' Quantity is 1 and both discounts are 0, so the value field equals the unit price. If an
    ''' exception occurs, its full text is shown and the later fields are not filled. Clearing El
    ''' drops only the local reference; the shown form stays open.
    ''' </summary>
    Private Sub ΚουμπίΕπιλογήςΕίδουςΠατήθηκε()
        Dim El As FrmProdΕπιλεγμένο = FrmProdΕπιλεγμένο
        Try
            El.Show()
            El.TextBoxΚωδικόςΕίδους.Text = Me.ΚωδικόςΕπιλεγμένηςΓραμμήςGet()
            El.ΠεριγραφήΕίδουςTextBox2.Text = Me.ΠεριγραφήΕπιλεγμένηςΓραμμήςGet()
            El.ΜονΜέτρησηςTextBox3.Text = Me.ΜΜΕπιλεγμένηςΓραμμήςGet()
            El.ΠοσότηταTextBox4.Text = 1
            El.ΤιμήTextBox5.Text = Me.ΤιμήΙσωςΤιμοκαταλόγουΕπιλεγμένηςΓραμμήςGet()
            El.ΕκπτωσηTextBox6.Text = 0
            El.ΕκπτωσηΕυρωTextBox7.Text = 0
            El.ΑξίαTextBox8.Text = Me.ΤιμήΙσωςΤιμοκαταλόγουΕπιλεγμένηςΓραμμήςGet()
            El.ΥπόλοιποTextBox9.Text = Me.ΥπόλοιποΕπιλεγμένηςΓραμμήςGet()
            El.ΦΠΑTextBox.Text = Me.ΦΠΑΕπιλεγμένηςΓραμμήςGet()
            El.ΠοσότηταTextBox4.Focus()
            El.ΠοσότηταTextBox4.SelectAll()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        El = Nothing
    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ΚουμπίΕπιλογήςΕίδουςΠατήθηκε()
    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Hides rather than closes, so the loaded table and the filter remain for the next
        ' FrmProd_Activated.
        FrmDetails.ΔιαγραφήΓραμμής()
        Me.Hide()
    End Sub

    Private Sub ProdBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProdBindingSource.PositionChanged
        ' The second binding source is narrowed to the highlighted code, and the price is
        ' refreshed, so PriceTextBox follows the current row; an unreadable row gives code "0".
        Me.Prod1BindingSource.Filter = "Code=" & "'" & Me.ΚωδικόςΕπιλεγμένηςΓραμμήςGet() & "'"
        ΒάλεΤιμήΤιμοκαταλόγουΑνΕχει()
    End Sub

    Private Sub PriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriceTextBox.TextChanged
        ' Empty text hides the price and Label2; any text, including the "0" fallback, shows them.
        If Len(Me.PriceTextBox.Text) > 0 Then
            Me.PriceTextBox.Visible = True
            Me.Label2.Visible = True
        Else
            Me.PriceTextBox.Visible = False
            Me.Label2.Visible = False
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter in the search box picks the current row, as a click on PictureBox1 does.
        If e.KeyChar = ControlChars.Cr Then
            ΚουμπίΕπιλογήςΕίδουςΠατήθηκε()
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The setting decides when an edit filters. "από το Nο" filters once the text has at least
        ' N characters, and "μόνο στο Nο" only at exactly N. Example: with "από το 3ο", "ab"
        ' returns and "abc" filters; with "μόνο στο 3ο", a fourth character stops further
        ' narrowing. A setting matching no case filters on every edit, including the empty text
        ' from FrmProd_Activated.
        Select Case FrmParams.ΨηφίοΑναζήτησηςΕιδών()
            Case "από το 1ο"
                If Me.TextBox1.Text.Length < 1 Then
                    Exit Sub
                End If
            Case "από το 2ο"
                If Me.TextBox1.Text.Length < 2 Then
                    Exit Sub
                End If
            Case "από το 3ο"
                If Me.TextBox1.Text.Length < 3 Then
                    Exit Sub
                End If
            Case "από το 4ο"
                If Me.TextBox1.Text.Length < 4 Then
                    Exit Sub
                End If
            Case "από το 5ο"
                If Me.TextBox1.Text.Length < 5 Then
                    Exit Sub
                End If
            Case "από το 6ο"
                If Me.TextBox1.Text.Length < 6 Then
                    Exit Sub
                End If
            Case "από το 7ο"
                If Me.TextBox1.Text.Length < 7 Then
                    Exit Sub
                End If
            Case "από το 8ο"
                If Me.TextBox1.Text.Length < 8 Then
                    Exit Sub
                End If
            Case "από το 9ο"
                If Me.TextBox1.Text.Length < 9 Then
                    Exit Sub
                End If
            Case "από το 10ο"
                If Me.TextBox1.Text.Length < 10 Then
                    Exit Sub
                End If
            Case "από το 11ο"
                If Me.TextBox1.Text.Length < 11 Then
                    Exit Sub
                End If
            Case "από το 12ο"
                If Me.TextBox1.Text.Length < 12 Then
                    Exit Sub
                End If
            Case "από το 13ο"
                If Me.TextBox1.Text.Length < 13 Then
                    Exit Sub
                End If
            Case "από το 14ο"
                If Me.TextBox1.Text.Length < 14 Then
                    Exit Sub
                End If
            Case "από το 15ο"
                If Me.TextBox1.Text.Length < 15 Then
                    Exit Sub
                End If
            Case "μόνο στο 1ο"
                If Me.TextBox1.Text.Length <> 1 Then
                    Exit Sub
                End If
            Case "μόνο στο 2ο"
                If Me.TextBox1.Text.Length <> 2 Then
                    Exit Sub
                End If
            Case "μόνο στο 3ο"
                If Me.TextBox1.Text.Length <> 3 Then
                    Exit Sub
                End If
            Case "μόνο στο 4ο"
                If Me.TextBox1.Text.Length <> 4 Then
                    Exit Sub
                End If
            Case "μόνο στο 5ο"
                If Me.TextBox1.Text.Length <> 5 Then
                    Exit Sub
                End If
            Case "μόνο στο 6ο"
                If Me.TextBox1.Text.Length <> 6 Then
                    Exit Sub
                End If
            Case "μόνο στο 7ο"
                If Me.TextBox1.Text.Length <> 7 Then
                    Exit Sub
                End If
            Case "μόνο στο 8ο"
                If Me.TextBox1.Text.Length <> 8 Then
                    Exit Sub
                End If
            Case "μόνο στο 9ο"
                If Me.TextBox1.Text.Length <> 9 Then
                    Exit Sub
                End If
            Case "μόνο στο 10ο"
                If Me.TextBox1.Text.Length <> 10 Then
                    Exit Sub
                End If
            Case "μόνο στο 11ο"
                If Me.TextBox1.Text.Length <> 11 Then
                    Exit Sub
                End If
            Case "μόνο στο 12ο"
                If Me.TextBox1.Text.Length <> 12 Then
                    Exit Sub
                End If
            Case "μόνο στο 13ο"
                If Me.TextBox1.Text.Length <> 13 Then
                    Exit Sub
                End If
            Case "μόνο στο 14ο"
                If Me.TextBox1.Text.Length <> 14 Then
                    Exit Sub
                End If
            Case "μόνο στο 15ο"
                If Me.TextBox1.Text.Length <> 15 Then
                    Exit Sub
                End If
        End Select
        ' Yellow marks filtering in progress and is reset at the end; the early exits above leave
        ' the colour unchanged.
        Me.TextBox1.BackColor = Color.Yellow
        ' Filter shapes: "μεικτός" matches code or description anywhere, "με κωδικό" and "με
        ' περιγραφή" match one field anywhere, and the two "ξεκινάει" modes match one field as a
        ' prefix. Example: "ξεκινάει ο κωδικός", text AB, list off gives (code like 'AB%') and
        ' CustCode ='0'.
        Select Case Me.ΤρόποςΑναζήτησηςΕίδους
            Case "μεικτός"
                ' The file is reread on each filtered edit, so a change written by ComboBox2
                ' applies at once; only "Ναί" tries the customer's rows before '0'.
                If ΕνεργοποιημένοςΤιμοκατάλογος() = "Ναί" Then
                    Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%' or code like '%" & ΚείμενοΓιαΦίλτρο() & "%') and CustCode ='" & FrmCust.ΚωδικόςΠελάτη() & "'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    If ΠλήθοςΕιδών = 0 Then
                        Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%'  or code like '%" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                        ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    End If
                Else
                    Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%'  or code like '%" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                End If
            Case "με κωδικό"
                If ΕνεργοποιημένοςΤιμοκατάλογος() = "Ναί" Then
                    Me.ProdBindingSource.Filter = "(code like '%" & ΚείμενοΓιαΦίλτρο() & "%') and CustCode ='" & FrmCust.ΚωδικόςΠελάτη() & "'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    If ΠλήθοςΕιδών = 0 Then
                        Me.ProdBindingSource.Filter = "(code like '%" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                        ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    End If
                Else
                    Me.ProdBindingSource.Filter = "(code like '%" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                End If
            Case "με περιγραφή"
                If ΕνεργοποιημένοςΤιμοκατάλογος() = "Ναί" Then
                    Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%') and CustCode ='" & FrmCust.ΚωδικόςΠελάτη() & "'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    If ΠλήθοςΕιδών = 0 Then
                        Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                        ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    End If
                Else
                    Me.ProdBindingSource.Filter = "(desc like '%" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                End If
            Case "ξεκινάει ο κωδικός"
                If ΕνεργοποιημένοςΤιμοκατάλογος() = "Ναί" Then
                    Me.ProdBindingSource.Filter = "(code like '" & ΚείμενοΓιαΦίλτρο() & "%') and CustCode ='" & FrmCust.ΚωδικόςΠελάτη() & "'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    If ΠλήθοςΕιδών = 0 Then
                        Me.ProdBindingSource.Filter = "(code like '" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                        ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    End If
                Else
                    Me.ProdBindingSource.Filter = "(code like '" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                End If
            Case "ξεκινάει η περιγραφή"
                If ΕνεργοποιημένοςΤιμοκατάλογος() = "Ναί" Then
                    Me.ProdBindingSource.Filter = "(desc like '" & ΚείμενοΓιαΦίλτρο() & "%') and CustCode ='" & FrmCust.ΚωδικόςΠελάτη() & "'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    If ΠλήθοςΕιδών = 0 Then
                        Me.ProdBindingSource.Filter = "(desc like '" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                        ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                    End If
                Else
                    Me.ProdBindingSource.Filter = "(desc like '" & ΚείμενοΓιαΦίλτρο() & "%')  and CustCode ='0'"
                    ΠλήθοςΕιδών = Me.ProdBindingSource.Count
                End If
        End Select

        Me.TextBox1.BackColor = Color.White
        ' Exactly one remaining row opens FrmProdΕπιλεγμένο without Enter; the count is checked
        ' even when no mode matched and the filter stayed as it was.
        If Me.ProdBindingSource.Count = 1 Then
            ΚουμπίΕπιλογήςΕίδουςΠατήθηκε()
        End If
    End Sub

    Private Sub ProdDataGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ProdDataGrid.KeyPress
        ' Enter in the grid picks the current row, as in the search box.
        If e.KeyChar = ControlChars.Cr Then
            ΚουμπίΕπιλογήςΕίδουςΠατήθηκε()
        End If
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        Dim file As System.IO.StreamWriter
        ' The file is overwritten with the single line (append False) before the field is updated,
        ' so a failed write keeps the old cached mode.
        file = New System.IO.StreamWriter("\iPocket\TrAnazht.txt", False)
        file.WriteLine(ComboBox1.Text)
        file.Flush()
        file.Close()
        ΤρόποςΑναζήτησηςΕίδους = Me.ComboBox1.Text
    End Sub
    ''' <summary>
    ''' Returns the first line of TrAnazht.txt, or "μεικτός" on any failure; an empty file gives
    ''' Nothing, which matches no search mode.
    ''' </summary>
    Public Function ΠροεπιλεγμένοςΤρόποςΑναζήτησης() As String
        Dim Ρύθμιση As String = ""
        Try
            Dim file As System.IO.StreamReader
            file = New System.IO.StreamReader("\iPocket\TrAnazht.txt")
            Ρύθμιση = file.ReadLine()
            file.Close()
        Catch ex As Exception
            Ρύθμιση = "μεικτός"
        End Try
        Return Ρύθμιση
    End Function
    ''' <summary>
    ''' Reads EnerTimok.txt in the same way as ΠροεπιλεγμένοςΤρόποςΑναζήτησης. Only the exact text
    ''' "Ναί" enables customer-specific filtering, so the fallback or an empty file both leave it
    ''' off.
    ''' </summary>
    Public Function ΕνεργοποιημένοςΤιμοκατάλογος() As String
        Dim Ρύθμιση As String = ""
        Try
            Dim file As System.IO.StreamReader
            file = New System.IO.StreamReader("\iPocket\EnerTimok.txt")
            Ρύθμιση = file.ReadLine()
            file.Close()
        Catch ex As Exception
            Ρύθμιση = "μεικτός"
        End Try
        Return Ρύθμιση
    End Function

    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        Dim file As System.IO.StreamWriter
        ' Nothing is cached here; ΕνεργοποιημένοςΤιμοκατάλογος rereads this file whenever a filter
        ' is built.
        file = New System.IO.StreamWriter("\iPocket\EnerTimok.txt", False)
        file.WriteLine(ComboBox2.Text)
        file.Flush()
        file.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

End Class
