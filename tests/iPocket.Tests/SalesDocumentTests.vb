Imports iPocket.My.MyProject

''' <summary>
''' Drives whole sales days through the program's screens and then checks three places: the totals
''' on FrmDetails, the rows of iPocket.sdf read with Row after RunDay has returned and disposed the
''' forms, and the text of Invoice.txt and Com.txt. Every test starts from RunDay's rebuilt sample
''' data, so stock, balances and the first TDA number, 101, are the same at each start, and the
''' worked numbers hold in any test order. Answer queues replies. A box with more than one button
''' and nothing queued is answered No, and an input box with nothing queued gets an empty text.
''' </summary>
Public Class SalesDocumentTests
    <Fact>
    Public Sub InvoiceIsSavedPrintedAndPostedToStockAndBalance()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM3", "από το 1ο")
                   StartDocument("Παπαδόπουλος", 1, "TDA")
                   AddLine("5201", "3")
                   ' The customer's price list gives 0.45 instead of the list price 0.50.
                   Assert.Equal("1.35", Forms.FrmProdΕπιλεγμένο.ΑξίαTextBox8.Text)
                   ' For 6101, 2 at 0.80 less the 10% discount is 1.44, so the net sum is 1.35 +
                   ' 1.44 = 2.79 and the VAT is 3.30 − 2.79 = 0.51.
                   AddAnotherLine("6101", "2", "10")
                   Assert.Equal(2, Forms.FrmDetails.DetailsBindingSource.Count)
                   Assert.Equal("2.79", Forms.FrmDetails.TextBoxΚαθΑξία.Text)
                   Assert.Equal("0.51", Forms.FrmDetails.TextBoxΦΠΑ.Text)
                   Assert.Equal("3.30", Forms.FrmDetails.TextBoxΤελΑξία.Text)
                   SaveDocument()
                   ' Cash: the whole value is received, until Έλαβα records a part of it.
                   Assert.Equal("3.30", Forms.FrmDetails.TextBoxΕίσπραξη.Text)
                   ' The box that Έλαβα opens is answered with 2, which is stored as Pay = 2 in
                   ' the header.
                   Answer("2")
                   Tap(Forms.FrmDetails.ΕλαβαButton)
                   ' After the run, the Cust row for C001 holds the same 151.3, so the screen's
                   ' new balance is the one that gets posted.
                   Assert.Equal("151.3", Forms.FrmDetails.TextBoxΝέοΥπόλ.Text)
                   PrintDocument()
               End Sub)
        ' In this header row, SQLite returns integers as Long and reals as Double, which is why
        ' the expected values are written as 101L, 2L and 2.0.
        Assert.Equal({"TDA", 101L, "C001", 2L, 2.79, 3.3, 0.51, 2.0}, Row("SELECT ParCode, ParNo, CustCode, idAddrr, round(Total, 2), round(TotalEnd, 2), round(TotalVat, 2), round(Pay, 2) FROM Headers"))
        ' A comparison evaluates to 1 or 0 in SQLite, so multiplying by it sums each product's
        ' line alone: 5201 holds 3 at the price list's 0.45, and 6101 holds 2 at 0.80 less 10,
        ' which is 1.44.
        Assert.Equal({2L, 1L, 3.0, 0.45, 1.35, 2.0, 0.8, 10.0, 1.44}, Row("SELECT count(*), min(HeaderID), sum(Quantity * (ProdCode = '5201')), sum(Price * (ProdCode = '5201')), round(sum(Total * (ProdCode = '5201')), 2), sum(Quantity * (ProdCode = '6101')), round(sum(Price * (ProdCode = '6101')), 2), sum(Discount * (ProdCode = '6101')), round(sum(Total * (ProdCode = '6101')), 2) FROM Details"))
        Assert.Equal("101", Row("SELECT Number FROM Parast WHERE Code = 'TDA'")(0))
        ' Only rows with CustCode '0' are read; selling 3 and 2 leaves 97 and 198 of the 100 and
        ' 200 in stock.
        Assert.Equal({97.0, 198.0}, Row("SELECT (SELECT round(Ypoloipo, 2) FROM Prod WHERE Code = '5201' AND CustCode = '0'), (SELECT round(Ypoloipo, 2) FROM Prod WHERE Code = '6101' AND CustCode = '0')"))
        Assert.Equal(151.3, Math.Round(CDbl(Row("SELECT Ypoloipo FROM Cust WHERE Code = 'C001'")(0)), 2))
        Dim invoice As String = File.ReadAllText("/iPocket/Invoice.txt")
        Assert.Contains("Τιμολόγιο - Δελτίο Αποστολής", invoice)
        Assert.Contains("TDA  Αρ. 101", invoice)
        Assert.Contains("Παπαδόπουλος Γεώργιος", invoice)
        Assert.Contains("Παράδοση: Αποθήκη", invoice)
        Assert.Contains("5201   Νερό 1,5 λίτρο           ΤΕΜ  3.00     0.45", invoice)
        Assert.Contains("Τελική αξία:       3.30", invoice)
        ' Com.txt holds the same text with one line end added.
        Assert.Equal(invoice & Environment.NewLine, File.ReadAllText("/iPocket/Com.txt"))
    End Sub
End Class

''' <summary>
''' Issues three documents and then reads FrmTameio's grid, opened by Form1's PictureBox4. Each row
''' joins its first four cells with spaces, and sorting the rows makes the check independent of grid
''' order.
''' </summary>
Public Class CashSummaryTests
    <Fact>
    Public Sub SummaryHasOneRowPerDocumentCodeWithCountValueAndReceipts()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   IssueDocument("C001", "TDA", "5201", "2")
                   IssueDocument("C002", "APL", "6102", "10")
                   IssueDocument("C004", "TDA", "5202", "1")
                   Tap(Forms.Form1.PictureBox4)
                   With Forms.FrmTameio
                       Dim rows = Enumerable.Range(0, .ΤαμείοBindingSource.Count).Select(Function(i) String.Join(" ", Enumerable.Range(0, 4).Select(Function(c) .ΤαμείοDataGrid.Item(i, c).ToString())))
                       ' TDA sums C001's two 5201 and C004's one 5202 to 2.38, all of it received;
                       ' the ten 6102 under APL come to 8.61 with nothing received.
                       Assert.Equal({"APL 1 8.61 0", "TDA 2 2.38 2.38"}, rows.OrderBy(Function(r) r))
                   End With
               End Sub)
    End Sub
End Class

''' <summary>
''' Removing a line gives its quantity back to the stock in the product list, and closing with
''' PictureBox2 answered No, or with PictureBox3, leaves Headers and Details empty.
''' </summary>
Public Class RemoveAndDropTests
    <Fact>
    Public Sub RemovedLineGivesItsStockBackAndDroppedDocumentsLeaveNoRows()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   StartDocument("C001", 0, "TDA")
                   AddLine("5201", "3")
                   AddAnotherLine("6101", "2")
                   ' The current row in the list is 6101, showing 200 − 2 = 198.
                   Assert.Equal(198.0, Forms.FrmProd.ΥπόλοιποΕπιλεγμένηςΓραμμήςGet())
                   ' The product list is still on 6101 when the first line, 5201, is removed.
                   Forms.FrmDetails.DetailsBindingSource.Position = 0
                   Tap(Forms.FrmDetails.Button1)
                   ' 5201 returns to 100 once its line of 3 is removed, while 6101 keeps 198.
                   Assert.Equal({100.0, 198.0}, {"5201", "6101"}.Select(Function(code) CDbl(Forms.FrmProd.IPocketDataSet.Prod.Select("Code = '" & code & "'")(0)("Ypoloipo"))))
                   Assert.Equal(1, Forms.FrmDetails.DetailsBindingSource.Count)
                   ' Only 6101's 2 at 0.80, which is 1.60 with no discount, remain, and with VAT
                   ' that comes to 1.97.
                   Assert.Equal("1.97", Forms.FrmDetails.TextBoxΤελΑξία.Text)
                   Answer("No")
                   Tap(Forms.FrmDetails.PictureBox2)
                   Assert.False(Forms.FrmDetails.Visible)
                   Assert.Equal({0L, 0L}, Row("SELECT (SELECT count(*) FROM Headers), (SELECT count(*) FROM Details)"))
                   StartDocument("C002", 0, "APL")
                   AddLine("6102", "1")
                   ' Nothing is queued for this close, and the empty tables after the run show
                   ' that it kept nothing either.
                   Tap(Forms.FrmDetails.PictureBox3)
                   Assert.False(Forms.FrmDetails.Visible)
               End Sub)
        Assert.Equal({0L, 0L}, Row("SELECT (SELECT count(*) FROM Headers), (SELECT count(*) FROM Details)"))
    End Sub
End Class

''' <summary>
''' Checks the line screen, FrmProdΕπιλεγμένο, with a search text, a decimal quantity and text that
''' is not a number in the price and discount boxes.
''' </summary>
Public Class LineScreenTests
    ''' <summary>A decimal quantity is valued as typed; letters in the price or discount change nothing.</summary>
    <Fact>
    Public Sub DecimalQuantityIsValuedAndSavedAsTyped()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   StartDocument("C001", 0, "TDA")
                   ' A wildcard inside the search is searched as typed, and no product is current.
                   Type(Forms.FrmProd.TextBox1, "5*0")
                   Assert.Equal(0, Forms.FrmProd.ProdBindingSource.Count)
                   Type(Forms.FrmProd.TextBox1, "5201")
                   With Forms.FrmProdΕπιλεγμένο
                       Type(.ΠοσότηταTextBox4, "1.5")
                       ' 1.5 × 0.45 = 0.675, and 100 − 1.5 = 98.5 of 5201's stock; the value keeps
                       ' three decimals.
                       Assert.Equal({"0.675", "98.5"}, {.ΑξίαTextBox8.Text, .ΥπόλοιποTextBox9.Text})
                       Type(.ΤιμήTextBox5, "x")
                       Type(.ΕκπτωσηTextBox6, "x")
                       ' Text in price or discount that is not a number leaves the previous value,
                       ' 0.675.
                       Assert.Equal("0.675", .ΑξίαTextBox8.Text)
                       Type(.ΤιμήTextBox5, "0.45")
                       Type(.ΕκπτωσηTextBox6, "0")
                       Tap(.PictureBox2)
                   End With
               End Sub)
        ' Details keeps the fraction as typed: the quantity is 1.5 and the value is 0.675.
        Assert.Equal({1.5, 0.675}, Row("SELECT round(Quantity, 1), round(Total, 3) FROM Details"))
    End Sub
End Class

''' <summary>
''' With an empty payment code the document counts as credit, so nothing is received and the whole
''' 1.36 goes to the balance.
''' </summary>
Public Class PaymentTests
    <Fact>
    Public Sub PaymentCodeThatIsNoNumberCountsAsCredit()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM1", "από το 1ο")
                   StartDocument("C004", 0, "TDA")
                   AddLine("5202", "1")
                   SaveDocument()
                   With Forms.FrmDetails
                       Type(.TextBoxΤρΠληρωμής, "")
                       Assert.Equal({"Με πίστωση", "0", "1.36"}, {.TextBoxΤρΠληρωμήςΠεριγραφή.Text, .TextBoxΕίσπραξη.Text, .TextBoxΝέοΥπόλ.Text})
                   End With
                   PrintDocument()
               End Sub)
        Assert.Contains("Πληρωμή: Επι πιστώσει", File.ReadAllText("/iPocket/Invoice.txt"))
        ' Pay is stored as 0, matching the credit shown on the screen and on the printout.
        Assert.Equal(0.0, Row("SELECT round(Pay, 2) FROM Headers")(0))
    End Sub
End Class

''' <summary>
''' Under mode two, C003's document is limited to cash and PictureBox5 is hidden; under mode one,
''' C002's document only warns and keeps code 99 until PictureBox5 switches it to cash.
''' </summary>
Public Class PlafondAndSearchTests
    <Fact>
    Public Sub OverThePlafondModeTwoForcesCashAndModeOneOnlyWarns()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   StartDocument("C003", 0, "TDA")
                   AddLine("6102", "1")
                   With Forms.FrmDetails
                       Assert.Equal("Προσοχή, υπέρβαση πλαφόν! Επιτρέπεται μόνο μετρητά.", .TextBoxΜήνυμα.Text)
                       Assert.Equal("1", .TextBoxΤρΠληρωμής.Text)
                       Assert.False(.PictureBox5.Visible)
                   End With
                   Answer("No")
                   Tap(Forms.FrmDetails.PictureBox2)
                   ' A customer without delivery addresses goes straight to the document types.
                   Tap(Forms.Form1.PictureBox1)
                   Type(Forms.FrmCust.TextBox1, "C002")
                   Tap(Forms.FrmCust.PictureBox1)
                   Assert.True(Forms.FrmParast.Visible)
                   Forms.FrmParast.ParastBindingSource.Position = 0
                   Tap(Forms.FrmParast.PictureBox1)
                   AddLine("5202", "1")
                   SaveDocument()
                   With Forms.FrmDetails
                       Assert.Equal("Προσοχή, προειδοποίηση υπέρβασης πλαφόν!", .TextBoxΜήνυμα.Text)
                       Assert.Equal("99", .TextBoxΤρΠληρωμής.Text)
                       ' Before the switch the new balance is 801.36; after it, 1.36 is received
                       ' and the balance falls to 800, so C002 starts at 800.
                       Assert.Equal("801.36", .TextBoxΝέοΥπόλ.Text)
                       Assert.True(.PictureBox5.Visible)
                       Tap(.PictureBox5)
                       Assert.Equal("Μετρητά", .TextBoxΤρΠληρωμήςΠεριγραφή.Text)
                       Assert.Equal("1.36", .TextBoxΕίσπραξη.Text)
                       Assert.Equal("800", .TextBoxΝέοΥπόλ.Text)
                   End With
               End Sub)
    End Sub

    ''' <summary>
    ''' After a tapped row the search shortens the list: typed on the grid, it reaches the search box;
    ''' the ">" button searches names and tax numbers only, so the tapped row is left out.
    ''' </summary>
    <Theory>
    <InlineData("", "111", "C003", "2310555666", "450", 3L)>
    <InlineData("0", ">", "C002", "2310333444", "800", 0L)>
    Public Sub CustomerFoundAfterATappedRowGoesOnWithItsAddressAndBalance(ByVal typedFirst As String, ByVal search As String, ByVal customer As String, ByVal tel As String, ByVal balance As String, ByVal address As Long)
        ' Row 3 of the customer grid is tapped after an empty search or a search for 0. Then
        ' either 111 typed on the grid or the > button picks the customer. Its address count, 3 or
        ' none, decides whether the address screen is passed.
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM1", "από το 1ο")
                   Tap(Forms.Form1.PictureBox1)
                   Type(Forms.FrmCust.TextBox1, typedFirst)
                   TapCell(Forms.FrmCust.CustDataGrid, 3, 1)
                   If search = ">" Then Tap(Forms.FrmCust.Button1) Else Press(search)
                   Assert.Equal({tel, balance}, {Forms.FrmCust.TelTextBox.Text, Forms.FrmCust.ΥπόλοιποTextBox.Text})
                   Tap(Forms.FrmCust.PictureBox1)
                   ' Only a customer with addresses is shown frmCustAddrs.
                   If address > 0 Then Tap(Forms.frmCustAddrs.PictureBox1)
                   Tap(Forms.FrmParast.PictureBox1)
                   AddLine("5202", "4")
                   SaveDocument()
                   PrintDocument()
               End Sub)
        ' idAddrr is 3 for C003 and 0 for C002, which has no addresses.
        Assert.Equal({customer, address}, Row("SELECT CustCode, idAddrr FROM Headers WHERE ParNo = 101"))
        ' The printed previous balance is the one the customer screen showed, written with two
        ' decimals.
        Assert.Contains("Πρ. υπόλοιπο:      " & balance & ".00", File.ReadAllText("/iPocket/Invoice.txt"))
    End Sub

    <Fact>
    Public Sub ProductSearchWaitsForTheChosenDigit()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 3ο")
                   StartDocument("C004", 0, "APL")
                   Type(Forms.FrmProd.TextBox1, "52")
                   ' With the third digit chosen, two typed digits still leave five rows, and the
                   ' third digit narrows the list to two.
                   Assert.Equal(5, Forms.FrmProd.ProdBindingSource.Count)
                   Type(Forms.FrmProd.TextBox1, "520")
                   Assert.Equal(2, Forms.FrmProd.ProdBindingSource.Count)
                   Forms.FrmParams.ComboBox4.Text = "μόνο στο 2ο"
                   Type(Forms.FrmProd.TextBox1, "6")
                   ' Under "μόνο στο 2ο" the count stays at 2 for 6, 61 and 610 alike.
                   Assert.Equal(2, Forms.FrmProd.ProdBindingSource.Count)
                   Type(Forms.FrmProd.TextBox1, "61")
                   Assert.Equal(2, Forms.FrmProd.ProdBindingSource.Count)
                   Type(Forms.FrmProd.TextBox1, "610")
                   Assert.Equal(2, Forms.FrmProd.ProdBindingSource.Count)
                   Type(Forms.FrmProd.TextBox1, "70")
                   Assert.Equal(1, Forms.FrmProd.ProdBindingSource.Count)
                   ' 70 matches a single product, and the line screen is shown.
                   Assert.True(Forms.FrmProdΕπιλεγμένο.Visible)
               End Sub)
    End Sub
End Class

''' <summary>
''' The customer list stays open after printing, and the next document is started from it; the tests
''' check that its lines, totals, number and the customer's balance are its own.
''' </summary>
Public Class NextDocumentTests
    ''' <summary>The next document is started from the customer list that stays open after printing.</summary>
    Private Shared Sub StartFromTheList(ByVal customerSearch As String)
        Type(Forms.FrmCust.TextBox1, customerSearch)
        Tap(Forms.FrmCust.PictureBox1)
        ' The address screen is passed only when the customer has addresses.
        If Forms.frmCustAddrs.CustAddrsBindingSource.Count > 0 Then Tap(Forms.frmCustAddrs.PictureBox1)
        ' Position 0 is the first document type, TDA.
        Forms.FrmParast.ParastBindingSource.Position = 0
        Tap(Forms.FrmParast.PictureBox1)
    End Sub

    <Fact>
    Public Sub NextDocumentShowsTotalsSavesAndPrintsOnlyItsOwnLines()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM3", "από το 1ο")
                   IssueDocument("C002", "TDA", "5202", "4")
                   StartFromTheList("C003")
                   AddLine("6102", "1")
                   With Forms.FrmDetails
                       ' Only the new 6102 line is listed, with none of the four 5202 from C002's
                       ' document.
                       Assert.Equal({"6102"}, Enumerable.Range(0, .DetailsBindingSource.Count).Select(Function(i) CStr(.DetailsDataGrid.Item(i, 0))))
                       Assert.Equal("0.65", .TextBoxΚαθΑξία.Text)
                       Assert.Equal("0.80", .TextBoxΤελΑξία.Text)
                       Assert.StartsWith("Μίνι Μάρκετ Δημητρίου", .Label9.Text)
                   End With
                   SaveDocument()
                   PrintDocument()
               End Sub)
        ' The second TDA is numbered 102 and holds only C003's 0.65 net, 0.15 VAT and 0.80 total.
        Assert.Equal({"C003", 0.65, 0.8, 0.15}, Row("SELECT CustCode, round(Total, 2), round(TotalEnd, 2), round(TotalVat, 2) FROM Headers WHERE ParNo = 102"))
        Dim invoice As String = File.ReadAllText("/iPocket/Invoice.txt")
        Assert.Contains("6102   Αναψυκτικό κόλα 330ml", invoice)
        Assert.DoesNotContain("5202", invoice)
        Assert.Contains("Τελική αξία:       0.80", invoice)
    End Sub

    <Fact>
    Public Sub NextDocumentLeftWithoutLinesClosesWithoutSaving()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM3", "από το 1ο")
                   IssueDocument("C002", "TDA", "5202", "4")
                   StartFromTheList("C003")
                   Tap(Forms.FrmProd.PictureBox3)
                   Assert.Equal(0, Forms.FrmDetails.DetailsBindingSource.Count)
                   Tap(Forms.FrmDetails.PictureBox2)
                   Assert.False(Forms.FrmDetails.Visible)
               End Sub)
        ' The whole run recorded exactly these two texts, TDA stays at 101 and Headers has one
        ' row, so the empty second document was neither saved nor numbered.
        Assert.Equal({"Να αποθηκευτεί;", "Να εκτυπωθεί;"}, Messages)
        Assert.Equal("101", Row("SELECT Number FROM Parast WHERE Code = 'TDA'")(0))
        Assert.Equal(1L, Row("SELECT count(*) FROM Headers")(0))
    End Sub

    <Fact>
    Public Sub CustomersBalanceFollowsEachPrintedDocument()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   IssueDocument("C002", "TDA", "5202", "4")
                   Type(Forms.FrmCust.TextBox1, "C002")
                   ' The four 5202 have added 5.42 to C002's starting 800.
                   Assert.Equal(805.42, Forms.FrmCust.Υπόλοιπο)
                   StartFromTheList("C002")
                   AddLine("5202", "1")
                   SaveDocument()
                   PrintDocument()
               End Sub)
        ' The second document adds the value of one 5202: 805.42 + 1.36 = 806.78.
        Assert.Equal(806.78, Math.Round(CDbl(Row("SELECT Ypoloipo FROM Cust WHERE Code = 'C002'")(0)), 2))
    End Sub
End Class
