' Exports header and detail rows as one semicolon-separated text file, then runs an external FTP
' client on it. Button1 reloads both dataset tables and builds, for each table, a column-name line
' plus one line per row, reading the hidden grids cell by cell. It writes the text to
' \iPocket\Invoices.txt and waits for the client to exit before hiding the form. Load fills the
' details table and hides both grids; Button2 only hides the form.
Imports System
Imports System.IO

Public Class ftpTest

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim a As StreamWriter
        Dim s As String = ""
        Dim i As Integer
        Dim ii As Integer
        Dim iii As Integer
        Dim k As Integer
        Dim kk As Integer
        Dim cols As Integer

        Dim p As Process
        ' The wait cursor stays on through the export and the client run, and is reset only after
        ' the client exits.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor


        Me.Details4ExportTableAdapter.Fill(Me.IPocketDataSet.Details4Export)
        Me.HeadersTableAdapter.Fill(Me.IPocketDataSet.Headers)



        'Κεφαλίδες 
        'Γραμμές 
        i = HeadersBindingSource.Count - 1
        ' cols is the last column index, so the loops cover 12 columns (0 to 11); the last column
        ' ends with a line break instead of a semicolon.
        cols = 11  '12-1

        For ii = 0 To cols

            If ii <> cols Then
                s = s & HeadersTableAdapter.GetData.Columns(ii).ColumnName & ";"
            Else
                s = s & HeadersTableAdapter.GetData.Columns(ii).ColumnName & vbCrLf
            End If
        Next ii
        ' Each row line starts with a "Header " prefix; with an empty table i is -1, so only the
        ' column-name line is written.
        For ii = 0 To i
            For iii = 0 To cols

                If iii = 0 Then
                    s = s + "Header "
                End If
                If iii <> cols Then
                    s = s + HeadersDataGrid.Item(ii, iii).ToString & ";"
                Else
                    s = s + HeadersDataGrid.Item(ii, iii).ToString & vbCrLf
                End If
            Next iii
        Next ii


        'Αναλύσεις 
        i = Details4ExportBindingSource.Count - 1
        ' Detail lines cover 18 columns, indices 0 to 17, and each starts with "Detail ".
        cols = 17  '18-1



        For k = 0 To cols
            If k <> cols Then
                s = s & Details4ExportTableAdapter.GetData.Columns(k).ColumnName & ";"
            Else
                s = s & Details4ExportTableAdapter.GetData.Columns(k).ColumnName & vbCrLf
            End If
        Next k

        For k = 0 To i
            For kk = 0 To cols
                If kk = 0 Then
                    s = s + "Detail "
                End If
                If kk <> cols Then
                    s = s + Details4ExportDataGrid.Item(k, kk).ToString & ";"
                Else
                    s = s + Details4ExportDataGrid.Item(k, kk).ToString & vbCrLf
                End If

            Next kk
        Next k
        ' Marks the end of the data; WriteLine then adds one more line break after it.
        s = s + "-end-"


        ' False overwrites any existing file rather than appending to it.
        a = New StreamWriter("\iPocket\Invoices.txt", False)
        a.WriteLine(s)
        a.Flush()
        a.Close()

        p = Diagnostics.Process.Start("\iFTPClient\iFTPClient.exe", "")
        ' Blocks this handler, and so the form, until the client process ends.
        p.WaitForExit()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Me.Hide()

    End Sub

    Private Sub ftpTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If iPocket.iPocketDataSetUtil.DesignerUtil.IsRunTime() Then
            Me.Details4ExportTableAdapter.Fill(Me.IPocketDataSet.Details4Export)

        End If

        If iPocket.iPocketDataSetUtil.DesignerUtil.IsRunTime() Then
            Me.Details4ExportTableAdapter.Fill(Me.IPocketDataSet.Details4Export)

        End If
        Me.Details4ExportDataGrid.Visible = False
        Me.HeadersDataGrid.Visible = False

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
End Class
