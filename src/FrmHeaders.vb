''' <summary>
''' Shows the Headers table in a grid and reloads it from the database through HeadersTableAdapter
''' each time the form is activated, so rows saved elsewhere appear whenever it is brought back. The
''' form is hidden, not closed, so the same instance can be reshown. PictureBox1 hides it at once,
''' and PictureBox2 hides it after a yes/no print question.
''' </summary>
Public Class FrmHeaders

    Private Sub FrmHeaders_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.HeadersTableAdapter.Fill(Me.IPocketDataSet.Headers)

    End Sub

    Private Sub FrmHeaders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If iPocketDataSetUtil.DesignerUtil.IsRunTime() Then
        End If

    End Sub

    Private Sub HeadersDataGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HeadersDataGrid.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Hide()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If MsgBox("Να εκτυπωθεί;", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
        End If
        Me.Hide()
    End Sub
End Class
