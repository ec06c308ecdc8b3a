<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The main window's tabs and navigation.</summary>
Public Class BrowsingTests
    Inherits MainWindowTest

    <Fact>
    Public Sub StartOpensOneTabOnTheHomepage()
        ' The base constructor has already shown the form and waited for a non-empty address bar,
        ' but the page title arrives later, so AssertShows keeps pumping messages until the tab is
        ' titled.
        Run(Sub()
                Assert.Equal(1, Form.TabControl1.TabPages.Count)
                ' Each tab page holds its WebBrowser as its first control, which Browser() also
                ' relies on.
                Assert.IsType(Of WebBrowser)(Form.TabControl1.TabPages(0).Controls(0))
                AssertShows("Home Page", Page("Home"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchButtonGoesToTheTypedAddress()
        Run(Sub()
                ' The page is fetched off the UI thread, and its title is posted back with
                ' BeginInvoke, so only the message pumping in AssertShows lets it reach the tab.
                Go(Page("One"))
                AssertShows("One Page", Page("One"))
            End Sub)
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveOneStep()
        Run(Sub()
                Go(Page("One"))
                AssertShows("One Page", Page("One"))
                Go(Page("Two"))
                AssertShows("Two Page", Page("Two"))
                ' History is Home, One, Two with the current index at 2, so one back step moves to
                ' 1 (One) and one forward step returns to 2 (Two).
                Form.ButtonX1.PerformClick()
                AssertShows("One Page", Page("One"))
                Form.ButtonX2.PerformClick()
                AssertShows("Two Page", Page("Two"))
            End Sub)
    End Sub

    <Fact>
    Public Sub GoingElsewhereAfterBackDropsTheForwardPages()
        Run(Sub()
                Go(Page("One"))
                AssertShows("One Page", Page("One"))
                ' Back leaves history Home, One at index 0; Go then cuts off One and appends Two,
                ' giving Home, Two, so forward is impossible and back lands on Home.
                Form.ButtonX1.PerformClick()
                AssertShows("Home Page", Page("Home"))
                Go(Page("Two"))
                AssertShows("Two Page", Page("Two"))
                Assert.False(Browser().CanGoForward)
                Form.ButtonX1.PerformClick()
                AssertShows("Home Page", Page("Home"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AFailingAddressStillCompletes()
        Run(Sub()
                ' The port was freed right after it was found, so the connection is refused, and
                ' the engine titles the tab with the exception's message while keeping the typed,
                ' valid address.
                Dim address = $"http://127.0.0.1:{ClosedPort()}/"
                Go(address)
                WaitFor(Function() Form.TextBox1.Text = address AndAlso Form.TabControl1.SelectedTab.Text <> "Home Page")
                Assert.Equal(address, Form.TextBox1.Text)
                Assert.NotEqual("", Form.TabControl1.SelectedTab.Text)
                Assert.NotEqual("Home Page", Form.TabControl1.SelectedTab.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyAddressOrWordsStillComplete()
        Run(Sub()
                ' An empty address becomes about:blank, which has nothing to fetch, so the title
                ' stays empty.
                Go("")
                AssertShows("", "about:blank")
                Go("hello world")
                WaitFor(Function() Form.TabControl1.SelectedTab.Text <> "")
                Assert.Contains("Invalid URI", Form.TabControl1.SelectedTab.Text)
                Assert.Equal("about:blank", Form.TextBox1.Text)
                ' Back returns to the about:blank entry made by the empty address.
                Form.ButtonX1.PerformClick()
                AssertShows("", "about:blank")
                Go(Page("One"))
                AssertShows("One Page", Page("One"))
            End Sub)
    End Sub

    <Fact>
    Public Sub HomeButtonGoesToTheHomepage()
        Run(Sub()
                Go(Page("One"))
                AssertShows("One Page", Page("One"))
                Form.ButtonX12.PerformClick()
                AssertShows("Home Page", Page("Home"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AddTabOpensASelectedTabOnTheHomepage()
        Run(Sub()
                ' The tab is added while the first tab's page still loads, and that page titles its own tab.
                Go(Page("One"))
                ' Each engine titles only its own tab, so the first tab's late finish must not
                ' rename the new, selected one.
                Form.AddTabToolStripMenuItem.PerformClick()
                Assert.Equal(2, Form.TabControl1.TabPages.Count)
                Assert.Equal(1, Form.TabControl1.SelectedIndex)
                WaitFor(Function() Form.TabControl1.TabPages(0).Text = "One Page")
                AssertShows("Home Page", Page("Home"))
                Assert.Equal("One Page", Form.TabControl1.TabPages(0).Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemoveTabSelectsTheLastTabAndKeepsTheOnlyOne()
        Run(Sub()
                ' With three tabs and the second selected, a removal leaves two with the last
                ' selected, and further removals stop at the first tab.
                Form.AddTabToolStripMenuItem.PerformClick()
                Form.AddTabToolStripMenuItem.PerformClick()
                Dim first = Form.TabControl1.TabPages(0)
                Form.TabControl1.SelectTab(1)
                Form.RemoveTabToolStripMenuItem.PerformClick()
                Assert.Equal(2, Form.TabControl1.TabPages.Count)
                Assert.Equal(1, Form.TabControl1.SelectedIndex)
                Form.RemoveTabToolStripMenuItem.PerformClick()
                Form.RemoveTabToolStripMenuItem.PerformClick()
                Assert.Equal(1, Form.TabControl1.TabPages.Count)
                Assert.Same(first, Form.TabControl1.SelectedTab)
                ' The counter follows: the next tab lands on its own new page.
                Form.AddTabToolStripMenuItem.PerformClick()
                Assert.Equal(1, Form.TabControl1.SelectedIndex)
                AssertShows("Home Page", Page("Home"))
            End Sub)
    End Sub

    <Fact>
    Public Sub DuplicateTabOpensTheAddressBarsPageInANewTab()
        Run(Sub()
                Go(Page("One"))
                AssertShows("One Page", Page("One"))
                Form.ButtonItem5.PerformClick()
                Assert.Equal(2, Form.TabControl1.TabPages.Count)
                Assert.Equal(1, Form.TabControl1.SelectedIndex)
                AssertShows("One Page", Page("One"))
            End Sub)
    End Sub

    <Fact>
    Public Sub NewWindowIsASecondBrowserWithItsOwnTabs()
        Run(Sub()
                Form.AddTabToolStripMenuItem.PerformClick()
                Form.ButtonItem6.PerformClick()
                ' The second window is another Form1 instance, not the default one, and each
                ' instance keeps its own tabCount.
                Dim second = Application.OpenForms.OfType(Of Sky_Browser_3.Form1)().Single(Function(window) window IsNot Form)
                Assert.True(second.Visible)
                Assert.Equal(1, second.TabControl1.TabPages.Count)
                Assert.Equal(1, second.tabCount)
                Assert.Equal(2, Form.tabCount)
                WaitFor(Function() Browser(second).Url IsNot Nothing AndAlso second.TextBox1.Text <> "")
                Assert.Equal(Page("Home"), second.TextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DockSitesClearTheAddressBarAndGoToTheirAddress()
        Run(Sub()
                Dim sites = {(Form.ButtonX4, "http://www.youtube.com/"), (Form.ButtonX5, "http://www.speedtest.net/"),
                             (Form.ButtonX6, "http://www.yahoo.com/"),
                             (CType(Form.Button1, Button), "http://downloads.example/file/Alex+Sample+-+Advanced+Tabbed+WebBrowser+Codes.txt"),
                             (Form.Button2, "http://www.mp3juices.cc/")}
                Form.ButtonItem2.PerformClick()
                For Each site In sites
                    Form.TextBox1.Text = "typed"
                    site.Item1.PerformClick()
                    Assert.Equal("", Form.TextBox1.Text)
                    ' Url is read without waiting, because the engine records the address in its
                    ' history before it fetches, and the fetch itself only meets the closed proxy
                    ' port.
                    Assert.Equal(site.Item2, Browser().Url.ToString())
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub PrintToolsReachTheWebBrowsersOwnDialogs()
        ' Mono's WebBrowser does not implement its dialogs.
        Run(Sub()
                For Each item In {Form.PrintToolStripMenuItem, Form.PrintPreviewToolStripMenuItem, Form.PageSetupToolStripMenuItem, Form.WebsitePropertiesToolStripMenuItem}
                    Dim failure = Assert.Throws(Of NotImplementedException)(Sub() item.PerformClick())
                    ' The stack trace shows that the exception came from the WebBrowser's Show
                    ' dialog methods and not from the menu handler.
                    Assert.Contains("WebBrowser.Show", failure.StackTrace)
                Next
            End Sub)
    End Sub
End Class
