''' <summary>
''' A tabbed web browser window in which each tab page holds one WebBrowser, docked to fill the page
''' and stored as its first child control. The toolbar and menu handlers reach the current browser
''' through SelectedTab.Controls(0), so every page must keep its browser at index 0. Adding a tab
''' creates the page, selects it using tabCount, adds a new browser and hooks that browser's
''' DocumentCompleted to Done, which then keeps the tab title and the address box in step. Removing
''' a tab lowers tabCount, so the counter stays equal to the page count. Other buttons open separate
''' forms or load fixed sites in the current tab.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Holds the tab count, which is also the index the next new page gets. Every add raises it and
    ''' every remove lowers it, so SelectTab(tabCount) lands on the page just added. With one tab open,
    ''' tabCount is 1 and the new page is index 1.
    ''' </summary>
    Friend tabCount As Integer = 0
    ''' <summary>
    ''' Titles the tab of the browser that finished loading, and shows its address when that tab is
    ''' the selected one.
    ''' </summary>
    Private Sub Done(sender As Object, e As WebBrowserDocumentCompletedEventArgs)
        ' Parent is the TabPage that holds this browser, so setting its Text renames that tab's
        ' header.
        CType(sender, WebBrowser).Parent.Text = CType(sender, WebBrowser).DocumentTitle
        ' A tab that finishes loading in the background gets its title, but it leaves TextBox1
        ' alone, so the address box only ever shows the visible tab's URL.
        If sender Is TabControl1.SelectedTab.Controls(0) Then TextBox1.Text = CType(sender, WebBrowser).Url.ToString
    End Sub
    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        Panel4.Show()
    End Sub

    Private Sub CloseThisDockToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseThisDockToolStripMenuItem.Click
        ' The panel is only hidden, not disposed, so ButtonItem2 can show it again later.
        Panel4.Visible = False
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim wb As New WebBrowser
        ' There is no SelectTab call here, because the new page is expected to be the selected one
        ' when the form loads, which makes Controls(0) below its browser. The counter then goes
        ' from 0 to 1.
        TabControl1.TabPages.Add("New Page")
        wb.Name = "Web Browser"
        wb.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(wb)
        ' Each new browser needs this hook. Without it, the tab never gets a title and the address
        ' box never updates for that tab.
        AddHandler wb.DocumentCompleted, New WebBrowserDocumentCompletedEventHandler(AddressOf Done)
        tabCount = tabCount + 1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.homepage)
    End Sub

    Private Sub AddTabToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddTabToolStripMenuItem.Click
        Dim wb As New WebBrowser
        TabControl1.TabPages.Add("New Page")
        ' The page must be selected before the browser is added, because the next lines add to
        ' SelectedTab. For example, with two tabs open tabCount is 2, and index 2 is the page just
        ' added.
        TabControl1.SelectTab(tabCount)
        wb.Name = "Web Browser"
        wb.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(wb)
        AddHandler wb.DocumentCompleted, New WebBrowserDocumentCompletedEventHandler(AddressOf Done)
        tabCount = tabCount + 1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.homepage)
    End Sub

    Private Sub RemoveTabToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveTabToolStripMenuItem.Click
        ' Keeping one page open means SelectedTab always has a page for the handlers that read
        ' SelectedTab.Controls(0).
        If TabControl1.TabPages.Count = 1 Then
            'You can not Remove the last tabpage ever.
        Else
            ' A reference is kept so the page, along with its browser, can be disposed once it has
            ' left the collection.
            Dim closed As TabPage = TabControl1.SelectedTab
            TabControl1.TabPages.RemoveAt(TabControl1.SelectedIndex)
            closed.Dispose()
            ' Selection moves to the last page, not to a neighbour of the closed one. For example,
            ' with three tabs and the middle one closed, two remain and index 1 is selected.
            TabControl1.SelectTab(TabControl1.TabPages.Count - 1)
            tabCount = tabCount - 1
        End If
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ' The browser navigates to the address box text exactly as typed, with no reformatting.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(TextBox1.Text)
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoBack()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).GoForward()
    End Sub

    Private Sub ButtonX9_Click(sender As Object, e As EventArgs) Handles ButtonX9.Click
        Downloads.Show()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ShowPrintDialog()
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ShowPrintPreviewDialog()
    End Sub

    Private Sub WebsitePropertiesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebsitePropertiesToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ShowPropertiesDialog()
    End Sub

    Private Sub PageSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PageSetupToolStripMenuItem.Click
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).ShowPageSetupDialog()
    End Sub

    Private Sub ButtonX10_Click(sender As Object, e As EventArgs) Handles ButtonX10.Click
        Voice_Search.Show()
    End Sub

    Private Sub NotesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles NotesToolStripMenuItem1.Click
        Panther_Notes.Show()
    End Sub

    Private Sub ButtonX11_Click(sender As Object, e As EventArgs) Handles ButtonX11.Click
        Panther_Antivirus.Show()
    End Sub

    Private Sub WhatsNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhatsNewToolStripMenuItem.Click
        Change_Log.Show()
    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        TextBox1.Clear()
        ' The box is cleared first, so the text appended here is always empty and the call goes to
        ' the fixed address alone. The sibling buttons below behave the same way, and Done later
        ' fills the box with the loaded URL.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("www.youtube.com" + TextBox1.Text)
    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        TextBox1.Clear()
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("www.speedtest.net" + TextBox1.Text)
    End Sub

    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        TextBox1.Clear()
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("www.yahoo.com" + TextBox1.Text)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBox1.Clear()
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://downloads.example/file/Alex+Sample+-+Advanced+Tabbed+WebBrowser+Codes.txt" + TextBox1.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        TextBox1.Clear()
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate("http://www.mp3juices.cc/" + TextBox1.Text)
    End Sub

    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        Dim wb As New WebBrowser
        TabControl1.TabPages.Add("New Page")
        ' This follows the same steps as AddTab, except the new tab navigates to the address box
        ' text instead of the homepage setting.
        TabControl1.SelectTab(tabCount)
        wb.Name = "Web Browser"
        wb.Dock = DockStyle.Fill
        TabControl1.SelectedTab.Controls.Add(wb)
        AddHandler wb.DocumentCompleted, New WebBrowserDocumentCompletedEventHandler(AddressOf Done)
        tabCount = tabCount + 1
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(TextBox1.Text)
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        ' The new window is a separate Form1 with its own tabCount, and its Load handler opens its
        ' own homepage tab.
        Dim F As New Form1
        F.Show()
    End Sub

    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        End
    End Sub

    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        MessageBox.Show()
    End Sub

    Private Sub ButtonX12_Click(sender As Object, e As EventArgs) Handles ButtonX12.Click
        ' Sends the current tab back to the homepage setting that Load and AddTab also use.
        CType(TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.homepage)
    End Sub

    Private Sub KnownIssuesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KnownIssuesToolStripMenuItem.Click
        Known_Issues.Show()

    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        Page_Scan.Show()
    End Sub
End Class
