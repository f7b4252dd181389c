Imports iPocket.My.MyProject

Public Class CaptionTests
    <Fact>
    Public Sub SmallButtonsDrawTheirCaptions()
        RunProgram(Sub()
                       For Each button As Button In {Forms.FrmCust.Button1, Forms.FrmCustView.Button1, Forms.FrmProd.Button1, Forms.FrmProdView.Button1, Forms.FrmDetails.Button1, Forms.FrmDetails.ΕλαβαButton}
                           Using picture As New Bitmap(button.Width, button.Height)
                               ' The count below uses Range(3, Width - 6), which leaves a 3-pixel
                               ' margin on each side: for a 40-pixel button, x runs 3 to 36 and
                               ' skips 0–2 and 37–39.
                               button.DrawToBitmap(picture, New Rectangle(Point.Empty, button.Size))
                               ' Inside the border, the caption is the only dark ink.
                               Dim ink As Integer = Enumerable.Range(3, button.Width - 6).Sum(Function(x) Enumerable.Range(3, button.Height - 6).Count(Function(y) picture.GetPixel(x, y).GetBrightness() < 0.4))
                               ' The message gives the form's name and the caption, so a failure
                               ' names the button that drew no ink.
                               Assert.True(ink > 0, button.FindForm().Name & " " & button.Text)
                           End Using
                       Next
                   End Sub)
    End Sub
End Class
