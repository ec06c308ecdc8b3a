''' <summary>
''' Runs the tests' window work on one thread, as the program runs its windows, pumping its messages
''' while a page loads. The homepage points at a page on this machine, and http goes to a closed
''' port here, so no test reaches past this machine.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly site As String = Path.Combine(Path.GetTempPath(), "SkyBrowser3.Tests")

    Sub New()
        Directory.CreateDirectory(site)
        For Each name In {"Home", "One", "Two", "Three"}
            File.WriteAllText(Path.Combine(site, name & ".html"), $"<html><head><title>{name} Page</title></head></html>")
        Next
        Sky_Browser_3.My.MySettings.Default("homepage") = Page("Home")
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", ClosedPort())
        Dim windows As New Thread(Sub()
                                      For Each item In work.GetConsumingEnumerable()
                                          item()
                                      Next
                                  End Sub) With {.IsBackground = True}
        windows.SetApartmentState(ApartmentState.STA)
        windows.Start()
    End Sub

    Function Page(name As String) As String
        Return New Uri(Path.Combine(site, name & ".html")).AbsoluteUri
    End Function

    Function ClosedPort() As Integer
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ClosedPort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Using finished As New ManualResetEventSlim
            work.Add(Sub()
                         Try
                             test()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         finished.Set()
                     End Sub)
            finished.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps the window messages until the condition holds, for ten seconds at most.</summary>
    Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub
End Module

''' <summary>
''' Starts the main window as the program does, the default instance of Form1 shown, waits for its
''' homepage, and closes every window afterwards.
''' </summary>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Friend Form As Sky_Browser_3.Form1

    Protected Sub New()
        Run(Sub()
                Form = Sky_Browser_3.My.MyProject.Forms.Form1
                Form.Show()
                WaitFor(Function() Form.TextBox1.Text <> "")
            End Sub)
    End Sub

    Friend Function Browser(Optional window As Sky_Browser_3.Form1 = Nothing) As WebBrowser
        Return CType(If(window, Form).TabControl1.SelectedTab.Controls(0), WebBrowser)
    End Function

    ''' <summary>Types an address in the address bar and clicks the search button.</summary>
    Friend Sub Go(address As String)
        Form.TextBox1.Text = address
        Form.ButtonX3.PerformClick()
    End Sub

    ''' <summary>Waits until the selected tab shows the title, then checks the title and address shown.</summary>
    Friend Sub AssertShows(title As String, address As String)
        WaitFor(Function() Form.TabControl1.SelectedTab.Text = title AndAlso Form.TextBox1.Text = address)
        Assert.Equal(title, Form.TabControl1.SelectedTab.Text)
        Assert.Equal(address, Form.TextBox1.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                For Each window In Application.OpenForms.Cast(Of Form)().ToArray()
                    window.Close()
                Next
            End Sub)
    End Sub
End Class
