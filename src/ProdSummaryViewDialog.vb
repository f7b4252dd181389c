''' <summary>
''' Shows one record of a caller's list in a single shared form, hiding any control whose bound
''' Visible field is null. The constructor hooks those bindings after designer setup. Instance
''' creates and binds the form on first use, then on every call copies the caller's position and
''' scrolls back to the top. Up and Down keys scroll the form, and the edit menu item only hides it
''' so it can be reused.
''' </summary>
Public Class ProdSummaryViewDialog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        AttachVisibilityBindings(Controls)

    End Sub
    ''' <summary>
    ''' Walks only the given collection, not the children of containers, and stops each hooked
    ''' binding from writing visibility back to the data source.
    ''' </summary>
    Public Sub AttachVisibilityBindings(ByVal controls As Control.ControlCollection)
        Dim ctl As Control
        For i As Integer = 0 To controls.Count - 1
            ctl = controls(i)
            If Not ctl.DataBindings("Visible") Is Nothing Then
                AddHandler ctl.DataBindings("Visible").Format, AddressOf Visibility_Format
                ctl.DataBindings("Visible").DataSourceUpdateMode = DataSourceUpdateMode.Never
            End If
        Next
    End Sub
    ''' <summary>
    ''' Only DBNull hides the control; any other value, even False or zero, shows it.
    ''' </summary>
    Public Sub Visibility_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        If e.Value Is DBNull.Value Then
            e.Value = False
        Else
            e.Value = True
        End If
    End Sub
    Private Shared defaultInstance As ProdSummaryViewDialog


    Public Shared Function Instance(ByVal bindingSource As BindingSource) As ProdSummaryViewDialog
        Cursor.Current = Cursors.WaitCursor


        If defaultInstance Is Nothing Then

            defaultInstance = New ProdSummaryViewDialog()


            ' Bound on the first call only; later callers must pass the same list, since only
            ' Position is copied.
            ' Shown over the caller's own list, which takes this source's filter, so the caller's
            ' filter is set here first.
            defaultInstance.ProdBindingSource.Filter = bindingSource.Filter
            defaultInstance.ProdBindingSource.DataSource = bindingSource.List

        End If
        defaultInstance.AutoScrollPosition = New System.Drawing.Point(0, 0)
        defaultInstance.ProdBindingSource.Position = bindingSource.Position
        Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function
    Private Sub ProdSummaryViewDialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
            ' The getter returns a negative offset, so negating it gives the current scroll; when
            ' scrolled down 40 pixels, Up sets 24.
            Me.AutoScrollPosition = New System.Drawing.Point(0, -Me.AutoScrollPosition.Y - 16)
            e.Handled = True
        End If

        If e.KeyCode = Keys.Down Then
            Me.AutoScrollPosition = New System.Drawing.Point(0, -Me.AutoScrollPosition.Y + 16)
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

    Private Sub EditMenuItemMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditMenuItemMenuItem.Click
        ' Hides rather than closes, so the form held in defaultInstance stays usable for the next
        ' Instance call.
        Me.Hide()
    End Sub
End Class
