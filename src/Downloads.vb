''' <summary>
''' Lists the files in the Downloads folder of the user's profile, read each time the window loads.
''' </summary>
Public Class Downloads
    Private Sub Downloads_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads")
        ListBox1.Items.Clear()
        If IO.Directory.Exists(folder) Then
            For Each file As String In IO.Directory.GetFiles(folder)
                ListBox1.Items.Add(IO.Path.GetFileName(file))
            Next
        End If
    End Sub
End Class
