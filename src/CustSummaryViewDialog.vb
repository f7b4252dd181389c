Public Class CustSummaryViewDialog
    Inherits System.Windows.Forms.Form


    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Attach databindings that toggle visibility of controls when there is no data
        ' to appear in them.
        AttachVisibilityBindings(Controls)
    End Sub

    ' Attach Visibility_Format method to all controls in a collection
    Public Sub AttachVisibilityBindings(ByVal controls As Control.ControlCollection)
        Dim i As Integer
        For i = 0 To controls.Count - 1
            If Not controls(i).DataBindings.Item("Visible") Is Nothing Then
                AddHandler controls(i).DataBindings.Item("Visible").Format, AddressOf Visibility_Format
                ' Never stops the Boolean from Visibility_Format being written back into the
                ' customer column.
                controls(i).DataBindings.Item("Visible").DataSourceUpdateMode = DataSourceUpdateMode.Never
            End If
        Next i
    End Sub


    ' Callback method that toggles the visibility of a control according to whether
    ' data is available.
    Public Sub Visibility_Format(ByVal sender As Object, ByVal e As ConvertEventArgs)

        ' Check whether the value is equal to DBNull.Value.
        If e.Value Is DBNull.Value Then
            ' Only DBNull hides the control; an empty string or zero still shows.
            e.Value = False
        Else
            e.Value = True
        End If
    End Sub

#Region "Public instance members"
    Public Shared Function Instance(ByVal bindingSource As BindingSource) As CustSummaryViewDialog
        Cursor.Current = Cursors.WaitCursor
        If defaultInstance Is Nothing Then
            defaultInstance = New CustSummaryViewDialog()
            ' The data source is attached only on first creation; later calls just move the
            ' position.
            ' Shown over the caller's own list, which takes this source's filter, so the caller's
            ' filter is set here first.
            defaultInstance.CustBindingSource.Filter = bindingSource.Filter
            defaultInstance.CustBindingSource.DataSource = bindingSource.List
        End If
        defaultInstance.AutoScrollPosition = New Point(0, 0)
        defaultInstance.CustBindingSource.Position = bindingSource.Position
        Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function

#End Region

#Region "Private member variables"

    Private Shared defaultInstance As CustSummaryViewDialog
#End Region

#Region "Private utility methods"

    Private Sub EditMenuItemMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditMenuItemMenuItem.Click
        Dim myCustEditViewDialog As CustEditViewDialog
        myCustEditViewDialog = CustEditViewDialog.Instance(CustBindingSource)
        myCustEditViewDialog.Show()
        ' Hide, not Close, keeps the shared instance usable for the next call.
        Hide()
    End Sub


#End Region

    Private Sub CustSummaryViewDialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
            ' AutoScrollPosition reads back negative, so negating it gives the current offset;
            ' scrolled 48 down reads -48 and this sets 32.
            AutoScrollPosition = New Point(0, -AutoScrollPosition.Y - 16)
            e.Handled = True
        End If
        If e.KeyCode = Keys.Down Then
            AutoScrollPosition = New Point(0, -AutoScrollPosition.Y + 16)
            e.Handled = True
        End If

        If e.KeyCode = Keys.Up Then
        End If
        If e.KeyCode = Keys.Down Then
        End If
        If e.KeyCode = Keys.Left Then
        End If
        If e.KeyCode = Keys.Right Then
        End If
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub

End Class
