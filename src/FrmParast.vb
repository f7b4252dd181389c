''' <summary>
''' Shows the document types from the Parast table in a grid and starts a new document in FrmDetails
''' for the selected type. Enter (on the form or the grid) and a PictureBox1 click both lead to
''' Επόμενο, which prefills the detail form from the current grid row and from the customer and
''' address chosen on FrmCust and frmCustAddrs. The small accessor functions read the current row's
''' cells by position: 0 code, 1 description, 2 last serial number, 3 and 4 sign values. PictureBox3
''' hides the form.
''' </summary>
Public Class FrmParast


    Private Sub FrmParast_KeyPress(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            Επόμενο()
        End If


    End Sub

    Private Sub FrmParast_Load(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles MyBase.Load
        ΠλέγμαΧωρίςΠληκτρολόγηση(ParastDataGrid)
        If (iPocketDataSetUtil.DesignerUtil.IsRunTime) Then
            ' Put your customization code here...
        End If

        ' The grid is empty until this fill, so the row accessors below need it to have run first.
        Me.ParastTableAdapter.Fill(Me.IPocketDataSet.Parast)


        Cursor.Current = Cursors.Default

    End Sub
    Function ΚωδικόςΠαραστατικούΕπιλεγμένος() As String

        Dim i As Integer
        i = Me.ParastDataGrid.CurrentRowIndex


        ' Cells are read by column position, so reordering the grid's columns changes what every
        ' accessor returns.
        Return Me.ParastDataGrid.Item(i, 0).ToString

    End Function
    Function ΠροηγούμενοςΑυξωνΑριθμός() As String

        Dim i As Integer
        i = Me.ParastDataGrid.CurrentRowIndex


        Return Me.ParastDataGrid.Item(i, 2).ToString
    End Function
    Function ΠεριγραφήΠαραστατικού() As String

        Dim i As Integer
        i = Me.ParastDataGrid.CurrentRowIndex


        Return Me.ParastDataGrid.Item(i, 1).ToString
    End Function
    Sub ΑυξησηΑρίθμισηςΚατάΕνα()

        Dim i As Integer
        i = Me.ParastDataGrid.CurrentRowIndex

        ' The String result is converted to a number before adding, so "41" becomes 42 in the
        ' cell.
        Me.ParastDataGrid.Item(i, 2) = ΠροηγούμενοςΑυξωνΑριθμός() + 1


    End Sub
    Function ΠρόσημοΣυναλλασσόμενου() As Double

        Dim i As Integer
        i = Me.ParastDataGrid.CurrentRowIndex


        Return Me.ParastDataGrid.Item(i, 3)
    End Function

    Function ΠρόσημοΕίδους() As Double

        Dim i As Integer
        i = Me.ParastDataGrid.CurrentRowIndex


        Return Me.ParastDataGrid.Item(i, 4)

    End Function
    Function ΑνΕίναιΑπόδειξηΕίσπραξης() As Boolean
        Try
            ' The text comparison ignores case, and InStr returns a 1-based position, so any match
            ' gives a value above zero.
            If InStr(1, ΠεριγραφήΠαραστατικού(), "είσπρ", CompareMethod.Text) > 0 Then

                Return True

            End If
            Return False

        Catch ex As Exception
            ' Any failure, such as having no current row, counts as not a receipt.
            Return False
        End Try


    End Function
    Private Sub Επόμενο()
        ' With no document type in the list there is nothing to start.
        If Me.ParastBindingSource.Count = 0 Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        '
        With FrmDetails

            .Show()
            .ΚατάστασηΕπικεφαλίδας.Text = "Νέο παραστατικό"
            .HeadersBindingSource.AddNew()
            ' This moves to the last header row before the document is shown and its fields are
            ' filled.
            .HeadersBindingSource.MoveLast()
            .ΔείξεΤοΠαραστατικό()
            .ΚλήσηΛίσταςΕιδώνΓιαΕπιλογήΣεΠαραστατικό()
            .TextBoxΤρΠληρωμής.Text = FrmCust.ΚωδικόςΤρόπουΠληρωμής
            .TabPage1.Show()
            .PictureBox3.Visible = False
            .PictureBox2.Visible = True
            .ParCodeTextBox.Text = Me.ΚωδικόςΠαραστατικούΕπιλεγμένος
            .DateTextBox.Text = Date.Today
            ' The new serial is the stored last number plus one, for example 41 gives 42.
            .ParNoTextBox.Text = Me.ΠροηγούμενοςΑυξωνΑριθμός + 1
            .SalesManTextBox.Text = "001"
            .CustCodeTextBox.Text = FrmCust.ΚωδικόςΠελάτη()
            .IdAddrrTextBox.Text = frmCustAddrs.ΚωδικόςΠελάτηΔιεύθυνσηΕπιλεγμένηID
            .Label11.Text = FrmCust.ΕπωνυμίαΠελάτη + ", " + frmCustAddrs.ΠελάτηΤίτλοςΔιεύθυνσηςΕπιλεγμένης

        End With
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles PictureBox1.Click
        Επόμενο()


    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles PictureBox3.Click

        Me.Hide()

    End Sub

    Private Sub ParastDataGrid_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ParastDataGrid.KeyPress

        If e.KeyChar = ControlChars.Cr Then
            Επόμενο()
        End If
    End Sub
End Class
