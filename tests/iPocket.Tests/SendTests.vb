Imports iPocket.My.MyProject

''' <summary>
''' Two documents are issued in one day, the first with print chosen and the second with FTP, so
''' that the file the send screen hands over holds both.
''' </summary>
Public Class SendTests
    <Fact>
    Public Sub DocumentsAreWrittenToInvoicesTxtAndHandedToTheFtpClient()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Καμμία", "COM1", "από το 1ο")
                   IssueDocument("C001", "TDA", "5201", "3", "6101", "2")
                   ' In FTP mode the print button opens the send screen instead of printing.
                   ChooseParameters("Καμμία", "COM1", "από το 1ο", "FTP")
                   IssueDocument("C002", "APL", "5202", "1")
                   Assert.True(Forms.ftpTest.Visible)
                   Tap(Forms.ftpTest.Button1)
               End Sub)
        ' Invoices.txt is expected in this order: the column header, one Header line per document
        ' in issue order, an 18-field line, the three Detail lines (5201 and 6101 from TDA, then
        ' 5202 from APL), and the -end- marker, for eight lines.
        Dim lines As String() = File.ReadAllLines("/iPocket/Invoices.txt")
        Assert.Equal("ParCode;ParNo;Date;CustCode;SalesMan;Agreement;id;idAddrr;Total;TotalVat;TotalEnd;Pay", lines(0))
        Assert.StartsWith("Header TDA;101;", lines(1))
        Assert.StartsWith("Header APL;201;", lines(2))
        ' The second document's totals are its own line's, not those of the first document's last line.
        Assert.EndsWith(";1.2;0.16;1.36;0", lines(2))
        ' Rounding in the query keeps floating-point residue out of the exact comparison with
        ' C002's balance after its APL document.
        Assert.Equal(801.36, Row("SELECT round(Ypoloipo, 2) FROM Cust WHERE Code = 'C002'")(0))
        Assert.Equal(18, lines(3).Split(";"c).Length)
        Assert.All(lines.Skip(4).Take(3), Sub(l) Assert.StartsWith("Detail ", l))
        Assert.Equal({"5201", "6101", "5202"}, lines.Skip(4).Take(3).Select(Function(l) l.Split(";"c)(2)))
        Assert.Equal("-end-", lines(7))
        Assert.Equal(8, lines.Length)
        ' The FTP client's Office copy must match the local file's text exactly.
        Assert.Equal(File.ReadAllText("/iPocket/Invoices.txt"), File.ReadAllText("/iFTPClient/Office/Invoices.txt"))
    End Sub
End Class
