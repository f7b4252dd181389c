Imports iPocket.My.MyProject

Public Class KeyboardTests
    <Fact>
    Public Sub TypedKeysReachTheSearchBoxesAndEnterGoesOn()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   Tap(Forms.Form1.PictureBox1)
                   Press("111")
                   Assert.Equal("111", Forms.FrmCust.TextBox1.Text)
                   Assert.Equal("C003", Forms.FrmCust.ΚωδικόςΠελάτη())
                   Press("{ENTER}")
                   Assert.Equal(1, Forms.frmCustAddrs.ΠλήθοςΔιευθύνσεων)
                   ' The address, then the first document type, TDA.
                   Press("{ENTER}")
                   Press("{ENTER}")
                   Press("6102")
                   Assert.Equal("6102", Forms.FrmProd.TextBox1.Text)
                   Assert.Equal("6102", Forms.FrmProdΕπιλεγμένο.TextBoxΚωδικόςΕίδους.Text)
                   Assert.Equal("C003", Forms.FrmDetails.CustCodeTextBox.Text)
                   ' The quantity, and Enter saves the line; a key typed on the document's lines is not written
                   ' into them, which saving the document would show.
                   Press("2")
                   Press("{ENTER}")
                   Press("9")
                   SaveDocument()
                   Assert.Equal({"6102", "2"}, {Forms.FrmDetails.DetailsDataGrid.Item(0, 0), Forms.FrmDetails.DetailsDataGrid.Item(0, 2)}.Select(Function(v) v.ToString()))
               End Sub)
    End Sub
End Class
