Module Paths
    ''' <summary>
    ''' Επιστρέφει το Path της εφαρμογής στην PDA
    ''' </summary>
    ''' <returns>string</returns>
    ''' <remarks>Στην PDA</remarks>
    Public Function ΕφαρμογήςPathΣτοPDA() As String
        ' Current directory, not the assembly folder the table adapters use for iPocket.sdf.
        Return System.IO.Directory.GetCurrentDirectory()
    End Function
End Module
