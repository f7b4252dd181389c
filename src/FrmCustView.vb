' A customer lookup form fills the Cust table once on load, then narrows the bound grid to rows
' whose Name or TaxNo contains the search text. Each activation empties the text and reapplies the
' filter. The picture hides the form rather than closing it.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Data

Partial Public Class FrmCustView
    Private Sub FrmCustView_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Cursor.Current = Cursors.WaitCursor
        TextBox1.Text = ""
        ΕύρεσηΠελάτη()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keys pressed at form level send focus back to the search box.
    ''' </summary>
    Private Sub FrmCustView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        TextBox1.Focus()
    End Sub

    Private Sub FrmCustView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ΠλέγμαΧωρίςΠληκτρολόγηση(CustDataGrid, TextBox1)
        If iPocketDataSetUtil.DesignerUtil.IsRunTime Then
            Me.CustTableAdapter.Fill(Me.IPocketDataSet.Cust)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Cursor.Current = Cursors.WaitCursor
        ΕύρεσηΠελάτη()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ΕύρεσηΠελάτη()
        Try
            '--- using Dataset and binding source
            Dim search As String = ΚείμενοΓιαLike(TextBox1.Text)
            ' The text passes through ΚείμενοΓιαLike before going between the wildcards. If it
            ' comes back as ab, the filter becomes Name like '%ab%' or TaxNo like '%ab%'.
            CustBindingSource.Filter = "Name like '%" & search & "%' or TaxNo like '%" & search & "%'"

            CustDataGrid.Focus()

        Catch exc As Exception
            MsgBox(exc.ToString)
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Hiding keeps the filled dataset, so a later activation filters it again without
        ' refilling.
        Me.Hide()
    End Sub

End Class
