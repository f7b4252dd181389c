Imports iPocket.My.MyProject

''' <summary>The salesman's steps through the program's screens, from its main window.</summary>
Public Module Salesman

    ''' <summary>Λοιπές Επιλογές → Παράμετροι τερματικού, and the choices on its pages.</summary>
    Public Sub ChooseParameters(ByVal printer As String, ByVal port As String, ByVal digit As String, Optional ByVal issue As String = "Εκτύπωση")
        Forms.Form1.MenuItem2.PerformClick()
        Pump()
        With Forms.FrmParams
            .ComboBox2.Text = printer
            .ComboBox3.Text = port
            .ComboBox4.Text = digit
            .TextBox1.Text = "AKY"
            .ComboBox1.Text = issue
            Tap(.PictureBox1)
        End With
    End Sub

    ''' <summary>
    ''' Παραστατικά, the customer found by the search text, the delivery address at the given row
    ''' when the customer has any, and the document type: the product list waits for the first line.
    ''' </summary>
    Public Sub StartDocument(ByVal customerSearch As String, ByVal addressRow As Integer, ByVal parCode As String)
        Tap(Forms.Form1.PictureBox1)
        Type(Forms.FrmCust.TextBox1, customerSearch)
        Tap(Forms.FrmCust.PictureBox1)
        If Forms.frmCustAddrs.CustAddrsBindingSource.Count > 0 Then
            Forms.frmCustAddrs.CustAddrsBindingSource.Position = addressRow
            Tap(Forms.frmCustAddrs.PictureBox1)
        End If
        Forms.FrmParast.ParastBindingSource.Position = Forms.FrmParast.ParastBindingSource.Find("Code", parCode)
        Tap(Forms.FrmParast.PictureBox1)
    End Sub

    ''' <summary>
    ''' Types the product code in the open product list (one match opens the line screen), then the
    ''' quantity and discount, and saves the line.
    ''' </summary>
    Public Sub AddLine(ByVal code As String, ByVal quantity As String, Optional ByVal discount As String = "0")
        Type(Forms.FrmProd.TextBox1, code)
        With Forms.FrmProdΕπιλεγμένο
            Type(.ΠοσότηταTextBox4, quantity)
            Type(.ΕκπτωσηTextBox6, discount)
            Tap(.PictureBox2)
        End With
    End Sub

    ''' <summary>The document's add button, then the line.</summary>
    Public Sub AddAnotherLine(ByVal code As String, ByVal quantity As String, Optional ByVal discount As String = "0")
        Tap(Forms.FrmDetails.PictureBox1)
        AddLine(code, quantity, discount)
    End Sub

    ''' <summary>The save button, answered Yes.</summary>
    Public Sub SaveDocument()
        Answer("Yes")
        Tap(Forms.FrmDetails.PictureBox2)
    End Sub

    ''' <summary>The print button: the number advances and the invoice is built and printed.</summary>
    Public Sub PrintDocument()
        Answer("Yes")
        Tap(Forms.FrmDetails.PictureBox4)
    End Sub

    ''' <summary>A whole document: started, its lines added, saved and printed.</summary>
    Public Sub IssueDocument(ByVal customerSearch As String, ByVal parCode As String, ByVal ParamArray codesAndQuantities() As String)
        StartDocument(customerSearch, 0, parCode)
        AddLine(codesAndQuantities(0), codesAndQuantities(1))
        For i As Integer = 2 To codesAndQuantities.Length - 1 Step 2
            AddAnotherLine(codesAndQuantities(i), codesAndQuantities(i + 1))
        Next
        SaveDocument()
        PrintDocument()
    End Sub
End Module
