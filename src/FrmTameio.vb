''' <summary>
''' Displays the Ταμείο table, reloading it on each activation and hiding rather than closing the
''' form when PictureBox1 is clicked.
''' </summary>
Public Class FrmTameio

    Private Sub FrmTameio_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        Cursor.Current = Cursors.WaitCursor
        ΤαμείοTableAdapter.Fill(IPocketDataSet.Ταμείο)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub FrmTameio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If iPocketDataSetUtil.DesignerUtil.IsRunTime Then


        End If

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Hiding keeps the instance, so showing it again raises Activated and refills the table.
        Me.Hide()
    End Sub
End Class
