''' <summary>
''' Shows a customer's addresses from the CustAddrs table in a grid and lets other forms read the
''' selected row's fields. Load passes the grid to ΠλέγμαΧωρίςΠληκτρολόγηση and then fills the
''' dataset. Each accessor reads one column of the current row and falls back to FrmCust's
''' accounting address or city if the read throws. Enter on the form or the grid, or a click on
''' PictureBox1, shows FrmParast, while PictureBox3 hides this form.
''' </summary>
Public Class frmCustAddrs
    Public ΠλήθοςΔιευθύνσεων As Integer = 0

    Private Sub frmCustAddrs_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter (ControlChars.Cr) proceeds like the next button.
        If e.KeyChar = ControlChars.Cr Then
            Επόμενο()
        End If
    End Sub

    Private Sub frmCustAddrs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ΠλέγμαΧωρίςΠληκτρολόγηση(CustAddrsDataGrid)
        If iPocketDataSetUtil.DesignerUtil.IsRunTime Then

        End If
        ' Loads the rows returned by the adapter's fill query into IPocketDataSet.CustAddrs.
        Me.CustAddrsTableAdapter.Fill(Me.IPocketDataSet.CustAddrs)

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Converts column 7 of the current row to an integer, so a cell holding "15" gives 15; a
    ''' missing row or a non-numeric cell makes it return 0.
    ''' </summary>
    Public Function ΚωδικόςΠελάτηΔιεύθυνσηΕπιλεγμένηID() As Integer
        Dim i As Integer = Me.CustAddrsDataGrid.CurrentRowIndex
        Try
            ΚωδικόςΠελάτηΔιεύθυνσηΕπιλεγμένηID = CInt(CustAddrsDataGrid.Item(i, 7).ToString)
        Catch ex As Exception
            ΚωδικόςΠελάτηΔιεύθυνσηΕπιλεγμένηID = 0
        End Try
    End Function

    Public Function ΠελάτηΔιεύθυνσηΕπιλεγμένη() As String
        Try
            Dim i As Integer = Me.CustAddrsDataGrid.CurrentRowIndex
            ΠελάτηΔιεύθυνσηΕπιλεγμένη = Me.CustAddrsDataGrid.Item(i, 1).ToString
        Catch ex As Exception
            ΠελάτηΔιεύθυνσηΕπιλεγμένη = FrmCust.ΔιεύθυνσηΛογιστηρίου & ", " & FrmCust.ΠόληΛογιστηρίου
        End Try
    End Function

    Public Function ΠελάτηΤίτλοςΔιεύθυνσηςΕπιλεγμένης() As String
        Try
            Dim i As Integer = Me.CustAddrsDataGrid.CurrentRowIndex
            ΠελάτηΤίτλοςΔιεύθυνσηςΕπιλεγμένης = Me.CustAddrsDataGrid.Item(i, 0).ToString
        Catch ex As Exception
            ΠελάτηΤίτλοςΔιεύθυνσηςΕπιλεγμένης = FrmCust.ΔιεύθυνσηΛογιστηρίου & ", " & FrmCust.ΠόληΛογιστηρίου
        End Try
    End Function

    Public Function ΠελάτηΠόληΕπιλεγμένης() As String
        Try
            Dim i As Integer = Me.CustAddrsDataGrid.CurrentRowIndex
            ΠελάτηΠόληΕπιλεγμένης = Me.CustAddrsDataGrid.Item(i, 2).ToString
        Catch ex As Exception
            ΠελάτηΠόληΕπιλεγμένης = FrmCust.ΠόληΛογιστηρίου
        End Try
    End Function

    Private Shared Sub Επόμενο()
        ' The wait cursor covers only the Show call and is reset as soon as Show returns.
        Cursor.Current = Cursors.WaitCursor
        FrmParast.Show()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Επόμενο()
    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.Hide()
    End Sub

    Private Sub CustAddrsDataGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CustAddrsDataGrid.KeyPress
        ' Gives Enter in the grid the same effect as the form's Enter handler.
        If e.KeyChar = ControlChars.Cr Then
            Επόμενο()
        End If
    End Sub
End Class
