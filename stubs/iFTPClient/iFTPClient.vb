' Stand-in for \iFTPClient\iFTPClient.exe, the program that sends \iPocket\Invoices.txt to the office
' by FTP. Here the office server is a folder: the file is copied into the folder that the
' environment variable IPOCKET_OFFICE_DIR names (\iFTPClient\Office when it is not set).
Module iFTPClient

    Sub Main()
        Dim office As String = Environment.GetEnvironmentVariable("IPOCKET_OFFICE_DIR")
        If String.IsNullOrEmpty(office) Then office = "\iFTPClient\Office"
        IO.Directory.CreateDirectory(office)
        IO.File.Copy("\iPocket\Invoices.txt", IO.Path.Combine(office, "Invoices.txt"), True)
    End Sub

End Module
