' A stand-in for the handheld printer SDK's AsciiCE class. It stands for the serial printer: the
' bytes sent to the selected port are written to a file for that port, PORT<index>.prn (PORT4.prn
' for SelectPort(4)), in the folder that the environment variable IPOCKET_PRINTER_DIR names
' (\iPocket\Printer when it is unset). No licence key is checked.
Namespace FieldSoftware.PrinterCE_NetCF

    Public Class AsciiCE

        Private Port As String

        Public Sub New(ByVal key As String)
        End Sub

        ''' <summary>
        ''' Empties the port's file, so that it holds this print job only.
        ''' </summary>
        Public Sub SelectPort(ByVal index As Integer)
            Dim Folder As String = Environment.GetEnvironmentVariable("IPOCKET_PRINTER_DIR")
            If String.IsNullOrEmpty(Folder) Then Folder = "\iPocket\Printer"
            System.IO.Directory.CreateDirectory(Folder)
            Port = System.IO.Path.Combine(Folder, "PORT" & index & ".prn")
            System.IO.File.WriteAllBytes(Port, New Byte() {})
        End Sub

        ''' <summary>
        ''' Sends each character as one byte, its code; a code above 255 goes as "?".
        ''' </summary>
        Public Sub Text(ByVal s As String)
            Dim Bytes(s.Length - 1) As Byte
            For i As Integer = 0 To s.Length - 1
                Bytes(i) = CByte(If(AscW(s(i)) > 255, AscW("?"), AscW(s(i))))
            Next
            Send(Bytes)
        End Sub

        Public Sub CrLf()
            Send(New Byte() {13, 10})
        End Sub

        ''' <summary>
        ''' The SDK's progress dialog: nothing to show here.
        ''' </summary>
        Public Sub PrDialogBoxText(ByVal text As String, ByVal caption As String, ByVal cancel As String)
        End Sub

        Public Sub ClosePort()
            Port = Nothing
        End Sub

        Public Sub ShutDown()
            ClosePort()
        End Sub

        ' Each send is appended and the file closed at once, so it shows what was sent while the port
        ' is still selected, and a port left open holds nothing back.
        Private Sub Send(ByVal Bytes() As Byte)
            Using File As New System.IO.FileStream(Port, System.IO.FileMode.Append)
                File.Write(Bytes, 0, Bytes.Length)
            End Using
        End Sub

    End Class

End Namespace
