' Lists documents in a grid that is filled from the table adapter on load and again on every
' activation. A row click stores the row index and the header id read from column 11. Each action
' button re-runs that click handler first and stops when the id is 0. The modify routine opens the
' customer, address, document and detail forms filtered to the selected row. The print and cancel
' buttons ask for confirmation, run that same setup, and then call the detail form's invoice
' routine with different first flags.
Imports iPocket.iPocketDataSetUtil
Public Class FrmΛίσταΠαραστατικών
    ''' <summary>
    ''' The grid's current row and its document's header id, read when a row is clicked and again
    ''' when an action starts. A row without a document, as in an empty list, gives header id 0.
    ''' </summary>
    Dim MyIdHeader As Integer = 0
    Dim MyCurrentRow As Integer = 0

    Private Sub FrmΛίσταΠαραστατικών_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Refilling on each activation reloads the list whenever the form comes back to the front,
        ' for example after the details form was used.
        Me.ΛίσταΠαραστατικώνTableAdapter.Fill(Me.IPocketDataSet.ΛίσταΠαραστατικών)
    End Sub

    Private Sub FrmΛίσταΠαραστατικών_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ΠλέγμαΧωρίςΠληκτρολόγηση(ΛίσταΠαραστατικώνDataGrid)
        ' Only the load fill sits behind the run-time check; the Activated handler fills without
        ' it.
        If DesignerUtil.IsRunTime Then
            Me.ΛίσταΠαραστατικώνTableAdapter.Fill(Me.IPocketDataSet.ΛίσταΠαραστατικών)
        End If
    End Sub

    Private Sub ΛίσταΠαραστατικώνDataGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ΛίσταΠαραστατικώνDataGrid.Click
        MyCurrentRow = Me.ΛίσταΠαραστατικώνDataGrid.CurrentRowIndex
        Try
            ' A failed read, such as an out-of-range row or an empty cell, falls to the catch and
            ' gives 0, which every action handler treats as no document.
            MyIdHeader = ΛίσταΠαραστατικώνDataGrid.Item(Me.ΛίσταΠαραστατικώνDataGrid.CurrentRowIndex, 11)
        Catch ex As Exception
            MyIdHeader = 0
        End Try
    End Sub

    Private Sub ΜεταβολήΠαραστατικού()

        ' Grid columns are read by fixed index: 4 for the customer code, 12 for the address id and
        ' 0 for the document code, so reordering grid columns changes what gets filtered.
        Dim CustCode As String = Me.ΛίσταΠαραστατικώνDataGrid.Item(MyCurrentRow, 4)

        FrmCust.Show()
        ΒάλεΦίλτρο(FrmCust.CustBindingSource, "Code='" & CustCode & "'")

        Dim idAddr As Integer
        Try
            idAddr = Me.ΛίσταΠαραστατικώνDataGrid.Item(MyCurrentRow, 12)
            frmCustAddrs.Show()
            frmCustAddrs.CustAddrsBindingSource.Filter = "id=" & idAddr
        Catch
            ' When column 12 cannot be read, the address form is not shown here and its filter is
            ' set to id 999999.
            frmCustAddrs.CustAddrsBindingSource.Filter = "id=" & 999999
        End Try

        Dim ParCode As String = Me.ΛίσταΠαραστατικώνDataGrid.Item(MyCurrentRow, 0)
        FrmParast.Show()
        FrmParast.ParastBindingSource.Filter = "Code='" & ParCode & "'"

        FrmDetails.Show()

        ' MyIdHeader must already hold the selected row's id; each caller runs the click handler
        ' and checks for 0 before calling this routine.
        FrmDetails.ΔείξεΤιςΓραμμέςΤουΠαραστατικού(MyIdHeader)
        FrmDetails.IdTextBox1.Text = MyIdHeader

        FrmDetails.TabControl1.SelectedIndex = 3
        'Με τον Selected Index ανοίγει στην ενεργή σελίδα τις τελικές καταστάσεις

        'Το εικονίδιο για το άνοιγμα της σελίδας με την διάθεση ενεργειών
        ' στο αρχικό σχήμα είναι το PictureBox1
        FrmDetails.PictureBox1.Visible = False
        ' PictureBox4 copies PictureBox1's position and size, so it takes the place of the hidden
        ' icon.
        FrmDetails.PictureBox4.Top = FrmDetails.PictureBox1.Top
        FrmDetails.PictureBox4.Left = FrmDetails.PictureBox1.Left
        FrmDetails.PictureBox4.Width = FrmDetails.PictureBox1.Width
        FrmDetails.PictureBox4.Height = FrmDetails.PictureBox1.Height
        FrmDetails.PictureBox4.Visible = True
        FrmDetails.TabPage1.Hide()
        FrmDetails.PictureBox3.Visible = True
        FrmDetails.PictureBox2.Visible = False

        FrmDetails.ΕνημέρωσηΣυνόλων()

    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ΛίσταΠαραστατικώνDataGrid_Click(sender, e)
        ' The selection is re-read so the action uses the row that is current now, not one stored
        ' earlier.
        If MyIdHeader = 0 Then Exit Sub
        ΜεταβολήΠαραστατικού()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Me.Hide()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ΛίσταΠαραστατικώνDataGrid_Click(sender, e)
        If MyIdHeader = 0 Then Exit Sub
        If MsgBox("Να γίνει η εκτύπωση;", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ΜεταβολήΠαραστατικού()
            FrmDetails.ΔημιουργίαΤουInvoiceTXTκαιΕκτύπωσήΤου(False, True)
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ΛίσταΠαραστατικώνDataGrid_Click(sender, e)
        If MyIdHeader = 0 Then Exit Sub
        If MsgBox("Να εκδοθεί το ακυρωτικό;", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ΜεταβολήΠαραστατικού()
            ' This call is the same as the print path except that its first argument is True.
            FrmDetails.ΔημιουργίαΤουInvoiceTXTκαιΕκτύπωσήΤου(True, True)
        End If
    End Sub

End Class
