''' <summary>
''' Module PrintToFile
''' </summary>
Module PrintToFile

    Public idHeader As Integer
    Public ΚωδικόςΣυναλλασσόμενου As String
    Public Επωνυμία As String
    ''' <summary>
    ''' Item codes and descriptions are kept in two independent shared lists, and nothing in this
    ''' module keeps their lengths or order matched.
    ''' </summary>
    Public ΚωδικόςΕίδους As New List(Of String)
    Public ΠεριγραφήΕίδους As New List(Of String)

    ''' <summary>
    ''' Appends with no check for duplicates or Nothing.
    ''' </summary>
    Public Sub ΠρόσθεσεΣτηνΛίσταΚωδικόΕίδους(ByVal ΝέοςΚωδικός As String)
        ΚωδικόςΕίδους.Add(ΝέοςΚωδικός)
    End Sub
    Public Sub ΠρόσθεσεΣτηνΛίσταΠεριγραφήΕίδους(ByVal ΝέοΠεριγραφή As String)
        ΠεριγραφήΕίδους.Add(ΝέοΠεριγραφή)
    End Sub

    ''' <summary>
    ''' Clears only the code list; the description list keeps its entries until its own clear
    ''' routine is called.
    ''' </summary>
    Public Sub ΚαθάρισεΤηνΛίσταΚωδικόΕίδους()
        ΚωδικόςΕίδους.Clear()
    End Sub
    Public Sub ΚαθάρισεΤηνΛίσταΠεριγραφήΕίδους()
        ΠεριγραφήΕίδους.Clear()
    End Sub

End Module
