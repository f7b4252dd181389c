Imports iPocket.My.MyProject

Public Class ViewTests
    ''' <summary>
    ''' Types the text, taps the search button and returns how many rows the binding source holds
    ''' after that tap, so the filter is read as it stands when Tap returns.
    ''' </summary>
    Private Shared Function Search(ByVal box As TextBox, ByVal button As Button, ByVal source As BindingSource, ByVal text As String) As Integer
        Type(box, text)
        Tap(button)
        Return source.Count
    End Function

    <Fact>
    Public Sub CustomersViewListsAllAndSearchesByNameOrTaxNumber()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   Tap(Forms.Form1.PictureBox2)
                   With Forms.FrmCustView
                       ' All four customers are listed before any search.
                       Assert.Equal(4, .CustBindingSource.Count)
                       ' The lowercase "μάρκετ" finds "Μάρκετ", so the name search ignores case;
                       ' the grid's current row, column 1, is that customer's name.
                       Assert.Equal(1, Search(.TextBox1, .Button1, .CustBindingSource, "μάρκετ"))
                       Assert.Equal("Μίνι Μάρκετ Δημητρίου", .CustDataGrid.Item(.CustDataGrid.CurrentRowIndex, 1))
                       ' "0987" matches through the tax number rather than the name.
                       Assert.Equal(1, Search(.TextBox1, .Button1, .CustBindingSource, "0987"))
                       ' An apostrophe inside the text still finds the one customer, so the quote
                       ' is taken as part of the name.
                       Assert.Equal(1, Search(.TextBox1, .Button1, .CustBindingSource, "Ο'Μή"))
                       ' The customer code is not among the searched fields, so "C001" finds
                       ' nothing.
                       Assert.Equal(0, Search(.TextBox1, .Button1, .CustBindingSource, "C001"))
                       ' A wildcard typed inside the text is searched as typed.
                       Assert.Equal(0, Search(.TextBox1, .Button1, .CustBindingSource, "Ο*Μή"))
                   End With
                   ' No search, including the ones with a quote or an asterisk, raised a message.
                   Assert.Empty(Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub StockViewListsTheVanStockAndSearchesByDescriptionOrCode()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   Tap(Forms.Form1.PictureBox3)
                   With Forms.FrmProdView
                       ' Column 0 of each grid row gives the codes in the order 5201, 5202, 6101,
                       ' 6102.
                       Assert.Equal({"5201", "5202", "6101", "6102"}, Enumerable.Range(0, .ProdBindingSource.Count).Select(Function(i) CStr(.ProdDataGrid.Item(i, 0))))
                       Assert.Equal(1, Search(.TextBox1, .Button1, .ProdBindingSource, "Μπύρα"))
                       Assert.Equal(1, Search(.TextBox1, .Button1, .ProdBindingSource, "5202"))
                       ' A trailing quote finds nothing, and the empty Messages check below shows
                       ' it raised no error.
                       Assert.Equal(0, Search(.TextBox1, .Button1, .ProdBindingSource, "κόλα'"))
                       ' The asterisk is not a wildcard here, so no code matches "5*0".
                       Assert.Equal(0, Search(.TextBox1, .Button1, .ProdBindingSource, "5*0"))
                   End With
                   Assert.Empty(Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub DialogsOpenOnTheCallersRowAndHeadersListTheSavedDocuments()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   IssueDocument("C003", "APL", "6102", "1")
                   IssueDocument("C002", "TDA", "5202", "2")
                   ' Each dialog's Instance gets the caller's binding source and shows the row at
                   ' its Position when called, so Position 2 must give the third customer.
                   Forms.FrmCust.CustBindingSource.Position = 2
                   Dim summary As CustSummaryViewDialog = CustSummaryViewDialog.Instance(Forms.FrmCust.CustBindingSource)
                   summary.Show()
                   Pump()
                   Assert.Equal("Μίνι Μάρκετ Δημητρίου", summary.NameLabel1.Text)
                   Forms.FrmCust.CustBindingSource.Position = 1
                   Dim edit As CustEditViewDialog = CustEditViewDialog.Instance(Forms.FrmCust.CustBindingSource)
                   edit.Show()
                   Pump()
                   Assert.Equal("Κωνσταντίνου & ΣΙΑ Ο.Ε.", edit.NameTextBox.Text)
                   ' The product list is still on the last line's search, 5202.
                   Dim product As ProdSummaryViewDialog = ProdSummaryViewDialog.Instance(Forms.FrmProd.ProdBindingSource)
                   product.Show()
                   Pump()
                   Assert.Equal("Χυμός πορτοκάλι 1 λίτρο", product.DescLabel1.Text)
                   Forms.FrmHeaders.Show()
                   Pump()
                   ' The headers grid lists the saved documents in the order they were issued: APL
                   ' for C003 first, then TDA.
                   Assert.Equal({"APL", "TDA"}, Enumerable.Range(0, Forms.FrmHeaders.HeadersBindingSource.Count).Select(Function(i) CStr(Forms.FrmHeaders.HeadersDataGrid.Item(i, 0))))
               End Sub)
    End Sub
End Class
