''' <summary>
''' Module DOSChar: turns the invoice text into the Greek character set of the chosen printer.
''' Each result character holds the byte value to send to the printer.
''' </summary>
Module DOSChar

    ' The Greek letters of code page 737 (DOS Greek, PC-8/437 printers) in code order; each string
    ' starts at the code beside it: 128-175, 224-240 and 244-245.
    Private ReadOnly Ελληνικά737() As String = {"ΑΒΓΔΕΖΗΘΙΚΛΜΝΞΟΠΡΣΤΥΦΧΨΩαβγδεζηθικλμνξοπρσςτυφχψ", "ωάέήϊίόύϋώΆΈΉΊΌΎΏ", "ΪΫ"}
    Private ReadOnly Αρχή737() As Integer = {128, 224, 244}

    ' The Intermec 6820 Greek set (ESC R 14) has the capitals only, Α=97 … Ω=120. Each letter of
    ' ΆλλαΓράμματα prints as the capital at the same place in ΩςΚεφαλαία.
    Private Const ΚεφαλαίαIntermec As String = "ΑΒΓΔΕΖΗΘΙΚΛΜΝΞΟΠΡΣΤΥΦΧΨΩ"
    Private Const ΆλλαΓράμματα As String = "αβγδεζηθικλμνξοπρσςτυφχψωάέήίόύώϊϋΐΰΆΈΉΊΌΎΏΪΫ"
    Private Const ΩςΚεφαλαία As String = "ΑΒΓΔΕΖΗΘΙΚΛΜΝΞΟΠΡΣΣΤΥΦΧΨΩΑΕΗΙΟΥΩΙΥΙΥΑΕΗΙΟΥΩΙΥ"

    ''' <summary>
    ''' Greek letters become their code page 737 codes; other characters pass unchanged.
    ''' </summary>
    Public Function ToPC8Char(ByVal s As String) As String
        Dim Αποτέλεσμα As New System.Text.StringBuilder(s.Length)
        For Each c As Char In s
            Dim Κωδικός As Integer = AscW(c)
            For j As Integer = 0 To Ελληνικά737.Length - 1
                Dim i As Integer = Ελληνικά737(j).IndexOf(c)
                If i >= 0 Then Κωδικός = Αρχή737(j) + i
            Next
            Αποτέλεσμα.Append(ChrW(Κωδικός))
        Next
        Return Αποτέλεσμα.ToString
    End Function

    ''' <summary>
    ''' Greek letters become the Intermec 6820 Greek capitals (codes 97-120); lower-case and accented
    ''' letters print as their capitals, ς as Σ. Other characters pass unchanged.
    ''' </summary>
    Public Function ToPrint_Intermec6820_from_windows1253(ByVal s As String) As String
        Dim Αποτέλεσμα As New System.Text.StringBuilder(s.Length)
        For Each c As Char In s
            Dim i As Integer = ΆλλαΓράμματα.IndexOf(c)
            If i >= 0 Then c = ΩςΚεφαλαία(i)
            i = ΚεφαλαίαIntermec.IndexOf(c)
            If i >= 0 Then c = ChrW(97 + i)
            Αποτέλεσμα.Append(c)
        Next
        Return Αποτέλεσμα.ToString
    End Function

End Module
