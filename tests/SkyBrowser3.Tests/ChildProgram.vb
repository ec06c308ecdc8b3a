''' <summary>
''' The tests' child process: shows the program's main window, the default instance of Form1, and
''' clicks it through one scenario. Returns 1 where End should have ended the process first.
''' </summary>
Module ChildProgram
    Function Main(args As String()) As Integer
        Page("Home") ' sets Ui up: the homepage and http stay on this machine
        Dim form = Sky_Browser_3.My.MyProject.Forms.Form1
        form.Show()
        Select Case args(0)
            Case "downloads"
                form.ButtonX9.PerformClick()
                Console.Write(String.Join("|", Sky_Browser_3.My.MyProject.Forms.Downloads.ListBox1.Items.Cast(Of String)()))
                Return 0
            Case "close-window"
                form.ButtonItem7.PerformClick()
            Case "dont-add-tab"
                form.ButtonItem8.PerformClick()
                Sky_Browser_3.My.MyProject.Forms.MessageBox.ButtonX2.PerformClick()
        End Select
        Return 1
    End Function
End Module
