Partial Public Class FrmDetails
    Inherits System.Windows.Forms.Form

    Private Sub ΔημιούργησεΕπιεκφαλίδαΣτοInvoiceTXT(ByVal Είναι_ή_οχι_Ακυρωτικό As Boolean, ByVal Επανεκτύπωση As Boolean)
        Dim MyΚωδικόςΠαραστατικού As String = Trim(FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος())
        Try
            'Δημιουργία πίνακα με τους λήπτες των γραμμών
            Dim I As Integer
            Dim MyΓραμμήΦόρμας, MyPos, MyWid As Object
            Dim MyStr, MyStrExtracted As String
            ' Index 0 is never written out. Form line numbers in the layout must lie between 1 and
            ' ΕπικεφαλίδαΠλήθοςΓραμμών(). A larger one throws, and the catch below then stops
            ' reading the rest of the layout.
            Dim MyArray(ΕπικεφαλίδαΠλήθοςΓραμμών()) As String 'Το Metrio kaina treboun kai oi SYNolikes grammes!
            'φόρτωση στον MyArray με τα περιεχόμενα του πίνακα φόρμας 
            Try
                Using FileRead As New System.IO.StreamReader("\iPocket\forms.txt")
                    Do
                        MyStr = FileRead.ReadLine
                        ' Mid returns an empty string for the Nothing read at end of file, so the
                        ' last pass matches nothing. Only lines whose first three characters equal
                        ' the trimmed document code are used.
                        If Mid(MyStr, 1, 3) = MyΚωδικόςΠαραστατικού And Mid(MyStr, 120, 11) = "Επικεφαλίδα" Then
                            ' Columns 135, 145 and 155 hold ten-character numbers. A non-numeric
                            ' value throws and ends the read early, but the lines built so far are
                            ' still written.
                            MyΓραμμήΦόρμας = CInt(Mid(MyStr, 135, 10))
                            MyWid = CInt(Mid(MyStr, 145, 10))
                            MyPos = CInt(Mid(MyStr, 155, 10))
                            ' 1 Προσδιορισμός πίνακα γραμμής φόρμας
                            If Len(MyArray(MyΓραμμήΦόρμας)) <= 1 Then MyArray(MyΓραμμήΦόρμας) = Space(120) 'Γέμισμα Space κάθε γραμμής πριν συμπληρωθεί
                            'Παρατήρηση το INVOICE αλλάζει εντός της γραμμής Invoice.txt προ του checkpoint της Is_ή_οχι_ακυρωτικο
                            MyStrExtracted = Mid(MyArray(MyΓραμμήΦόρμας), 1, MyWid - 1) & Mid(Trim(ΠεριεχόμενοΠεδίου(MyStr, 0, Είναι_ή_οχι_Ακυρωτικό, Επανεκτύπωση) & Space(100)), 1, MyPos)
                            ' With MyWid 10 and MyPos 5, columns 1 to 9 are kept, the field fills
                            ' 10 to 14, and the old line resumes from its 15th character, as on the
                            ' item and footer lines: the field starts at column MyWid.
                            MyArray(MyΓραμμήΦόρμας) = MyStrExtracted & Mid(MyArray(MyΓραμμήΦόρμας), Len(MyStrExtracted) + 1)
                            ' End 1 Προσδιορισμός πίνακα γραμμής φόρμας
                        End If
                    Loop Until MyStr Is Nothing
                    FileRead.Close()
                End Using
            Catch ex As Exception
                MsgBox("Πρόβλημα στο αρχείο φόρμας (επικεφαλίδα): Forms.txt" & vbNewLine & "ΔημιούργησεΕπιεκφαλίδαΣτοInvoiceTXT")
            End Try
            'Παρουσίαση
            Dim MyΚείμενοΤμήματος As String = ""
            ' Each line is preceded by a newline, so the block opens with an empty line and has no
            ' trailing newline. Unfilled lines are Nothing and print as empty.
            For I = 1 To ΕπικεφαλίδαΠλήθοςΓραμμών()
                MyΚείμενοΤμήματος = MyΚείμενοΤμήματος & ControlChars.NewLine & MyArray(I)
            Next I
            ' False truncates Invoice.txt. The header must therefore be written before the item
            ' lines and the footer, which both append.
            Using FileWrite As New System.IO.StreamWriter("\iPocket\Invoice.txt", False)
                FileWrite.Write(MyΚείμενοΤμήματος)
                FileWrite.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.ToString)
        End Try
    End Sub

    Private Sub ΔημιούργησεΓραμμέςΕιδώνΣτοInvoiceTXT(ByVal Είναι_ή_οχι_Ακυρωτικό As Boolean, ByVal Επανεκτύπωση As Boolean)
        Dim MyArray(ΕιδώνΠλήθοςΓραμμών()) As String
        Dim I As Integer
        Dim MyΚωδικόςΠαραστατικού As String = Trim(FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος())
        'Αριθμός γραμμών που αρχίζει θέση εκατοστημορίων:
        Dim MyΠλήθοςΚενώνΓραμμών As Integer = ΕιδώνΠλήθοςΓραμμών() - ΠλήθοςΓραμμώνGet()
        'Καταγραφες εκτύπωσης Δέλτοιο γραμμών με αν χρειαστεί τα εκατοστημόρια και στη επόμενη συνεχής καταγραφή εκτύπωσης

        Try
            ' The layout file is reopened and read in full once per item row. MyCounter, starting
            ' at 0, selects the row whose values fill the fields.
            For MyCounter As Integer = 0 To ΠλήθοςΓραμμώνGet() - 1
                'Δημιουργία πίνακα με τους λήπτες των γραμμών
                Dim MyΓραμμήΦόρμας, MyPos, MyWid As Object
                Dim MyStr, MyStrExtracted As String
                'φόρτωση στον MyArray με τα περιεχόμενα του πίνακα φόρμας 
                Try
                    Using FileRead As New System.IO.StreamReader("\iPocket\forms.txt")
                        Do
                            MyStr = FileRead.ReadLine
                            ' Every item field goes on the same printed line, and the form line
                            ' number at column 135 is not read here.
                            If Mid(MyStr, 1, 3) = MyΚωδικόςΠαραστατικού And Mid(MyStr, 120, 13) = "Γραμμές ειδών" Then
                                MyΓραμμήΦόρμας = 1
                                MyWid = CInt(Mid(MyStr, 145, 10))
                                MyPos = CInt(Mid(MyStr, 155, 10))
                                ' 1 Προσδιορισμός πίνακα γραμμής φόρμας
                                If Len(MyArray(MyΓραμμήΦόρμας)) <= 1 Then MyArray(MyΓραμμήΦόρμας) = Space(132) 'Γέμισμα Space κάθε γραμμής πριν συμπληρωθεί
                                'Παρατήρηση το INVOICE αλλάζει εντός της γραμμής Invoice.txt προ του checkpoint της Is_ή_οχι_ακυρωτικό 
                                MyStrExtracted = Mid(MyArray(MyΓραμμήΦόρμας), 1, MyWid - 1) & Mid(Trim(ΠεριεχόμενοΠεδίου(MyStr, MyCounter, Είναι_ή_οχι_Ακυρωτικό, Επανεκτύπωση) & Space(132)), 1, MyPos)
                                MyArray(MyΓραμμήΦόρμας) = Microsoft.VisualBasic.Left(MyStrExtracted & Mid(MyArray(MyΓραμμήΦόρμας), Len(MyStrExtracted) + 1), 132) 'Να διατηρηθεί σταθερό μήκος 132
                                ' 2 Προσδιορισμός πίνακα γραμμής φόρμας
                            End If
                        Loop Until MyStr Is Nothing
                        FileRead.Close()
                    End Using
                Catch ex As Exception
                    ' After this message the partly built line is still written and the next row
                    ' proceeds.
                    MsgBox("Πρόβλημα στο αρχείο φόρμας (είδη):  " & "Forms.txt")
                End Try
                Using MyFile2 As New System.IO.StreamWriter("\iPocket\Invoice.txt", True)
                    MyFile2.WriteLine(MyArray(1))
                    MyFile2.Close()
                    ' Clearing the line makes the length check refill it with 132 spaces, so no
                    ' text carries over to the next row.
                    MyArray(1) = ""
                End Using
            Next
            ' Για τα εκατοστημόρια και στη επόμενη πάλι μπαίνουν οι αλλαγές των σειρών
            For I = 1 To MyΠλήθοςΚενώνΓραμμών
                Using MyFile2 As New System.IO.StreamWriter("\iPocket\Invoice.txt", True)
                    MyFile2.WriteLine("")
                    MyFile2.Close()
                End Using
            Next
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.ToString)
        End Try
    End Sub


    Private Sub ΔημιούργησεΥποσέλιδοΣτοInvoiceTXT(ByVal Είναι_ή_οχι_Ακυρωτικό As Boolean, ByVal Επανεκτύπωση As Boolean)
        Dim MyΚωδικόςΠαραστατικού As String = Trim(FrmParast.ΚωδικόςΠαραστατικούΕπιλεγμένος())
        Try
            'Δημιουργία πίνακα με τους λήπτες των γραμμών
            Dim I As Integer
            Dim MyΓραμμήΦόρμας, MyPos, MyWid As Object
            Dim MyStr, MyStrExtracted As String
            ' Same bounds as the header: footer line numbers above ΥποσέλιδοΠλήθοςΓραμμών() throw
            ' and stop the read.
            Dim MyArray(ΥποσέλιδοΠλήθοςΓραμμών()) As String 'Το Metrio kaina treboun kai oi SYNolikes grammes!
            'φόρτωση στον MyArray με τα περιεχόμενα του πίνακα φόρμας 
            Try
                Using FileRead As New System.IO.StreamReader("\iPocket\forms.txt")
                    Do
                        MyStr = FileRead.ReadLine
                        If Mid(MyStr, 1, 3) = MyΚωδικόςΠαραστατικού And Mid(MyStr, 120, 9) = "Υποσέλιδο" Then
                            MyΓραμμήΦόρμας = CInt(Mid(MyStr, 135, 10))
                            MyWid = CInt(Mid(MyStr, 145, 10))
                            MyPos = CInt(Mid(MyStr, 155, 10))
                            ' 1 Προσδιορισμός πίνακα γραμμής φόρμας
                            If Len(MyArray(MyΓραμμήΦόρμας)) <= 1 Then MyArray(MyΓραμμήΦόρμας) = Space(120) 'Γέμισμα Space κάθε γραμμής πριν συμπληρωθεί
                            'Παρατήρηση το INVOICE αλλάζει εντός της γραμμής Invoice.txt προ του checkpoint της Is_ή_οχι_ακυρωτικο
                            MyStrExtracted = Mid(MyArray(MyΓραμμήΦόρμας), 1, MyWid - 1) & Mid(Trim(ΠεριεχόμενοΠεδίου(MyStr, 0, Είναι_ή_οχι_Ακυρωτικό, Επανεκτύπωση) & Space(100)), 1, MyPos)
                            MyArray(MyΓραμμήΦόρμας) = MyStrExtracted & Mid(MyArray(MyΓραμμήΦόρμας), Len(MyStrExtracted) + 1)
                            ' End 1 Προσδιορισμός πίνακα γραμμής φόρμας
                        End If
                    Loop Until MyStr Is Nothing
                    FileRead.Close()
                End Using
            Catch ex As Exception
                MsgBox("Πρόβλημα στο αρχείο φόρμας (Υποσέλιδο): Forms.txt" & vbNewLine & "ΔημιούργησεΥποσέλιδοΣτοInvoiceTXT")
            End Try
            'Παρουσίαση
            Dim MyΚείμενοΤμήματος As String = ""
            For I = 1 To ΥποσέλιδοΠλήθοςΓραμμών()
                MyΚείμενοΤμήματος = MyΚείμενοΤμήματος & ControlChars.NewLine & MyArray(I)
            Next I
            Using FileWrite As New System.IO.StreamWriter("\iPocket\Invoice.txt", True)
                FileWrite.Write(MyΚείμενοΤμήματος)
                FileWrite.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns 0 when the text box is empty or not a number in the current culture, so the totals
    ''' are saved as 0 instead of failing.
    ''' </summary>
    Private Function ΕνημέρωσηHeaderExtracted_TextBoxΚαθΑξία() As Double
        Try
            Return CDbl(Me.TextBoxΚαθΑξία.Text)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Function ΕνημέρωσηHeaderExtracted_TextBoxΤελΑξία() As Double
        Try
            Return CDbl(Me.TextBoxΤελΑξία.Text)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Function ΕνημέρωσηHeaderExtracted_TextBoxΦΠΑ() As Double
        Try
            Return CDbl(Me.TextBoxΦΠΑ.Text)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Function ΕνημέρωσηHeaderExtracted_TextBoxΕίσπραξη() As Double
        Try
            Return CDbl(Me.TextBoxΕίσπραξη.Text)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    Private Sub ΕνημέρωσηHeader(ByVal MyID As Integer)
        ' UpdateQueryTotals receives its arguments by position: TextBoxΚαθΑξία, TextBoxΤελΑξία,
        ' TextBoxΦΠΑ, TextBoxΕίσπραξη, then MyID.
        HeadersTableAdapter.UpdateQueryTotals(ΕνημέρωσηHeaderExtracted_TextBoxΚαθΑξία(), ΕνημέρωσηHeaderExtracted_TextBoxΤελΑξία(), ΕνημέρωσηHeaderExtracted_TextBoxΦΠΑ(), ΕνημέρωσηHeaderExtracted_TextBoxΕίσπραξη(), MyID)
    End Sub
End Class
