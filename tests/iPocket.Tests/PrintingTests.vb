Imports iPocket.My.MyProject

''' <summary>
''' Reprints the last Invoice.txt under each printer choice and checks DOSChar's Greek converters.
''' With Καμμία nothing is written. With Intermec 6820 the text is converted, framed by control
''' bytes and written to \iPocket\Printer\PORT4.prn after one question. With ASCII αρχείο 1253 it is
''' copied to Com.txt. Reprint sets the parameters before each MenuItem6 click, so one run can try
''' all three choices.
''' </summary>
Public Class PrintingTests
    Private Const Invoice As String = "ΤΙΜΟΛΟΓΙΟ Αρ. 101" & vbCrLf & "Νερό  3.00"

    ''' <summary>Chooses the printer and port, then Επανεκτύπωση τελευταίου παραστατικού.</summary>
    Private Shared Sub Reprint(ByVal printer As String, ByVal port As String)
        ChooseParameters(printer, port, "από το 1ο")
        Forms.Form1.MenuItem6.PerformClick()
        Pump()
    End Sub

    <Fact>
    Public Sub LastInvoiceGoesConvertedToThePrinterOrToComTxt()
        RunDay(Sub()
                   File.WriteAllText("/iPocket/Invoice.txt", Invoice)
                   Forms.Form1.Show()
                   Pump()
                   Reprint("Καμμία", "COM3")
                   Assert.False(File.Exists("/iPocket/Com.txt") OrElse Directory.Exists("/iPocket/Printer"))
                   Reprint("Intermec 6820", "COM3")
                   ' Each byte becomes the character with the same code, so the comparison is byte
                   ' for byte and no code page is involved.
                   Dim sent As String = String.Join("", File.ReadAllBytes("/iPocket/Printer/PORT4.prn").Select(Function(b) ChrW(b)))
                   Assert.Equal(Chr(27) & Chr(15) & Chr(27) & "R" & Chr(14) & "silokocio aq. 101" & vbCrLf & "meqo  3.00" & vbCrLf & Chr(27) & Chr(18) & vbCrLf, sent)
                   Assert.Equal({"Η εκτύπωση τελείωσε?"}, Messages)
                   Reprint("ASCII αρχείο 1253", "COM3")
                   Assert.Equal(Invoice & Environment.NewLine, File.ReadAllText("/iPocket/Com.txt"))
               End Sub)
    End Sub

    ''' <summary>The layout's counts may stand anywhere in their ten-column fields.</summary>
    <Fact>
    Public Sub FooterFollowsCountsThatStandLeftInTheirFields()
        RunDay(Sub()
                   Dim layout As String() = File.ReadAllLines("/iPocket/forms.txt")
                   ' Keeps characters 0 to 14, then places 9, 10 and 27 at the left of fields 11,
                   ' 16 and 10 characters wide; 15 + 11 + 16 + 10 = 52, so the rest of the line
                   ' resumes at its old column.
                   layout(0) = layout(0).Substring(0, 15) & "9".PadRight(11) & "10".PadRight(16) & "27".PadRight(10) & layout(0).Substring(52)
                   File.WriteAllLines("/iPocket/forms.txt", layout)
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("ASCII αρχείο 1253", "COM1", "από το 1ο")
                   IssueDocument("C004", "TDA", "5202", "1")
               End Sub)
        Assert.Contains("Τελική αξία:       1.36", File.ReadAllText("/iPocket/Invoice.txt"))
    End Sub

    <Fact>
    Public Sub GreekLettersTakeTheCodesOfEachPrinter()
        Dim capitals As String = "ΑΒΓΔΕΖΗΘΙΚΛΜΝΞΟΠΡΣΤΥΦΧΨΩ"
        Dim small As String = "αβγδεζηθικλμνξοπρσςτυφχψ"
        Dim Codes As Func(Of String, Integer()) = Function(s) s.Select(Function(c) AscW(c)).ToArray()
        ' The 24 capitals and 24 small letters, final ς included, take codes 128 to 175 in the
        ' order they are written.
        Assert.Equal(Enumerable.Range(128, 48).ToArray(), Codes(DOSChar.ToPC8Char(capitals & small)))
        Assert.Equal({224, 225, 226, 227, 228, 229, 230, 231, 232, 233, 234, 235, 236, 237, 238, 239, 240}, Codes(DOSChar.ToPC8Char("ωάέήϊίόύϋώΆΈΉΊΌΎΏ")))
        Assert.Equal(Enumerable.Range(97, 24).ToArray(), Codes(DOSChar.ToPrint_Intermec6820_from_windows1253(capitals)))
        ' Small and accented letters convert exactly as their plain capitals do, and σ and ς both
        ' convert as Σ.
        Assert.Equal(DOSChar.ToPrint_Intermec6820_from_windows1253("ΑΒΓΔΕΖΗΘΙΚΛΜΝΞΟΠΡΣΣΤΥΦΧΨΩΑΕΗΙΟΥΩΑΕΗΙΟΥΩ"), DOSChar.ToPrint_Intermec6820_from_windows1253(small & "ωάέήίόύώΆΈΉΊΌΎΏ"))
        Assert.Equal("Ab1 €", DOSChar.ToPC8Char("Ab1 €"))
        Assert.Equal("Ab1 €", DOSChar.ToPrint_Intermec6820_from_windows1253("Ab1 €"))
    End Sub
End Class
