''' <summary>
''' The handheld's grids take no typing. Under Mono a DataGrid opens an editor on its current cell,
''' which takes the focus and the keys, writes them into the row, and its Enter only moves the row.
''' </summary>
Module Grids
    ''' <summary>
    ''' Keeps the grid's cell editors hidden, so that they take neither the focus nor the keys, lets
    ''' Enter reach the grid's and the form's key handlers, and sends a character typed on the grid
    ''' to the search box, when the screen has one.
    ''' </summary>
    Public Sub ΠλέγμαΧωρίςΠληκτρολόγηση(ByVal Πλέγμα As DataGrid, Optional ByVal Αναζήτηση As TextBox = Nothing)
        For Each Στήλη As DataGridTextBoxColumn In Πλέγμα.TableStyles(0).GridColumnStyles
            AddHandler Στήλη.TextBox.VisibleChanged, Sub(sender As Object, e As EventArgs) CType(sender, TextBox).Visible = False
        Next
        AddHandler Πλέγμα.PreviewKeyDown, Sub(sender As Object, e As PreviewKeyDownEventArgs) e.IsInputKey = (e.KeyCode = Keys.Enter)
        If Αναζήτηση IsNot Nothing Then
            AddHandler Πλέγμα.KeyPress, Sub(sender As Object, e As KeyPressEventArgs)
                                            If Not Char.IsControl(e.KeyChar) Then Αναζήτηση.SelectedText = e.KeyChar
                                        End Sub
        End If
    End Sub

    ''' <summary>
    ''' Sets a list's filter. Under Mono a filter that leaves the current position past the end of
    ''' the list makes the grid and the bound fields stop following the rows, so they are held while
    ''' it changes and then refreshed from the row that is current after it.
    ''' </summary>
    Sub ΒάλεΦίλτρο(ByVal Λίστα As BindingSource, ByVal Φίλτρο As String)
        Λίστα.SuspendBinding()
        Λίστα.Filter = Φίλτρο
        Λίστα.ResumeBinding()
        Λίστα.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Typed text for a filter's like pattern: quotes are doubled, and *, %, [ and ] stand in
    ''' brackets, so they are searched as typed (a wildcard inside a pattern makes the filter throw).
    ''' </summary>
    Function ΚείμενοΓιαLike(ByVal Κείμενο As String) As String
        Return Text.RegularExpressions.Regex.Replace(Κείμενο.Replace("'", "''"), "[\[\]*%]", "[$0]")
    End Function
End Module
