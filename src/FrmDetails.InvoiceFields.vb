' Produces the text for each field of a printed sales document and reads the document layout's
' line counts from forms.txt. ΠεριεχόμενοΠεδίου picks a field type from a layout line. It pulls
' the value from the detail grid, the totals text boxes, or the customer, address, document-series
' and product forms. A cancellation flag negates amounts and swaps in the cancellation code,
' description and number. The three count functions find the forms.txt line whose first three
' characters equal FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος, so that selection decides which
' layout they read; with no matching line they return 0.
Option Strict Off

Partial Public Class FrmDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the value of one layout field, chosen by the field type in the layout line.
    ''' LineOfDetailGrid picks the grid row for per-item fields. ΕίναιΑκυρωτικό marks a cancellation
    ''' and Επανεκτύπωση a reprint. With no As clause the result is Object. Most cases return
    ''' formatted text, but the item-code case returns the raw grid cell. Unknown field types and
    ''' cases with no body return the empty string, because a VB Select Case does not fall through
    ''' to the next Case.
    ''' </summary>
    Private Function ΠεριεχόμενοΠεδίου(ByVal LineOfFormsTXT As String, ByVal LineOfDetailGrid As Integer, ByVal ΕίναιΑκυρωτικό As Boolean, ByVal Επανεκτύπωση As Boolean)
        ' The field type sits in columns 90 to 119 of the layout line and is trimmed so it can
        ' match the Case labels exactly.
        Dim TypeOfLine As String = Trim(Mid(LineOfFormsTXT, 90, 30))
        Dim FieldValue As String = ""
        Select Case TypeOfLine
            Case "<κείμενο της περιγραφής>"
                ' Fixed descriptive text is the 30 characters from column 60, returned untrimmed
                ' so its padding is kept.
                FieldValue = Mid(LineOfFormsTXT, 60, 30)
            Case "Κωδικός παραστατικού"
                If Not ΕίναιΑκυρωτικό Then
                    FieldValue = FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος
                Else
                    FieldValue = FrmParams.Ακυρωτικο
                End If
            Case "Αριθμός κυκλοφορίας"
                ' If reading the track-number box throws, the field prints empty instead of
                ' stopping the print.
                Try
                    FieldValue = TrackNumberTextBox.Text
                Catch ex As Exception
                    FieldValue = ""
                End Try
            Case "Επωνυμία συναλλασσόμενου"
                FieldValue = FrmCust.ΕπωνυμίαΠελάτη
            Case "Περιγραφή παραστατικού"
                FieldValue = FrmParast.ΠεριγραφήΠαραστατικού
                ' A cancellation replaces the series description with fixed text.
                If ΕίναιΑκυρωτικό = True Then
                    FieldValue = "Ακρωτικό σημείωμα"
                End If
            Case "Αριθμός παραστατικού"
                FieldValue = FrmParast.ΠροηγούμενοςΑυξωνΑριθμός
                ' On a reprint, the number comes from column 1 of the current row of the document
                ' list grid, replacing the series value.
                If Επανεκτύπωση Then
                    FieldValue = FrmΛίσταΠαραστατικών.ΛίσταΠαραστατικώνDataGrid(FrmΛίσταΠαραστατικών.ΛίσταΠαραστατικώνDataGrid.CurrentRowIndex, 1)
                End If
                ' This block runs after the reprint check, so a cancellation number takes priority
                ' over both earlier values.
                If ΕίναιΑκυρωτικό Then 'Ενημερώνει την αρίθμηση του ακυρωτικού
                    Dim AkyrwtikoNumber As Double
                    Try
                        ' Each evaluation of this field on a cancellation advances the stored
                        ' counter. For example, a stored Number of 41 prints 42 and writes 42
                        ' back. If the code lookup or the update throws, a message is shown and
                        ' ΕκλεισαΤοΠαραστατικό is called.
                        AkyrwtikoNumber = FrmParast.ParastTableAdapter.GetDataByCODE(FrmParams.Ακυρωτικο)(0).Number
                        FieldValue = AkyrwtikoNumber + 1
                        FrmParast.ParastTableAdapter.UpdateQueryParNumber(AkyrwtikoNumber + 1, FrmParams.Ακυρωτικο)
                    Catch ex As Exception
                        MsgBox("Συμπληρωστε σωστά το ακυρωτικό στις παραμέτρους και στις σειρές των παραστατικών!")
                        ΕκλεισαΤοΠαραστατικό()

                    End Try
                End If
            Case "Ημερομηνία"
                ' The date is converted to text by the implicit conversion that Option Strict Off
                ' allows, so its form follows the current culture.
                FieldValue = Date.Today
            Case "Ωρα"
                ' The minute is zero-padded, so 9:05 prints as "9:05".
                FieldValue = Date.Now.Hour & ":" & Format(Date.Now.Minute, "00")
            Case "Τρόπος πληρωμής"
                ' A payment code of 1 prints cash, and any other code prints credit.
                If Val(TextBoxΤρΠληρωμής.Text) = 1 Then
                    FieldValue = "Μετρητά"
                Else
                    FieldValue = "Επι πιστώσει"
                End If
            Case "Κωδικός συναλλασσόμενου"
                FieldValue = FrmCust.ΚωδικόςΠελάτη
            Case "Επάγγελμα"
                FieldValue = FrmCust.Επάγγελμα
            Case "Διεύθυνση συναλλ"
                FieldValue = FrmCust.ΔιεύθυνσηΛογιστηρίου
            Case "Πόλη"
                FieldValue = FrmCust.ΠόληΛογιστηρίου
            Case "Ονομα 2ης διεύθυνσης"
                FieldValue = frmCustAddrs.ΠελάτηΔιεύθυνσηΕπιλεγμένη
            Case "Διεύθυνση 2η"
                FieldValue = frmCustAddrs.ΠελάτηΤίτλοςΔιεύθυνσηςΕπιλεγμένης
            Case "Πόλη 2η"
                FieldValue = frmCustAddrs.ΠελάτηΠόληΕπιλεγμένης

            Case "Τηλέφωνο"
                FieldValue = FrmCust.Τηλέφωνο
            Case "ΑΦΜ"
                FieldValue = FrmCust.ΑΦΜ
            Case "ΔΟΥ"
                FieldValue = FrmCust.ΔΟΥ
            Case "Κωδικός είδους"
                ' Grid columns used below: 0 code, 1 description, 2 quantity, 3 price, 4 discount
                ' percent, 5 net, 6 VAT amount, 7 total and 11 VAT rate.
                Return DetailsDataGrid(LineOfDetailGrid, 0)
            Case "Περιγραφή είδους"
                FieldValue = DetailsDataGrid(LineOfDetailGrid, 1)
            Case "Μ/Μ"
                ' The unit is looked up by the item code in column 0 through ScalarQuery_ΦέρεΜΜ.
                Dim BarCode As String = DetailsDataGrid(LineOfDetailGrid, 0)
                FrmProd.ProdBindingSource.Find("Code", BarCode)
                FieldValue = FrmProd.ProdTableAdapter.ScalarQuery_ΦέρεΜΜ(BarCode).ToString
            Case "Ποσότητα γραμμής"
                ' Every evaluation adds the signed quantity into the member ΣυνολικήΠοσότητα. That
                ' running sum therefore grows once per printed quantity field.
                Dim QuantityCell As Double = DetailsDataGrid(LineOfDetailGrid, 2)
                If ΕίναιΑκυρωτικό Then
                    QuantityCell = QuantityCell * -1
                End If
                ΣυνολικήΠοσότητα += QuantityCell
                FieldValue = Format(QuantityCell, "0.00")
            Case "Τιμή"
                Dim PriceCell As Double = DetailsDataGrid(LineOfDetailGrid, 3)
                FieldValue = Format(PriceCell, "0.00")
            ' The line-discount amount has no body and prints empty. The percentage case below
            ' reads column 4.
            Case "Εκπτωση γραμμής"
            Case "Εκπτωση ποσοστό γραμμής"
                Dim PercentageOfDiscount As Double = DetailsDataGrid(LineOfDetailGrid, 4)
                FieldValue = Format(PercentageOfDiscount, "0.00")
            Case "Καθαρή αξία γραμμής"
                ' Net, VAT and total amounts are negated for a cancellation, so 12.5 prints as
                ' -12.50.
                Dim NetTotalCell As Double = DetailsDataGrid(LineOfDetailGrid, 5)
                If ΕίναιΑκυρωτικό Then
                    NetTotalCell = NetTotalCell * -1
                End If

                FieldValue = Format(NetTotalCell, "0.00")
            Case "Αξία ΦΠΑ γραμμής"
                Dim VATTotalCell As Double = DetailsDataGrid(LineOfDetailGrid, 6)
                If ΕίναιΑκυρωτικό Then
                    VATTotalCell = VATTotalCell * -1
                End If
                FieldValue = Format(VATTotalCell, "0.00")
            Case "Ποσοστό ΦΠΑ γραμμής"
                ' Column 11 holds the VAT rate. The loops below compare it with 13 and 23 to group
                ' rows by category.
                Dim VatPercentageCell As Double = DetailsDataGrid(LineOfDetailGrid, 11)
                FieldValue = Format(VatPercentageCell, "0.00")

            Case "Τελική Αξία γραμμής"
                Dim TotalCell As Double = DetailsDataGrid(LineOfDetailGrid, 7)
                If ΕίναιΑκυρωτικό Then
                    TotalCell = TotalCell * -1
                End If
                FieldValue = Format(TotalCell, "0.00")
            Case "Νέο υπόλοιπο"
                Try
                    Dim RepeatCounter As Integer
                    Dim NewBallance As Double
                    ' The balance starts from the new-balance box and adds the net value of every
                    ' row rated 23. For example, 100 plus rows of 10 and 5 gives 115.00. Any
                    ' conversion failure prints 0.00.
                    NewBallance = TextBoxΝέοΥπόλ.Text

                    For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                        If DetailsDataGrid(RepeatCounter, 11) = 23 Then NewBallance = NewBallance + DetailsDataGrid(RepeatCounter, 5)
                    Next
                    FieldValue = Format(NewBallance, "0.00")
                Catch ex As Exception
                    FieldValue = Format(0, "0.00")
                End Try

            Case "Πρ. υπόλοιπο"
                Try
                    Dim PreviosBallance As Double = 0
                    Dim NewBallance As Double
                    Dim DocumentTotal As Double
                    Dim RepeatCounter As Integer
                    NewBallance = TextBoxΝέοΥπόλ.Text
                    DocumentTotal = TextBoxΤελΑξία.Text
                    ' With payment code 99 the document total is taken back out of the new
                    ' balance. With any other code the new balance is used as it is. Then the
                    ' rate-23 nets are added. For example, new 150, total 50 and code 99 give 100;
                    ' one rate-23 row of 10 makes 110.00.
                    If TextBoxΤρΠληρωμής.Text = 99 Then
                        PreviosBallance = NewBallance - DocumentTotal
                    Else : PreviosBallance = NewBallance
                    End If

                    For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                        If DetailsDataGrid(RepeatCounter, 11) = 23 Then PreviosBallance = PreviosBallance + DetailsDataGrid(RepeatCounter, 5)
                    Next
                    FieldValue = Format(PreviosBallance, "0.00")
                Catch ex As Exception
                    FieldValue = Format(0, "0.00")
                End Try
            Case "Σύνολο ποσότητας"
                ' The quantity total is read from SumsΣυνΠοσότητα, not from the running
                ' ΣυνολικήΠοσότητα.
                Dim ΣυνολοΠοσότητας As Double = SumsΣυνΠοσότητα
                If ΕίναιΑκυρωτικό Then
                    ΣυνολοΠοσότητας = ΣυνολοΠοσότητας * -1
                End If
                FieldValue = Format(ΣυνολοΠοσότητας, "0.00")
            ' These two total fields have no body and print empty.
            Case "Αξία προ έκπτωσης"
            Case "Αξία έκπτωσης συνόλων"
            Case "Καθαρή αξία συνόλων"
                ' Document totals come from the totals text boxes and are negated for a
                ' cancellation.
                Dim ΚαθαρήΑξίαΟλικο As Double = TextBoxΚαθΑξία.Text
                If ΕίναιΑκυρωτικό Then
                    ΚαθαρήΑξίαΟλικο = ΚαθαρήΑξίαΟλικο * -1
                End If
                FieldValue = Format(ΚαθαρήΑξίαΟλικο, "0.00")
            Case "Αξία ΦΠΑ συνόλων"
                Dim ΑξίαΦΠΑΟλικό As Double = TextBoxΦΠΑ.Text
                If ΕίναιΑκυρωτικό Then
                    ΑξίαΦΠΑΟλικό = ΑξίαΦΠΑΟλικό * -1
                End If
                FieldValue = Format(ΑξίαΦΠΑΟλικό, "0.00")
            Case "Τελική αξία συνόλων"
                Dim ΑξίαΟλική As Double = TextBoxΤελΑξία.Text
                If ΕίναιΑκυρωτικό Then
                    ΑξίαΟλική = ΑξίαΟλική * -1
                End If
                FieldValue = Format(ΑξίαΟλική, "0.00")
            ' Category 1 is fixed at 13%. Its amounts below sum only rows whose column 11 equals
            ' 13.
            Case "Κατηγορία ΦΠΑ 1"
                FieldValue = "1"
            Case "Ποσοστό ΦΠΑ 1"
                FieldValue = "13%"
            Case "Αξία ΦΠΑ 1"
                Dim RepeatCounter As Integer
                Dim VatOfVat1 As Double = 0
                ' The row count comes from ΠλήθοςΓραμμώνGet, so rows 0 to count minus 1 are
                ' scanned. A count of 0 leaves the sum at 0.00.
                For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                    If DetailsDataGrid(RepeatCounter, 11) = 13 Then
                        VatOfVat1 = VatOfVat1 + DetailsDataGrid(RepeatCounter, 6)
                    End If
                Next
                If ΕίναιΑκυρωτικό Then
                    VatOfVat1 = VatOfVat1 * -1
                End If
                FieldValue = Format(VatOfVat1, "0.00")
            Case "Καθαρή αξία 1"
                Dim RepeatCounter As Integer
                Dim NetValueSum As Double = 0
                For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                    If DetailsDataGrid(RepeatCounter, 11) = 13 Then
                        NetValueSum = NetValueSum + DetailsDataGrid(RepeatCounter, 5)
                    End If
                Next
                If ΕίναιΑκυρωτικό Then
                    NetValueSum = NetValueSum * -1
                End If
                FieldValue = Format(NetValueSum, "0.00")
            Case "Τελική αξία 1"
                Dim RepeatCounter As Integer
                Dim TotalValueSum As Double = 0
                For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                    If DetailsDataGrid(RepeatCounter, 11) = 13 Then
                        TotalValueSum = TotalValueSum + DetailsDataGrid(RepeatCounter, 7)
                    End If
                Next
                If ΕίναιΑκυρωτικό Then
                    TotalValueSum = TotalValueSum * -1
                End If
                FieldValue = Format(TotalValueSum, "0.00")
            ' Category 2 is fixed at 23% and sums rows whose column 11 equals 23.
            Case "Κατηγορία ΦΠΑ 2"
                FieldValue = "2"
            Case "Ποσοστό ΦΠΑ 2"
                FieldValue = "23%"
            Case "Αξία ΦΠΑ 2"
                Dim RepeatCounter As Integer
                Dim VatOfVat2 As Double = 0
                For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                    If DetailsDataGrid(RepeatCounter, 11) = 23 Then
                        VatOfVat2 = VatOfVat2 + DetailsDataGrid(RepeatCounter, 6)
                    End If
                Next
                If ΕίναιΑκυρωτικό Then
                    VatOfVat2 = VatOfVat2 * -1
                End If
                FieldValue = Format(VatOfVat2, "0.00")
            Case "Καθαρή αξία 2"
                Dim RepeatCounter As Integer
                Dim NetValueSum As Double = 0
                For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                    If DetailsDataGrid(RepeatCounter, 11) = 23 Then
                        NetValueSum = NetValueSum + DetailsDataGrid(RepeatCounter, 5)
                    End If
                Next
                If ΕίναιΑκυρωτικό Then
                    NetValueSum = NetValueSum * -1
                End If
                FieldValue = Format(NetValueSum, "0.00")
            Case "Τελική αξία 2"
                Dim RepeatCounter As Integer
                Dim TotalValueSum As Double = 0
                For RepeatCounter = 0 To ΠλήθοςΓραμμώνGet() - 1
                    If DetailsDataGrid(RepeatCounter, 11) = 23 Then
                        TotalValueSum = TotalValueSum + DetailsDataGrid(RepeatCounter, 7)
                    End If
                Next
                If ΕίναιΑκυρωτικό Then
                    TotalValueSum = TotalValueSum * -1
                End If
                FieldValue = Format(TotalValueSum, "0.00")
            ' Category 3 fields have no body and always print empty.
            Case "Κατηγορία ΦΠΑ 3"
            Case "Ποσοστό ΦΠΑ 3"
            Case "Αξία ΦΠΑ 3"
            Case "Καθαρή αξία 3"
            Case "Τελική αξία 3"
        End Select
        Return FieldValue
    End Function
    ''' <summary>
    ''' Returns the header line count, read from the field at columns 16 to 25 of the selected
    ''' document's forms.txt line.
    ''' </summary>
    Private Function ΕπικεφαλίδαΠλήθοςΓραμμών() As Integer
        Dim LineSelection As Integer
        Try
            Using objReader As New System.IO.StreamReader("\iPocket\forms.txt")
                Dim sLine As String = ""
                Do
                    sLine = objReader.ReadLine()
                    ' Only the first line whose first three characters match the selected document
                    ' code is used.
                    If Mid(sLine, 1, 3) = FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος Then
                        LineSelection = CInt(Mid(sLine, 16, 10))
                        ' Exit Try leaves the Using block, which disposes the reader, so the Close
                        ' below runs only when no line matched.
                        Exit Try
                    End If
                Loop Until sLine Is Nothing
                objReader.Close()
            End Using
        Catch ex As Exception
            ' A missing file or a non-numeric count field shows this message. The function then
            ' returns whatever LineSelection holds, which is 0 if the conversion failed.
            MsgBox("Πρόβλημα στο αρχείο φόρμας: Forms.txt" & vbCrLf & "ΕπικεφαλίδαΠλήθοςΓραμμών")
        End Try
        Return LineSelection
    End Function
    Private Function ΕιδώνΠλήθοςΓραμμών() As Integer
        Dim LineSelection As Integer
        Try
            Using objReader As New System.IO.StreamReader("\iPocket\forms.txt")
                Dim sLine As String = ""
                Do
                    sLine = objReader.ReadLine()
                    If Mid(sLine, 1, 3) = FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος Then
                        ' Item line count, read from the field at columns 27 to 36 of the same
                        ' line.
                        LineSelection = CInt(Mid(sLine, 27, 10))
                        Exit Try
                    End If
                Loop Until sLine Is Nothing
                objReader.Close()
            End Using
        Catch ex As Exception
            MsgBox("Πρόβλημα στο αρχείο φόρμας: Forms.txt" & vbCrLf & "ΕιδώνΠλήθοςΓραμμών")
        End Try
        Return LineSelection
    End Function
    ''' <summary>
    ''' Footer line count, derived from the same forms.txt line with the same search and failure
    ''' handling as the two functions above.
    ''' </summary>
    Private Function ΥποσέλιδοΠλήθοςΓραμμών() As Integer
        Dim LineSelection As Integer

        Try
            Using objReader As New System.IO.StreamReader("\iPocket\forms.txt")
                Dim sLine As String = ""
                Do
                    sLine = objReader.ReadLine()
                    If Mid(sLine, 1, 3) = FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος Then
                        ' Footer count is the field at column 43 minus the fields at columns 16
                        ' and 27, the header and item counts. For example, 60 - 10 - 40 gives 10.
                        LineSelection = CInt(Mid(sLine, 43, 10)) - CInt(Mid(sLine, 16, 10)) - CInt(Mid(sLine, 27, 10))
                        Exit Try
                    End If
                Loop Until sLine Is Nothing
                objReader.Close()
            End Using
        Catch ex As Exception
            MsgBox("Πρόβλημα στο αρχείο φόρμας: Forms.txt" & vbCrLf & "ΥποσέλιδοΠλήθοςΓραμμών")
        End Try
        Return LineSelection
    End Function
End Class
