' Shows and edits the lines of one document in DetailsDataGrid, filtered by the header id typed
' into IdTextBox1, and turns them into net, VAT, gross, receipt and new-balance text boxes. Cell
' getters read fixed column indexes from the grid, mostly the current row, and fall back to a
' placeholder value when the read or conversion fails. ΕνημέρωσηΣυνόλων runs after each line is
' added, removed or saved. It fills the total boxes first, then the receipt from
' TextBoxΤρΠληρωμής, then the balance, which reads those boxes plus FrmCust.ΥπόλοιποTextBox.
' PictureBox4.Visible records whether the document has been saved, and the click and key handlers
' branch on it.
Option Explicit On 

Imports System.Data.SqlServerCe
Imports iPocket.iPocketDataSetUtil

Partial Public Class FrmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any exception while reading the cell or converting it to String yields "0", so a DBNull cell
    ''' or a row index outside the grid reads as "0" rather than failing.
    ''' </summary>
    Public Function ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(ByVal ColumnIndex As Integer) As String

        Try

            ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής = DetailsDataGrid.Item(ΕπιλεγμένηΓραμμήGet, ColumnIndex)
        Catch ex As Exception
            ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής = "0"
        End Try


    End Function
    ''' <summary>
    ''' Unlike the current-row getter, a failed read returns "-", which CDbl cannot convert, so this
    ''' result suits display rather than sums.
    ''' </summary>
    Public Function ΠάρεΤιμήΚελιούΓραμμής(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As String

        Try

            ΠάρεΤιμήΚελιούΓραμμής = DetailsDataGrid.Item(RowIndex, ColumnIndex)
        Catch ex As Exception
            ΠάρεΤιμήΚελιούΓραμμής = "-"
        End Try

    End Function


    ''' <summary>
    ''' The result goes straight into Item, so a row index with no row behind it ends in the "0"
    ''' fallback of ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής.
    ''' </summary>
    Public Function ΕπιλεγμένηΓραμμήGet() As Integer
        ΕπιλεγμένηΓραμμήGet = DetailsDataGrid.CurrentRowIndex
    End Function

    ''' <summary>
    ''' Each getter below reads a fixed column index, so the grid's column order must match these
    ''' indices: 0 ProdCode, 1 Descr, 2 Quantity, 3 Price, 4 Discount, 5 Total, 6 TotalVAT, 7
    ''' TotalEND, 8 id, 9 HeaderID, 10 Pay, 11 VATpososto.
    ''' </summary>
    Public Function ΚωδικόςΕπιλεγμένηςΓραμμήςGet() As String
        ΚωδικόςΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(0)
    End Function
    Public Function ΠεριγραφήΕπιλεγμένηςΓραμμήςGet() As String
        ΠεριγραφήΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(1)
    End Function
    Public Function ΠοσότηταΕπιλεγμένηςΓραμμήςGet() As String
        ΠοσότηταΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(2)
    End Function

    Public Function ΤιμήΕπιλεγμένηςΓραμμήςGet() As String
        ΤιμήΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(3)
    End Function

    Public Function ΕκπτωσηΕπιλεγμένηςΓραμμήςGet() As String
        ΕκπτωσηΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(4)
    End Function

    Public Function ΣύνολοΕπιλεγμένηςΓραμμήςGet() As String
        ΣύνολοΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(5)
    End Function

    Public Function idΕπιλεγμένηςΓραμμήςGet() As String
        idΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(8)
    End Function
    Public Function idHeaderΕπιλεγμένηςΓραμμήςGet() As String
        idHeaderΕπιλεγμένηςΓραμμήςGet = ΠάρεΤιμήΚελιούΤρέχουσαςΓραμμής(9)
    End Function


    ''' <summary>
    ''' The text is converted implicitly to Integer, so "12" gives 12, while empty or non-numeric
    ''' text throws and gives 0, the value ΔείξεΤοΠαραστατικό treats as no document.
    ''' </summary>
    Private Function HeaderIDTextBoxGet() As Integer

        Try
            HeaderIDTextBoxGet = Me.IdTextBox1.Text
        Catch ex As Exception
            HeaderIDTextBoxGet = 0
        End Try
    End Function

    Private Sub FrmDetails_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ΔείξεΤοΠαραστατικό()
    End Sub

    ''' <summary>
    ''' Shows the document of the header id in IdTextBox1: its lines, and its customer over the
    ''' totals. A new document calls it as it starts, and a saved line before the totals are counted,
    ''' since under Mono this form is not always activated again when the line screens close.
    ''' </summary>
    Sub ΔείξεΤοΠαραστατικό()
        ' With id 0 the filter is left as it was, but the tab pages and label below are still
        ' reset.
        If HeaderIDTextBoxGet() <> 0 Then
            ΔείξεΤιςΓραμμέςΤουΠαραστατικού(HeaderIDTextBoxGet())
        End If
        TabPage2.Hide()
        TabPage3.Hide()
        ' The label is rebuilt on every activation, so it follows a customer change made in
        ' FrmCust.
        Label9.Text = FrmCust.ΕπωνυμίαΠελάτη() & vbNewLine & "Σύνολα παραστατικού:"
    End Sub

    ''' <summary>
    ''' Shows the lines of one document.
    ''' </summary>
    Sub ΔείξεΤιςΓραμμέςΤουΠαραστατικού(ByVal idHeader As Integer)
        ΒάλεΦίλτρο(DetailsBindingSource, "HeaderId = " & idHeader)
    End Sub

    ''' <summary>
    ''' Resets the cursor in case a wait cursor set by a handler here is still showing when focus
    ''' returns.
    ''' </summary>
    Private Sub FrmDetails_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub FrmDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyData includes modifier keys, so only a bare Enter matches; Shift+Enter does nothing.
        Select Case e.KeyData
            Case Keys.Enter
                MsgBox("Διαδικασία εκτύπωσης")
                ' The message shows on every Enter, but printing only runs after a confirmed save,
                ' since PictureBox4 is shown only in PictureBox2_Click.
                If PictureBox4.Visible = True Then
                    ΠάτησαΤοΚουμπίΕκτύπωσης()
                End If
        End Select
    End Sub

    Private Sub FrmDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ΠλέγμαΧωρίςΠληκτρολόγηση(DetailsDataGrid)
        ' Each fill is guarded separately, so none of the four touches the database in the
        ' designer; the last Details fill uses FillBy_ΓιαGridακι after the plain Fill.
        If DesignerUtil.IsRunTime Then
            Me.ParamsTableAdapter.Fill(Me.IPocketDataSet.params)
        End If
        If DesignerUtil.IsRunTime Then
            Me.DetailsTableAdapter.Fill(Me.IPocketDataSet.Details)
        End If
        If DesignerUtil.IsRunTime Then
            Me.HeadersTableAdapter.Fill(Me.IPocketDataSet.Headers)
        End If
        If DesignerUtil.IsRunTime Then
            Me.DetailsTableAdapter.FillBy_ΓιαGridακι(Me.IPocketDataSet.Details)
        End If
        ' A bound field follows its row only once its window exists, and a page makes its fields'
        ' windows when it is first shown, so each page is shown once here.
        For Each Σελίδα As TabPage In TabControl1.TabPages
            TabControl1.SelectedTab = Σελίδα
        Next
        ' After every page has been shown once, the first page is selected again.
        TabControl1.SelectedIndex = 0
        Cursor.Current = Cursors.Default
    End Sub

    Sub ΔιαγραφήΓραμμής()
        ' Only the in-memory row goes through the binding source here; the totals are then
        ' recounted from the rows that remain.
        DetailsBindingSource.Remove(DetailsBindingSource.Current)
        ΕνημέρωσηΣυνόλων()
    End Sub

    Sub ΚλήσηΛίσταςΕιδώνΓιαΕπιλογήΣεΠαραστατικό()

        Cursor.Current = Cursors.WaitCursor
        ' A blank row is added, made current, and the grid focused before the product list opens.
        DetailsBindingSource.AddNew()
        DetailsBindingSource.MoveLast()
        DetailsDataGrid.Focus()
        ' Show is not modal, so control returns at once and PictureBox1_Click recounts the totals
        ' before a product has been picked for the blank row.
        FrmProd.Show()
        FrmProd.PictureBox1.Visible = True
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        'κλήση φόρμας λίστας Ειδών για επιλογή σε παραστατικό
        ΚλήσηΛίσταςΕιδώνΓιαΕπιλογήΣεΠαραστατικό()
        ΕνημέρωσηΣυνόλων()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' A visible PictureBox4 means the document was saved; this branch undoes the button swap
        ' from PictureBox2_Click and goes back to the lines page for further editing.
        If PictureBox4.Visible = True Then
            PictureBox4.Visible = False
            PictureBox1.Visible = True
            PictureBox2.Visible = True
            PictureBox3.Visible = False
            TabPage1.Show()
            TabControl1.SelectedIndex = 0
        Else

            ' Without a save, the lines and the header of this id are deleted with no
            ' confirmation, and the form is hidden rather than closed.
            DetailsTableAdapter.DeleteQueryByIdHeader(HeaderIDTextBoxGet())
            HeadersTableAdapter.DeleteQueryByIdHeader(HeaderIDTextBoxGet())
            Me.Hide()
        End If

    End Sub

    ''' <summary>
    ''' With no return type the function returns Object; CDbl of column 2 (Quantity) that is empty,
    ''' DBNull or non-numeric falls back to 0.
    ''' </summary>
    Private Function ΠοσότηταΓραμμήςGet(ByVal i As Integer)
        ΠοσότηταΓραμμήςGet = 0
        Try
            ΠοσότηταΓραμμήςGet = CDbl(DetailsDataGrid.Item(i, 2))

        Catch ex As Exception
            ΠοσότηταΓραμμήςGet = 0
        End Try
    End Function

    ''' <summary>
    ''' Reads column 5 (Total) of row i as Double, or 0 when it cannot be converted.
    ''' </summary>
    Private Function ΚαθαρήΑξίαΓραμμήςGet(ByVal i As Integer)
        ΚαθαρήΑξίαΓραμμήςGet = 0
        Try
            ΚαθαρήΑξίαΓραμμήςGet = CDbl(DetailsDataGrid.Item(i, 5))

        Catch ex As Exception
            ΚαθαρήΑξίαΓραμμήςGet = 0
        End Try
    End Function
    ''' <summary>
    ''' Reads column 6 (TotalVAT) of row i as Double, or 0 when it cannot be converted.
    ''' </summary>
    Private Function ΦΠΑΑξίαΓραμμήςGet(ByVal i As Integer)
        ΦΠΑΑξίαΓραμμήςGet = 0
        Try
            ΦΠΑΑξίαΓραμμήςGet = CDbl(DetailsDataGrid.Item(i, 6))

        Catch ex As Exception
            ΦΠΑΑξίαΓραμμήςGet = 0
        End Try
    End Function

    ''' <summary>
    ''' Reads the bound text box instead of the grid, so it reflects the binding source's current
    ''' row, including edits not yet shown in a grid cell; empty text gives 0.
    ''' </summary>
    Private Function ΚαθαρήΑξίαΤηςΤρέχουσαςΓραμμήςGet() As Double
        'επιστρέφει την καθαρή αξία της τρέχουσας (επεξεργαζόμενης) γραμμης
        Try
            ΚαθαρήΑξίαΤηςΤρέχουσαςΓραμμήςGet = Me.TotalTextBox.Text

        Catch ex As Exception
            ΚαθαρήΑξίαΤηςΤρέχουσαςΓραμμήςGet = 0
        End Try

    End Function

    ''' <summary>
    ''' Same as the net value but from TotalVATTextBox; empty or non-numeric text gives 0.
    ''' </summary>
    Private Function ΦΠΑΑξίαΤηςΤρέχουσαςΓραμμήςGet() As Double
        'επιστρέφει το ΦΠΑ της τρέχουσας (επεξεργαζόμενης) γραμμης
        Try
            ΦΠΑΑξίαΤηςΤρέχουσαςΓραμμήςGet = TotalVATTextBox.Text

        Catch ex As Exception
            ΦΠΑΑξίαΤηςΤρέχουσαςΓραμμήςGet = 0
        End Try

    End Function
    Private Sub ΕνημέρωσηΝέουΥπολοίπουΣταΣύνολα()
        ' A failed conversion skips only that assignment, leaving its variable at 0, and the
        ' calculation still runs.
        On Error Resume Next
        Dim ΠαλιάΑξίαΥπολοίπου As Double
        Dim ΚαθαρήΑξίαΥπολοίπου As Double
        Dim Υπόλοιπο As Double
        Dim Πρόσημο As Double

        ΠαλιάΑξίαΥπολοίπου = FrmCust.ΥπόλοιποTextBox.Text
        Πρόσημο = FrmParast.ΠρόσημοΣυναλλασσόμενου()
        Dim ΠαλιάΕίσπραξη As Double

        ΠαλιάΕίσπραξη = TextBoxΕίσπραξη.Text
        ΚαθαρήΑξίαΥπολοίπου = TextBoxΤελΑξία.Text
        Υπόλοιπο = (ΚαθαρήΑξίαΥπολοίπου - ΠαλιάΕίσπραξη) * Πρόσημο + ΠαλιάΑξίαΥπολοίπου
        TextBoxΝέοΥπόλ.Text = Υπόλοιπο.ToString
    End Sub

    ''' <summary>
    ''' Under the HeaderId filter the count covers only this document's lines.
    ''' </summary>
    Function ΠλήθοςΓραμμώνGet() As Integer
        'Επιστρέφει το συνολικό αριθμό των γραμμών του αντικειμένου
        Try
            ΠλήθοςΓραμμώνGet = Me.DetailsBindingSource.Count
        Catch ex As Exception
            ΠλήθοςΓραμμώνGet = 0
        End Try

    End Function

    ''' <summary>
    ''' Writes two decimals, so 7.5 shows as "7.50"; on failure the box gets 0, which becomes the
    ''' text "0".
    ''' </summary>
    Private Sub ΕνημέρωσηΣυνόλωνΚαθΑξίαTextBox(ByVal Sums As Double)

        Try
            TextBoxΚαθΑξία.Text = Format(Sums, "0.00")
        Catch x As Exception
            TextBoxΚαθΑξία.Text = 0
        End Try

    End Sub

    Private Sub ΕνημέρωσηΣυνόλωνTextBoxΦΠΑ(ByVal SumsΦΠΑ As Double)
        Try
            TextBoxΦΠΑ.Text = Format(SumsΦΠΑ, "0.00")
        Catch x As Exception
            TextBoxΦΠΑ.Text = 0
        End Try

    End Sub
    Private Sub ΕνημέρωσηΣυνόλωνΤελΑξία(ByVal SumsΣύνολο As Double)

        Try
            TextBoxΤελΑξία.Text = Format(SumsΣύνολο, "0.00")
        Catch x As Exception
            TextBoxΤελΑξία.Text = 0
        End Try

    End Sub

    ''' <summary>
    ''' Copies the gross total just written by ΕνημέρωσηΣυνόλωνΤελΑξία, re-formatted to two
    ''' decimals.
    ''' </summary>
    Private Sub ΕνημέρωσηΣυνόλωνΕίσπραξη()
        Try
            TextBoxΕίσπραξη.Text = Format(CDbl(TextBoxΤελΑξία.Text), "0.00")
        Catch x As Exception
            TextBoxΕίσπραξη.Text = 0
        End Try
    End Sub

    ''' <summary>
    ''' Two lines with net 10 and 20 and VAT 2.4 and 4.8 give "30.00", "7.20" and "37.20"; with no
    ''' lines the loop never runs and all three show "0.00".
    ''' </summary>
    Sub ΕνημέρωσηΣυνόλων()
        Cursor.Current = Cursors.WaitCursor
        ' A failing step is skipped and the rest still runs, so a bad cell cannot stop the text
        ' boxes or the balance from updating.
        On Error Resume Next
        Dim iRow As Integer
        Dim ΣύνολοΚαθαράςΑξίαςΧωρίςΦΠΑ As Double = 0
        Dim ΣύνολοΦΠΑ As Double = 0
        Dim ΣύνολοΤελΑξίας As Double = 0


        ' The quantity total is reset on each call and then added up over the same rows as the
        ' values.
        SumsΣυνΠοσότητα = 0
        iRow = 0

        For iRow = 0 To ΠλήθοςΓραμμώνGet() - 1
            ' With one line the values come from the bound text boxes after MoveFirst, while the
            ' quantity is still read from the grid cell.
            If ΠλήθοςΓραμμώνGet() > 1 Then
                ΣύνολοΚαθαράςΑξίαςΧωρίςΦΠΑ += ΚαθαρήΑξίαΓραμμήςGet(iRow)
                ΣύνολοΦΠΑ += ΦΠΑΑξίαΓραμμήςGet(iRow)
                ΣύνολοΤελΑξίας = ΣύνολοΚαθαράςΑξίαςΧωρίςΦΠΑ + ΣύνολοΦΠΑ
                SumsΣυνΠοσότητα += ΠοσότηταΓραμμήςGet(iRow)
            Else
                'για να υπακολογίσει τα σύνολα θα πρέπει να είναι τοποθαετηένος
                'ο εντοπιστής στην πρώτη γραμμη κάθε φορά
                DetailsBindingSource.MoveFirst()
                ΣύνολοΚαθαράςΑξίαςΧωρίςΦΠΑ += ΚαθαρήΑξίαΤηςΤρέχουσαςΓραμμήςGet()
                ΣύνολοΦΠΑ += ΦΠΑΑξίαΤηςΤρέχουσαςΓραμμήςGet()
                ΣύνολοΤελΑξίας = ΣύνολοΚαθαράςΑξίαςΧωρίςΦΠΑ + ΣύνολοΦΠΑ
                SumsΣυνΠοσότητα += ΠοσότηταΓραμμήςGet(iRow)
                DetailsBindingSource.MoveNext()
            End If
        Next
        ΕνημέρωσηΣυνόλωνΚαθΑξίαTextBox(ΣύνολοΚαθαράςΑξίαςΧωρίςΦΠΑ)
        ΕνημέρωσηΣυνόλωνTextBoxΦΠΑ(ΣύνολοΦΠΑ)
        ΕνημέρωσηΣυνόλωνΤελΑξία(ΣύνολοΤελΑξίας)
        ' A payment type of 1 takes the whole gross amount as the receipt. Any other value sets
        ' the receipt to 0, an empty or non-numeric one too (Val gives 0 where a comparison of the
        ' text would fail and resume inside the Then branch).
        If Val(Me.TextBoxΤρΠληρωμής.Text) = 1 Then
            ΕνημέρωσηΣυνόλωνΕίσπραξη()
        Else
            TextBoxΕίσπραξη.Text = 0
        End If
        ' The new balance follows the totals too, not only a change of the receipt, which on credit
        ' stays 0.
        ΕνημέρωσηΝέουΥπολοίπουΣταΣύνολα()

        Cursor.Current = Cursors.Default

    End Sub
    ''' <summary>
    ''' Zero lines, or declining to save, deletes the header and then the lines of this id. Each
    ''' delete has its own Try, so a failing header delete still lets the lines delete run.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        'Όπως και στην κλειση της φορμας
        If ΠλήθοςΓραμμώνGet() = 0 Then
            Try
                HeadersTableAdapter.DeleteQueryByIdHeader(HeaderIDTextBoxGet())
            Catch ex As Exception
            End Try
            Try
                DetailsTableAdapter.DeleteQueryByIdHeader(HeaderIDTextBoxGet())
            Catch ex As Exception
            End Try
            ΕκλεισαΤοΠαραστατικό()
        Else
            If MsgBox("Να αποθηκευτεί;", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ΕνημέρωσηΣυνόλων()
                TabControl1.SelectedIndex = 3
                PictureBox1.Visible = False


                ' PictureBox4 takes PictureBox1's exact place and size, so the print button
                ' appears where the add-line button was.
                PictureBox4.Top = PictureBox1.Top
                PictureBox4.Left = PictureBox1.Left
                PictureBox4.Width = PictureBox1.Width
                PictureBox4.Height = PictureBox1.Height
                PictureBox4.Visible = True
                TabPage1.Hide()
                ΕνημέρωσηHeader(HeaderIDTextBoxGet())
                ΕγγραφήΣεTextΓιαΕκτύπωση()
                ' PictureBox3 becomes the way back to editing and PictureBox2 is hidden, so the
                ' save prompt cannot be raised twice.
                PictureBox3.Visible = True
                PictureBox2.Visible = False
            Else
                Try
                    HeadersTableAdapter.DeleteQueryByIdHeader(HeaderIDTextBoxGet())
                Catch ex As Exception
                End Try
                Try
                    DetailsTableAdapter.DeleteQueryByIdHeader(HeaderIDTextBoxGet())
                Catch ex As Exception
                End Try
                ΕκλεισαΤοΠαραστατικό()
            End If
        End If

    End Sub
    Private Sub ΕγγραφήΣεTextΓιαΕκτύπωση()
        Cursor.Current = Cursors.WaitCursor
        On Error Resume Next
        Dim iRow As Integer
        iRow = 0
        ' With exactly one line the position goes back to the first row; with more lines the loop
        ' leaves the current row as it is.
        For iRow = 0 To ΠλήθοςΓραμμώνGet() - 1
            If ΠλήθοςΓραμμώνGet() > 1 Then
            Else
                DetailsBindingSource.MoveFirst()
            End If
        Next
        If Val(TextBoxΤρΠληρωμής.Text) = 1 Then
            ' Same receipt rule as in ΕνημέρωσηΣυνόλων, but the gross text is copied as is and the
            ' balance is not recounted.
            TextBoxΕίσπραξη.Text = TextBoxΤελΑξία.Text
        Else
            TextBoxΕίσπραξη.Text = 0
        End If
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub Μήνυμα(ByVal Texts As String)
        MsgBox(Texts)
    End Sub

End Class
