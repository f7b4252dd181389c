' Lets the user search products: at run time the load fills the Prod table, and the button filters
' the grid by description or code.
Imports System.Data.SqlServerCe
Public Class FrmProdView
    Public ΠλήθοςΕιδών As Integer = 0

#Region "procs"

    Private Sub FrmProdView_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub
#End Region

    Private Sub FrmProdView_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Any key that reaches the form moves focus to the search box, so the typing goes into the
        ' filter text.
        TextBox1.Focus()
    End Sub

    Private Sub FrmProdView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ΠλέγμαΧωρίςΠληκτρολόγηση(ProdDataGrid, TextBox1)
        If iPocketDataSetUtil.DesignerUtil.IsRunTime Then

            ProdTableAdapter.FillByΚωδΠελάτηOXI_0(IPocketDataSet.Prod, "0")
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ΕύρεσηΕίδους()
    End Sub

    Private Sub ΕύρεσηΕίδους()
        ' Doubling quotes stops an apostrophe from ending the filter literal; % and * are searched
        ' as typed.
        Dim κείμενο As String = ΚείμενοΓιαLike(TextBox1.Text)
        ' Typing ab gives (desc like '%ab%' or code like '%ab%') and CustCode ='0'. An empty box
        ' matches every row whose CustCode is '0'.
        Me.ProdBindingSource.Filter = "(desc like '%" & κείμενο & "%' or code like '%" & κείμενο & "%') and CustCode ='0'"
        ProdDataGrid.Focus()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Hide only makes the form invisible without disposing it, so its data set and filter
        ' remain for the next Show.
        Me.Hide()
    End Sub
End Class
