Imports iPocket.My.MyProject

Public Class StartTests
    <Fact>
    Public Sub MainWindowShowsTheTerminalFromTheParamsRow()
        ' Label5 joins the PDA, salesman, vehicle and area from the params row as label:value
        ' pairs separated by single spaces.
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   Assert.Equal("PDA:PDA07 Πωλητής:001 Αυτ/το:ΝΗΒ-4521 Περιοχή:Θεσσαλονίκη", Forms.Form1.Label5.Text)
               End Sub)
    End Sub
End Class
