Imports iPocket.My.MyProject

Public Class DocumentListTests
    ''' <summary>Λίστα παραστατικών, with the row of the given document number tapped.</summary>
    Private Shared Sub OpenListAt(ByVal parNo As Integer)
        ' The list is opened from Form1's menu, and Pump is called before the list's controls are
        ' read.
        Forms.Form1.MenuItem4.PerformClick()
        Pump()
        With Forms.FrmΛίσταΠαραστατικών
            ' Find gives the position in the binding source of the row whose ParNo is parNo, and
            ' that position is tapped as the grid's row, in column 0. This matches only while the
            ' grid shows the source's rows in the source's order.
            TapCell(.ΛίσταΠαραστατικώνDataGrid, .ΛίσταΠαραστατικώνBindingSource.Find("ParNo", parNo), 0)
        End With
    End Sub

    <Fact>
    Public Sub ListedDocumentOpensReprintsWithItsOwnNumberAndIsCancelled()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM1", "από το 1ο")
                   ' There are two documents, for C001 and C002. The first TDA issued takes number
                   ' 101, which the asserts below rely on.
                   IssueDocument("C001", "TDA", "5201", "3", "6101", "2")
                   IssueDocument("C002", "TDA", "5202", "1")
                   OpenListAt(101)
                   Tap(Forms.FrmΛίσταΠαραστατικών.Button4)
                   Assert.Equal(3, Forms.FrmDetails.TabControl1.SelectedIndex)
                   Assert.Equal("3.49", Forms.FrmDetails.TextBoxΤελΑξία.Text)
                   OpenListAt(101)
                   ' Both Yes answers are set up before the tap, because the action asks its
                   ' questions while the tap runs.
                   Answer("Yes", "Yes")
                   Tap(Forms.FrmΛίσταΠαραστατικών.PictureBox3)
                   Dim reprint As String = File.ReadAllText("/iPocket/Invoice.txt")
                   Assert.Contains("TDA  Αρ. 101", reprint)
                   Assert.Contains("Παπαδόπουλος Γεώργιος", reprint)
                   Assert.Contains("Τελική αξία:       3.49", reprint)
                   OpenListAt(101)
                   Answer("Yes", "Yes")
                   Tap(Forms.FrmΛίσταΠαραστατικών.PictureBox1)
                   Dim cancellation As String = File.ReadAllText("/iPocket/Invoice.txt")
                   Assert.Contains("Ακρωτικό σημείωμα", cancellation)
                   Assert.Contains("AKY  Αρ. 1 ", cancellation)
                   Assert.Contains("5201   Νερό 1,5 λίτρο           ΤΕΜ  -3.00", cancellation)
                   Assert.Contains("Τελική αξία:       -3.49", cancellation)
                   ' The cancellation prints negated quantities and total under the next AKY
                   ' number. The COM1 file receives the same text followed by a line break.
                   Assert.Equal(cancellation & Environment.NewLine, File.ReadAllText("/iPocket/Com.txt"))
               End Sub)
        ' Read after RunDay returns, Parast holds the last number used for each code: TDA 102
        ' after issuing 101 and 102, and AKY 1 after one cancellation.
        Assert.Equal({"102", "1"}, {Row("SELECT Number FROM Parast WHERE Code = 'TDA'")(0), Row("SELECT Number FROM Parast WHERE Code = 'AKY'")(0)})
    End Sub

    <Fact>
    Public Sub ActionsTakeTheCurrentRowsDocumentAndNothingWithoutOne()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM1", "από το 1ο")
                   ' An empty list: its new row tapped, then reprint.
                   Forms.Form1.MenuItem4.PerformClick()
                   Pump()
                   ' Row 0 of an empty list is its new row, and reprinting from it must raise no
                   ' message.
                   TapCell(Forms.FrmΛίσταΠαραστατικών.ΛίσταΠαραστατικώνDataGrid, 0, 0)
                   Tap(Forms.FrmΛίσταΠαραστατικών.PictureBox3)
                   Assert.Empty(Messages)
                   IssueDocument("C001", "TDA", "5201", "3")
                   ' The list opens on its first row, which is reprinted without a tap.
                   File.Delete("/iPocket/Invoice.txt")
                   Forms.Form1.MenuItem4.PerformClick()
                   Pump()
                   Answer("Yes", "Yes")
                   Tap(Forms.FrmΛίσταΠαραστατικών.PictureBox3)
               End Sub)
        ' Invoice.txt was deleted before the list reopened, so this text can only come from
        ' reprinting the first row, which was current with no tap.
        Assert.Contains("5201   Νερό 1,5 λίτρο           ΤΕΜ  3.00", File.ReadAllText("/iPocket/Invoice.txt"))
    End Sub

    <Fact>
    Public Sub DocumentOfATappedCustomerIsReprintedAndCancelledWithThatCustomer()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM1", "από το 1ο")
                   Tap(Forms.Form1.PictureBox1)
                   ' Row 1 is the second customer, whose details (C002) the prints below must
                   ' carry.
                   TapCell(Forms.FrmCust.CustDataGrid, 1, 1)
                   Tap(Forms.FrmCust.PictureBox1)
                   Tap(Forms.FrmParast.PictureBox1)
                   AddLine("5202", "4")
                   SaveDocument()
                   PrintDocument()
                   ' The reprint, then the cancellation.
                   For Each printed In {(Action:=Forms.FrmΛίσταΠαραστατικών.PictureBox3, Number:="TDA  Αρ. 101 ", Line:="ΤΕΜ  4.00"),
                                        (Action:=Forms.FrmΛίσταΠαραστατικών.PictureBox1, Number:="AKY  Αρ. 1 ", Line:="ΤΕΜ  -4.00")}
                       ' Each action reopens the list at 101, so the cancellation starts from the
                       ' list just as the reprint does. Both must print the tapped customer's
                       ' name, VAT number and previous balance.
                       OpenListAt(101)
                       Answer("Yes", "Yes")
                       Tap(printed.Action)
                       Dim invoice As String = File.ReadAllText("/iPocket/Invoice.txt")
                       Assert.Contains("Πελάτης: C002   Κωνσταντίνου & ΣΙΑ Ο.Ε.", invoice)
                       Assert.Contains("ΑΦΜ: 098765432", invoice)
                       Assert.Contains("Πρ. υπόλοιπο:      805.42", invoice)
                       Assert.Contains(printed.Number, invoice)
                       Assert.Contains(printed.Line, invoice)
                   Next
               End Sub)
    End Sub
End Class
