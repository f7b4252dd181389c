Imports iPocket.My.MyProject

''' <summary>
''' Checks FrmParams in two ways: choices made in one run are read back after RunProgram starts the
''' program again with new default forms but keeps iPocket.sdf and \iPocket, and Form1's PictureBox1
''' refuses to open the customer list, one message per tap, until the printer type, the COM port and
''' the search digit are all set.
''' </summary>
Public Class ParamsTests
    <Fact>
    Public Sub ChoicesAreKeptAcrossARestart()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   ChooseParameters("Intermec 6820", "COM7", "μόνο στο 4ο", "FTP")
               End Sub)
        ' There is no RunDay here, so the database and folders from the run above remain, and
        ' every value below comes back from what that run stored; ComboBox3 shows the port once
        ' FrmParams is opened.
        RunProgram(Sub()
                       Assert.Equal("Intermec 6820", Forms.FrmParams.ΠροεπιλεγμένοςΕκτυπωτής)
                       Assert.Equal("COM7", Forms.FrmParams.ΠροεπιλεγμένηComm)
                       Assert.Equal("μόνο στο 4ο", Forms.FrmParams.ΨηφίοΑναζήτησηςΕιδών())
                       Assert.Equal("AKY", Forms.FrmParams.Ακυρωτικο)
                       Assert.Equal("FTP", Forms.FrmParams.ComboBox1.Text)
                       Forms.FrmParams.Show()
                       Pump()
                       Assert.Equal("COM7", Forms.FrmParams.ComboBox3.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub DocumentsWaitForPrinterPortAndSearchDigit()
        RunDay(Sub()
                   Forms.Form1.Show()
                   Pump()
                   Tap(Forms.Form1.PictureBox1)
                   Forms.FrmParams.ComboBox2.Text = "Καμμία"
                   Tap(Forms.Form1.PictureBox1)
                   Forms.FrmParams.ComboBox3.Text = "COM1"
                   Tap(Forms.Form1.PictureBox1)
                   ' Before each tap one more choice was set, so Messages holding exactly these
                   ' three, in this order, shows that each tap raised one box naming the first
                   ' choice still missing.
                   Assert.Equal({"Πρέπει να επιλέξετε τύπο εκτυπωτή. (Στις παραμέτρους)",
                                 "Πρέπει να επιλέξετε την θύρα Com του εκτυπωτή. (Στις παραμέτρους)",
                                 "Πρέπει να επιλέξετε το ψηφίο αναζήτησης των ειδών. (Στις παραμέτρους)"}, Messages)
                   Assert.False(Forms.FrmCust.Visible)
                   Forms.FrmParams.ComboBox4.Text = "από το 2ο"
                   Tap(Forms.Form1.PictureBox1)
                   Assert.True(Forms.FrmCust.Visible)
               End Sub)
    End Sub
End Class
