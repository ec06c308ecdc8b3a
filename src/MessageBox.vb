''' <summary>
''' Dialog offering two choices: open a new browser tab on Form1 showing the saved homepage, or quit
''' the program.
''' </summary>
Public Class MessageBox
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        Dim wb As New WebBrowser
        Form1.TabControl1.TabPages.Add("New Page")
        ' Assumes tabCount equals the new tab's index, so with two tabs, index 2 selects it; the
        ' increment below keeps them in step.
        Form1.TabControl1.SelectTab(Form1.tabCount)
        wb.Name = "Web Browser"
        wb.Dock = DockStyle.Fill
        Form1.TabControl1.SelectedTab.Controls.Add(wb)
        Form1.tabCount = Form1.tabCount + 1
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Navigate(My.Settings.homepage)
        Me.Update()
        CType(Form1.TabControl1.SelectedTab.Controls(0), WebBrowser).Refresh()

        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, not just this dialog.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        End


    End Sub
End Class
