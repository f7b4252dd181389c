Module Paths
    ''' <summary>
    ''' Επιστρέφει το Path της εφαρμογής στην PDA
    ''' </summary>
    ''' <returns>string</returns>
    ''' <remarks>Στην PDA</remarks>
    Public Function ΕφαρμογήςPathΣτοPDA() As String
        ' Current directory, not the assembly folder the table adapters use for iPocket.sdf.
        Dim strReturn As String = System.IO.Directory.GetCurrentDirectory()
        Return strReturn
    End Function
End Module
