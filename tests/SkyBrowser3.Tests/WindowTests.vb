''' <summary>The dock and the windows that the main window opens.</summary>
Public Class WindowTests
    Inherits MainWindowTest

    <Fact>
    Public Sub BetaAddTabAsksThenAddsASelectedTabOnTheHomepage()
        Run(Sub()
                Form.ButtonItem8.PerformClick()
                ' The default instance from My.Forms is the dialog the button just showed, so its
                ' Visible state reflects that click.
                Dim dialog = Sky_Browser_3.My.MyProject.Forms.MessageBox
                Assert.True(dialog.Visible)
                dialog.ButtonX1.PerformClick()
                ' Nothing below holds unless the ButtonX1 click above goes through: afterwards
                ' there must be two tabs, and the new one, at index 1, must be selected.
                Assert.Equal(2, Form.TabControl1.TabPages.Count)
                Assert.Equal(1, Form.TabControl1.SelectedIndex)
                ' The new tab must open on the page Page("Home") builds, compared as the full URL
                ' string.
                Assert.Equal(Page("Home"), Browser().Url.ToString())
                Form.AddTabToolStripMenuItem.PerformClick()
                ' This path adds and selects a third tab (index 2) with no dialog step in between.
                Assert.Equal(2, Form.TabControl1.SelectedIndex)
                ' The tab's first child control must be a WebBrowser, not just any control.
                Assert.IsType(Of WebBrowser)(Form.TabControl1.SelectedTab.Controls(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub SitesDockShowsAndCloses()
        Run(Sub()
                Form.ButtonItem2.PerformClick()
                Assert.True(Form.Panel4.Visible)
                ' Closing only has to hide Panel4; the test does not check whether it is disposed.
                Form.CloseThisDockToolStripMenuItem.PerformClick()
                Assert.False(Form.Panel4.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PantherSearchOpens()
        Run(Sub()
                Form.ButtonX10.PerformClick()
                Assert.True(Sky_Browser_3.My.MyProject.Forms.Voice_Search.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AntivirusInfoShowsItsLabels()
        Run(Sub()
                Form.ButtonX11.PerformClick()
                Dim info = Sky_Browser_3.My.MyProject.Forms.Panther_Antivirus
                Assert.True(info.Visible)
                ' This is an exact match, so any change to the label's wording or version text
                ' fails the test.
                Assert.Equal("Antivirus version : 8.2.3", info.Label1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ScanWebpageShowsItsCounts()
        Run(Sub()
                Form.ButtonItem3.PerformClick()
                Dim scan = Sky_Browser_3.My.MyProject.Forms.Page_Scan
                Assert.True(scan.Visible)
                Assert.Equal("8745", scan.Label5.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NotesTakeTypedText()
        Run(Sub()
                Form.NotesToolStripMenuItem1.PerformClick()
                Dim notes = Sky_Browser_3.My.MyProject.Forms.Panther_Notes
                Assert.True(notes.Visible)
                ' Each key comes as the window system sends it: a WM_CHAR message to the text box.
                Dim deliver = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                For Each key In "note"
                    ' Reading Handle creates the control's window if it has none yet, and wParam
                    ' carries each character's code.
                    deliver.Invoke(notes.RichTextBoxEx1, {Message.Create(notes.RichTextBoxEx1.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
                Next
                ' Contains rather than Equal lets the test pass even if the box already held text.
                Assert.Contains("note", notes.RichTextBoxEx1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub WhatsNewShowsTheChangeLog()
        Run(Sub()
                Form.WhatsNewToolStripMenuItem.PerformClick()
                Dim log = Sky_Browser_3.My.MyProject.Forms.Change_Log
                Assert.True(log.Visible)
                ' Only this substring is checked, so the rest of the log can change freely.
                Assert.Contains("Sky Browser 3.1", log.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub KnownIssuesShowsTheKnownIssues()
        Run(Sub()
                Form.KnownIssuesToolStripMenuItem.PerformClick()
                Dim issues = Sky_Browser_3.My.MyProject.Forms.Known_Issues
                Assert.True(issues.Visible)
                Assert.Contains("might lag your browser and cause a crash", issues.TextBox1.Text)
            End Sub)
    End Sub
End Class
