Imports System.ComponentModel

Public Class CustEditViewDialog
    Private Shared defaultInstance As CustEditViewDialog

    Public Shared Function Instance(ByVal bindingSource As BindingSource) As CustEditViewDialog
        Cursor.Current = Cursors.WaitCursor
        If defaultInstance Is Nothing Then
            defaultInstance = New CustEditViewDialog
            ' Bound once only; later calls keep this first list and copy just the caller's
            ' Position.
            ' Shown over the caller's own list, which takes this source's filter, so the caller's
            ' filter is set here first.
            defaultInstance.CustBindingSource.Filter = bindingSource.Filter
            defaultInstance.CustBindingSource.DataSource = bindingSource.List
        End If
        defaultInstance.CodeTextBox.Focus()
        defaultInstance.AutoScrollPosition = New Point(0, 0)
        defaultInstance.CustBindingSource.Position = bindingSource.Position
        Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function

    Private Sub CustEditViewDialog_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Commits pending text box edits to the current row before the dialog is reused.
        CustBindingSource.EndEdit()
    End Sub
End Class
