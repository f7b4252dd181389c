''' <summary>
''' A customer-picking form that loads the Cust and CustAddrs tables, narrows the customer list as
''' text is typed or searched, and shows the chosen customer's details in Label2. Arrow keys move
''' CustBindingSource while typing stays in TextBox1, and PositionChanged keeps Label2 in step.
''' Every public getter reads a cell of the grid's current row by fixed column index, so all of them
''' depend on CustDataGrid.CurrentRowIndex. Enter or PictureBox1 continues to frmCustAddrs filtered
''' to the current code, or to FrmParast when that customer has no address rows.
''' </summary>
Public Class FrmCust
    Private Sub FrmCust_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated  'Συμβαίνει όταν ενεργοποιείται το form
        ' Clearing the text before searching makes ΕύρεσηΠελάτη build its patterns from empty
        ' text, so each field is matched against '%%' and the list is widened again each time the
        ' form comes back.
        TextBox1.Text = ""
        ΕύρεσηΠελάτη()
    End Sub
    Private Sub FrmCust_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus 'Συμβαίνει όταν παίρνει focus
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub FrmCust_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Focus goes to the grid only while the binding source moves and then returns to TextBox1,
        ' so typing keeps feeding the filter. The label is rewritten once more after every case.
        Select Case (e.KeyData)
            Case Keys.Down
                CustDataGrid.Focus()
                Me.CustBindingSource.MoveNext()
                TextBox1.Focus()
            Case Keys.Up
                CustDataGrid.Focus()
                Me.CustBindingSource.MovePrevious()
                TextBox1.Focus()
            Case Keys.Enter
                Επόμενο()
            Case Else
                ΓράψεΣτοLabel2ΤαΣτοιχείαΠελάτη()
                TextBox1.Focus()
        End Select
        ΓράψεΣτοLabel2ΤαΣτοιχείαΠελάτη()
    End Sub
    Private Sub FrmCust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WindowState = FormWindowState.Maximized
        ΠλέγμαΧωρίςΠληκτρολόγηση(CustDataGrid, TextBox1)
        ' The table adapters fill only at run time, so the designer can open the form without a
        ' database.
        If iPocket.iPocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.CustTableAdapter.Fill(Me.IPocketDataSet.Cust)
            Me.CustAddrsTableAdapter.Fill(Me.IPocketDataSet.CustAddrs)
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub NewMenuItemMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The new row is added before the dialog is created, so the edit dialog opens on that new,
        ' current row of the shared binding source.
        Me.CustBindingSource.AddNew()
        Dim dialog As CustEditViewDialog = CustEditViewDialog.Instance(Me.CustBindingSource)
        dialog.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ΕύρεσηΠελάτη()
    End Sub
    Private Sub ΕύρεσηΠελάτη()
        Try
            ' Quotes are doubled and wildcards bracketed, so typed text such as O'M or 5*0 cannot
            ' break the filter expression. This search does not match on Code, unlike the typing
            ' filter below.
            ΒάλεΦίλτρο(CustBindingSource, "Name like '%" & ΚείμενοΓιαLike(TextBox1.Text) & "%' or TaxNo like '%" & ΚείμενοΓιαLike(TextBox1.Text) & "%'")
            ' Focus moves to the grid so the matches can be browsed at once.
            CustDataGrid.Focus()
        Catch ex As Exception
            ' The full exception text is shown, including the stack trace.
            MsgBox(ex.ToString)
        End Try
    End Sub
    Public Function ΚωδικόςΠελάτη() As String
        ' On any failure, such as no current row, the code comes back as "", which Επόμενο uses to
        ' stop.
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        Try
            ΚωδικόςΠελάτη = CustDataGrid.Item(CurrentRowIndex, 0).ToString
        Catch ex As Exception
            ΚωδικόςΠελάτη = ""
        End Try
    End Function
    Public Function ΕπωνυμίαΠελάτη() As String
        ' From here to ΔΟΥ the getters have no Try, so a missing row raises to the caller. Columns
        ' read are 1, 4, 2, 3, 8, 11, 9 and 10 in that order.
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        ΕπωνυμίαΠελάτη = CustDataGrid.Item(CurrentRowIndex, 1).ToString
    End Function
    Public Function ΚωδικόςΤρόπουΠληρωμής() As String
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        ΚωδικόςΤρόπουΠληρωμής = CustDataGrid.Item(CurrentRowIndex, 4).ToString
    End Function
    Public Function ΔιεύθυνσηΛογιστηρίου() As String
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        ΔιεύθυνσηΛογιστηρίου = CustDataGrid.Item(CurrentRowIndex, 2).ToString
    End Function
    Public Function ΠόληΛογιστηρίου() As String
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        ΠόληΛογιστηρίου = CustDataGrid.Item(CurrentRowIndex, 3).ToString
    End Function
    Public Function ΑΦΜ() As String
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        ΑΦΜ = CustDataGrid.Item(CurrentRowIndex, 8).ToString
    End Function
    Public Function Επάγγελμα() As String
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        Επάγγελμα = CustDataGrid.Item(CurrentRowIndex, 11).ToString
    End Function
    Public Function Τηλέφωνο() As String
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        Τηλέφωνο = CustDataGrid.Item(CurrentRowIndex, 9).ToString
    End Function
    Public Function ΔΟΥ() As String
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        ΔΟΥ = CustDataGrid.Item(CurrentRowIndex, 10).ToString
    End Function
    Public Property Υπόλοιπο() As Double
        Get
            Try
                ' The cell text is converted to Double implicitly; text that cannot convert falls
                ' to the Catch and gives 0. The setter writes only to ΥπόλοιποTextBox, so a value
                ' set is not read back here.
                Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
                Υπόλοιπο = CustDataGrid.Item(CurrentRowIndex, 5).ToString
            Catch ex As Exception
                Υπόλοιπο = 0
            End Try
        End Get
        Set(ByVal Value As Double)
            ΥπόλοιποTextBox.Text = Value
        End Set
    End Property
    Public Function Πλαφόν() As Double
        Try
            Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
            Πλαφόν = CustDataGrid.Item(CurrentRowIndex, 6).ToString
        Catch ex As Exception
            Πλαφόν = 0
        End Try
    End Function
    Public Function ΕλεγχοςΠλαφόν() As Integer
        Try
            ' Column 7 is read as a number and picks the branch in ΕλεύθεροΥπόλοιπο and
            ' ΜήνυμαΠλαφόν; a cell that cannot convert gives 0.
            Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
            ΕλεγχοςΠλαφόν = CustDataGrid.Item(CurrentRowIndex, 7).ToString
        Catch ex As Exception
            ΕλεγχοςΠλαφόν = 0
        End Try
    End Function
    Public Function ΕλεύθεροΥπόλοιπο() As Double
        Try
            ' With flag 1 or 2 the result is Πλαφόν minus Υπόλοιπο, e.g. 500 - 320 = 180. Flag 0
            ' or any error gives 99999, and any other flag leaves the Double at its default 0.
            Select Case ΕλεγχοςΠλαφόν()
                Case 0
                    ΕλεύθεροΥπόλοιπο = 99999
                Case 1
                    ΕλεύθεροΥπόλοιπο = (Πλαφόν() - Υπόλοιπο)
                Case 2
                    ΕλεύθεροΥπόλοιπο = (Πλαφόν() - Υπόλοιπο)
            End Select
        Catch ex As Exception
            ΕλεύθεροΥπόλοιπο = 99999
        End Try
    End Function
    Public Function ΜήνυμαΠλαφόν() As String
        Try
            ' A warning is returned only when the balance has reached or passed the limit, so
            ' limit 1000 with balance 1000 warns and balance 999 does not. Flag 2 gives the longer
            ' message.
            Select Case ΕλεγχοςΠλαφόν()
                Case 0
                    ΜήνυμαΠλαφόν = ""
                Case 1
                    If Πλαφόν() <= Υπόλοιπο Then ΜήνυμαΠλαφόν = "Προσοχή υπέρβαση πλαφόν" Else ΜήνυμαΠλαφόν = ""
                Case 2
                    If Πλαφόν() <= Υπόλοιπο Then ΜήνυμαΠλαφόν = "Προσοχή υπέρβαση πλαφόν. Δεν επιτρέπεται η έκδοση παραστατικών." Else ΜήνυμαΠλαφόν = ""
                Case Else
                    ' Any flag other than 0 to 2 disables PictureBox1, whose click runs Επόμενο,
                    ' and leaves the String result as Nothing.
                    PictureBox1.Enabled = False
            End Select
        Catch ex As Exception
            ΜήνυμαΠλαφόν = ""
        End Try
    End Function
    Private Sub Επόμενο()
        ' With no customer in the list there is nothing to go on with.
        If ΚωδικόςΠελάτη() = "" Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        frmCustAddrs.Show()
        ' The filter must be set before the count is read, so the count holds only this customer's
        ' address rows.
        frmCustAddrs.CustAddrsBindingSource.Filter = "CustCode='" & ΚωδικόςΠελάτη() & "'"
        frmCustAddrs.ΠλήθοςΔιευθύνσεων = frmCustAddrs.CustAddrsBindingSource.Count
        ' A customer with no address rows goes straight to FrmParast, with frmCustAddrs already
        ' shown.
        If frmCustAddrs.ΠλήθοςΔιευθύνσεων = 0 Then FrmParast.Show()
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Επόμενο()
    End Sub
    Private Sub Προηγούμενο()
        ' This form is only hidden, so it keeps its filter and position for the next time it is
        ' shown.
        Me.Hide()
        Form1.Show()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Προηγούμενο()
    End Sub
    Private Sub Εμφάνιση()
        Dim dialog As CustSummaryViewDialog = CustSummaryViewDialog.Instance(Me.CustBindingSource)
        dialog.Show()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Εμφάνιση()
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Προηγούμενο()
    End Sub
    Private Sub PictureBox2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Εμφάνιση()
    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Επόμενο()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FrmProdView.Show()
    End Sub
    Private Sub ΓράψεΣτοLabel2ΤαΣτοιχείαΠελάτη()
        Dim CurrentRowIndex As Integer = CustDataGrid.CurrentRowIndex
        ' With no current row, as when the search matches no customer, the label is cleared.
        Try
            ' Label2 is built from columns 1, 2, 3, 8 and 9 joined by ", ", so five cells A to E
            ' give "A, B, C, D, E".
            Label2.Text = CustDataGrid.Item(CurrentRowIndex, 1).ToString
            Label2.Text += ", " & CustDataGrid.Item(CurrentRowIndex, 2).ToString
            Label2.Text += ", " & CustDataGrid.Item(CurrentRowIndex, 3).ToString
            Label2.Text += ", " & CustDataGrid.Item(CurrentRowIndex, 8).ToString
            Label2.Text += ", " & CustDataGrid.Item(CurrentRowIndex, 9).ToString
        Catch ex As Exception
            Label2.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Any move of the current row, whether by arrow keys, filtering or grid clicks, refreshes
    ''' Label2.
    ''' </summary>
    Private Sub CustBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustBindingSource.PositionChanged
        ΓράψεΣτοLabel2ΤαΣτοιχείαΠελάτη()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Typing filters on every change and, unlike the search, also matches on Code. The label
        ' is redrawn because a new filter can change or remove the current row.
        Try
            ΒάλεΦίλτρο(CustBindingSource, "Name like '%" & ΚείμενοΓιαLike(TextBox1.Text) & "%' or TaxNo like '%" & ΚείμενοΓιαLike(TextBox1.Text) & "%' or Code like '%" & ΚείμενοΓιαLike(TextBox1.Text) & "%'")
            ΓράψεΣτοLabel2ΤαΣτοιχείαΠελάτη()
        Catch ex As Exception
            ' A filter that fails to build or apply is reported in full and the previous list
            ' stays in place.
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
