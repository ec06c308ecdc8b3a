<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CloseThisDockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PageSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsitePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePageAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CleanBrowsingDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtentionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeveloperToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordToSpeechToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranslatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhatsNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KnownIssuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PantherConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.PanelEx1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.PanelEx2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.Color.Black
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.Controls.Add(Me.Panel5)
        Me.PanelEx1.Controls.Add(Me.Panel1)
        Me.PanelEx1.Controls.Add(Me.ButtonX2)
        Me.PanelEx1.Controls.Add(Me.ButtonX1)
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 0)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(1159, 51)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.ThinSingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.PanelEx1.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.ButtonX12)
        Me.Panel5.Controls.Add(Me.ButtonX10)
        Me.Panel5.Controls.Add(Me.ButtonX9)
        Me.Panel5.Controls.Add(Me.ButtonX8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(980, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(179, 51)
        Me.Panel5.TabIndex = 3
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX12.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonX12.Location = New System.Drawing.Point(-1, 0)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(45, 49)
        Me.ButtonX12.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem7})
        Me.ButtonX12.Symbol = ChrW(&HF015)
        Me.ButtonX12.SymbolColor = System.Drawing.Color.Silver
        Me.ButtonX12.TabIndex = 3
        '
        'ButtonItem5
        '
        Me.ButtonItem5.GlobalItem = False
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Symbol = ChrW(&HF0DB)
        Me.ButtonItem5.Text = "Duplicate Tab"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.GlobalItem = False
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Symbol = "59627"
        Me.ButtonItem6.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem6.Text = "New Window"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.GlobalItem = False
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Symbol = ChrW(&HF00D)
        Me.ButtonItem7.Text = "Close Window"
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX10.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonX10.Location = New System.Drawing.Point(44, 0)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(45, 49)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX10.Symbol = ChrW(&HF10C)
        Me.ButtonX10.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonX10.TabIndex = 2
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX9.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonX9.Location = New System.Drawing.Point(89, 0)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(44, 49)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.Symbol = ChrW(&HF063)
        Me.ButtonX9.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonX9.TabIndex = 1
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX8.Dock = System.Windows.Forms.DockStyle.Right
        Me.ButtonX8.Location = New System.Drawing.Point(133, 0)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.PopupSide = DevComponents.DotNetBar.ePopupSide.Left
        Me.ButtonX8.Size = New System.Drawing.Size(44, 49)
        Me.ButtonX8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX8.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem8})
        Me.ButtonX8.Symbol = ChrW(&HF142)
        Me.ButtonX8.SymbolColor = System.Drawing.Color.SlateBlue
        Me.ButtonX8.TabIndex = 0
        '
        'ButtonItem4
        '
        Me.ButtonItem4.GlobalItem = False
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Symbol = ChrW(&HF013)
        Me.ButtonItem4.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonItem4.Text = "Settings"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.GlobalItem = False
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Symbol = "57390"
        Me.ButtonItem8.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem8.Text = "New Add tab button"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(91, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(809, 42)
        Me.Panel1.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsTab = True
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.SlateBlue
        Me.TextBox1.Location = New System.Drawing.Point(131, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(623, 40)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.ButtonX3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(754, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(53, 40)
        Me.Panel3.TabIndex = 1
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX3.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(51, 38)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2})
        Me.ButtonX3.Symbol = ChrW(&HF002)
        Me.ButtonX3.SymbolColor = System.Drawing.Color.DarkOrchid
        Me.ButtonX3.TabIndex = 0
        '
        'ButtonItem1
        '
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Symbol = ChrW(&HF1A0)
        Me.ButtonItem1.SymbolColor = System.Drawing.Color.Blue
        Me.ButtonItem1.Text = "Google Search"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.GlobalItem = False
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Symbol = ChrW(&HF00A)
        Me.ButtonItem2.SymbolColor = System.Drawing.Color.Red
        Me.ButtonItem2.Text = "Show sites and bookmars dock"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ButtonX11)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(131, 40)
        Me.Panel2.TabIndex = 0
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonX11.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor()
        Me.ButtonX11.Size = New System.Drawing.Size(129, 38)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX11.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3})
        Me.ButtonX11.Symbol = ChrW(&HF121)
        Me.ButtonX11.SymbolColor = System.Drawing.Color.Crimson
        Me.ButtonX11.TabIndex = 11
        Me.ButtonX11.Text = "Secure URL:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "panther antivirus"
        Me.ButtonX11.TextColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'ButtonItem3
        '
        Me.ButtonItem3.GlobalItem = False
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Symbol = "59501"
        Me.ButtonItem3.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem3.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem3.Text = "Scan Webpage"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonX2.Location = New System.Drawing.Point(43, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(0, 15, 0, 15)
        Me.ButtonX2.Size = New System.Drawing.Size(42, 51)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.Symbol = ChrW(&HF054)
        Me.ButtonX2.SymbolColor = System.Drawing.Color.DarkOrchid
        Me.ButtonX2.TabIndex = 1
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ButtonX1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(15, 0, 15, 0)
        Me.ButtonX1.Size = New System.Drawing.Size(43, 51)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = ChrW(&HF053)
        Me.ButtonX1.SymbolColor = System.Drawing.Color.DarkOrchid
        Me.ButtonX1.TabIndex = 0
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.VisualStudio2012Dark
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer)))
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Panel4.Controls.Add(Me.PanelEx2)
        Me.Panel4.Controls.Add(Me.ButtonX7)
        Me.Panel4.Controls.Add(Me.ButtonX6)
        Me.Panel4.Controls.Add(Me.ButtonX5)
        Me.Panel4.Controls.Add(Me.ButtonX4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 51)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(171, 613)
        Me.Panel4.TabIndex = 4
        Me.Panel4.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseThisDockToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(164, 26)
        '
        'CloseThisDockToolStripMenuItem
        '
        Me.CloseThisDockToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.CloseThisDockToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseThisDockToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CloseThisDockToolStripMenuItem.Name = "CloseThisDockToolStripMenuItem"
        Me.CloseThisDockToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CloseThisDockToolStripMenuItem.Text = "Close this dock"
        '
        'PanelEx2
        '
        Me.PanelEx2.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.PanelEx2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx2.Controls.Add(Me.Button2)
        Me.PanelEx2.Controls.Add(Me.Button1)
        Me.PanelEx2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelEx2.Location = New System.Drawing.Point(0, 251)
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(169, 328)
        Me.PanelEx2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.PanelEx2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx2.Style.GradientAngle = 90
        Me.PanelEx2.TabIndex = 5
        Me.PanelEx2.Text = "(2) New Bookmarks"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Firebrick
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(0, 23)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "mp3Juice.net"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightCoral
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Alex_Sample_-_Advanced_Tabbed_WebBrowser_Codes"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonX7.Location = New System.Drawing.Point(0, 579)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(169, 32)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.Symbol = ChrW(&HF00A)
        Me.ButtonX7.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonX7.TabIndex = 8
        Me.ButtonX7.Text = "Add More Sites and bookmarks"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX6.Location = New System.Drawing.Point(11, 169)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.ButtonX6.Size = New System.Drawing.Size(145, 76)
        Me.ButtonX6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX6.Symbol = ChrW(&HF19E)
        Me.ButtonX6.SymbolColor = System.Drawing.Color.Teal
        Me.ButtonX6.TabIndex = 7
        Me.ButtonX6.Text = "Yahoo"
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Location = New System.Drawing.Point(11, 87)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.ButtonX5.Size = New System.Drawing.Size(145, 76)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.Symbol = "59650"
        Me.ButtonX5.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonX5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX5.TabIndex = 6
        Me.ButtonX5.Text = "SpeedTest"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Location = New System.Drawing.Point(11, 5)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(4)
        Me.ButtonX4.Size = New System.Drawing.Size(145, 76)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.Symbol = ChrW(&HF167)
        Me.ButtonX4.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonX4.TabIndex = 5
        Me.ButtonX4.Text = "Youtube"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilesToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.OfficeToolStripMenuItem, Me.PantherConnectToolStripMenuItem, Me.AddTabToolStripMenuItem, Me.RemoveTabToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(171, 51)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(988, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FilesToolStripMenuItem
        '
        Me.FilesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintingToolStripMenuItem, Me.PageToolsToolStripMenuItem, Me.MoreToolsToolStripMenuItem, Me.DeveloperToolsToolStripMenuItem})
        Me.FilesToolStripMenuItem.ForeColor = System.Drawing.Color.DarkOrchid
        Me.FilesToolStripMenuItem.Name = "FilesToolStripMenuItem"
        Me.FilesToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.FilesToolStripMenuItem.Text = "Files"
        '
        'PrintingToolStripMenuItem
        '
        Me.PrintingToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.PrintingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem})
        Me.PrintingToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintingToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PrintingToolStripMenuItem.Name = "PrintingToolStripMenuItem"
        Me.PrintingToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PrintingToolStripMenuItem.Text = "Printing"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.PrintToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.PrintPreviewToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Preview"
        '
        'PageToolsToolStripMenuItem
        '
        Me.PageToolsToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.PageToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PageSetupToolStripMenuItem, Me.WebsitePropertiesToolStripMenuItem})
        Me.PageToolsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PageToolsToolStripMenuItem.Name = "PageToolsToolStripMenuItem"
        Me.PageToolsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.PageToolsToolStripMenuItem.Text = "Page Tools"
        '
        'PageSetupToolStripMenuItem
        '
        Me.PageSetupToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.PageSetupToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageSetupToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PageSetupToolStripMenuItem.Name = "PageSetupToolStripMenuItem"
        Me.PageSetupToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.PageSetupToolStripMenuItem.Text = "Page Setup"
        '
        'WebsitePropertiesToolStripMenuItem
        '
        Me.WebsitePropertiesToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.WebsitePropertiesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebsitePropertiesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.WebsitePropertiesToolStripMenuItem.Name = "WebsitePropertiesToolStripMenuItem"
        Me.WebsitePropertiesToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.WebsitePropertiesToolStripMenuItem.Text = "Website Properties"
        '
        'MoreToolsToolStripMenuItem
        '
        Me.MoreToolsToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.MoreToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SavePageAsToolStripMenuItem, Me.AddDesktopToolStripMenuItem, Me.CleanBrowsingDataToolStripMenuItem, Me.ExtentionsToolStripMenuItem})
        Me.MoreToolsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoreToolsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.MoreToolsToolStripMenuItem.Name = "MoreToolsToolStripMenuItem"
        Me.MoreToolsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MoreToolsToolStripMenuItem.Text = "More Tools"
        '
        'SavePageAsToolStripMenuItem
        '
        Me.SavePageAsToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.SavePageAsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.SavePageAsToolStripMenuItem.Name = "SavePageAsToolStripMenuItem"
        Me.SavePageAsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SavePageAsToolStripMenuItem.Text = "Save Page as.."
        '
        'AddDesktopToolStripMenuItem
        '
        Me.AddDesktopToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.AddDesktopToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.AddDesktopToolStripMenuItem.Name = "AddDesktopToolStripMenuItem"
        Me.AddDesktopToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.AddDesktopToolStripMenuItem.Text = "Add Desktop "
        '
        'CleanBrowsingDataToolStripMenuItem
        '
        Me.CleanBrowsingDataToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.CleanBrowsingDataToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.CleanBrowsingDataToolStripMenuItem.Name = "CleanBrowsingDataToolStripMenuItem"
        Me.CleanBrowsingDataToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CleanBrowsingDataToolStripMenuItem.Text = "Clean browsing data"
        '
        'ExtentionsToolStripMenuItem
        '
        Me.ExtentionsToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.ExtentionsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ExtentionsToolStripMenuItem.Name = "ExtentionsToolStripMenuItem"
        Me.ExtentionsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ExtentionsToolStripMenuItem.Text = "Extensions"
        '
        'DeveloperToolsToolStripMenuItem
        '
        Me.DeveloperToolsToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.DeveloperToolsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.DeveloperToolsToolStripMenuItem.Name = "DeveloperToolsToolStripMenuItem"
        Me.DeveloperToolsToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.DeveloperToolsToolStripMenuItem.Text = "Developer Tools"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotesToolStripMenuItem, Me.WordToSpeechToolStripMenuItem, Me.TranslatorToolStripMenuItem, Me.WhatsNewToolStripMenuItem, Me.KnownIssuesToolStripMenuItem})
        Me.ToolsToolStripMenuItem.ForeColor = System.Drawing.Color.DarkOrchid
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'NotesToolStripMenuItem
        '
        Me.NotesToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.NotesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.NotesToolStripMenuItem.Name = "NotesToolStripMenuItem"
        Me.NotesToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.NotesToolStripMenuItem.Text = "Notes Settings"
        '
        'WordToSpeechToolStripMenuItem
        '
        Me.WordToSpeechToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.WordToSpeechToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordToSpeechToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.WordToSpeechToolStripMenuItem.Name = "WordToSpeechToolStripMenuItem"
        Me.WordToSpeechToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.WordToSpeechToolStripMenuItem.Text = "Word to Speech"
        '
        'TranslatorToolStripMenuItem
        '
        Me.TranslatorToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.TranslatorToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TranslatorToolStripMenuItem.Name = "TranslatorToolStripMenuItem"
        Me.TranslatorToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.TranslatorToolStripMenuItem.Text = "Translator"
        '
        'WhatsNewToolStripMenuItem
        '
        Me.WhatsNewToolStripMenuItem.BackColor = System.Drawing.Color.Crimson
        Me.WhatsNewToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WhatsNewToolStripMenuItem.Name = "WhatsNewToolStripMenuItem"
        Me.WhatsNewToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.WhatsNewToolStripMenuItem.Text = "Whats new?"
        '
        'KnownIssuesToolStripMenuItem
        '
        Me.KnownIssuesToolStripMenuItem.BackColor = System.Drawing.Color.Indigo
        Me.KnownIssuesToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KnownIssuesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.KnownIssuesToolStripMenuItem.Name = "KnownIssuesToolStripMenuItem"
        Me.KnownIssuesToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.KnownIssuesToolStripMenuItem.Text = "Known issues"
        '
        'OfficeToolStripMenuItem
        '
        Me.OfficeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotesToolStripMenuItem1})
        Me.OfficeToolStripMenuItem.ForeColor = System.Drawing.Color.DarkOrchid
        Me.OfficeToolStripMenuItem.Name = "OfficeToolStripMenuItem"
        Me.OfficeToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.OfficeToolStripMenuItem.Text = "Office"
        '
        'NotesToolStripMenuItem1
        '
        Me.NotesToolStripMenuItem1.BackColor = System.Drawing.Color.Indigo
        Me.NotesToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.NotesToolStripMenuItem1.Name = "NotesToolStripMenuItem1"
        Me.NotesToolStripMenuItem1.Size = New System.Drawing.Size(158, 22)
        Me.NotesToolStripMenuItem1.Text = "Panther Notes"
        '
        'PantherConnectToolStripMenuItem
        '
        Me.PantherConnectToolStripMenuItem.ForeColor = System.Drawing.Color.DarkOrchid
        Me.PantherConnectToolStripMenuItem.Name = "PantherConnectToolStripMenuItem"
        Me.PantherConnectToolStripMenuItem.Size = New System.Drawing.Size(108, 20)
        Me.PantherConnectToolStripMenuItem.Text = "Panther Connect"
        '
        'AddTabToolStripMenuItem
        '
        Me.AddTabToolStripMenuItem.ForeColor = System.Drawing.Color.SpringGreen
        Me.AddTabToolStripMenuItem.Name = "AddTabToolStripMenuItem"
        Me.AddTabToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.AddTabToolStripMenuItem.Text = "Add Tab"
        '
        'RemoveTabToolStripMenuItem
        '
        Me.RemoveTabToolStripMenuItem.ForeColor = System.Drawing.Color.Red
        Me.RemoveTabToolStripMenuItem.Name = "RemoveTabToolStripMenuItem"
        Me.RemoveTabToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.RemoveTabToolStripMenuItem.Text = "Remove tab"
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(171, 75)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(988, 589)
        Me.TabControl1.TabIndex = 7
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1159, 664)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PanelEx1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sky Browser 3.1"
        Me.PanelEx1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.PanelEx2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CloseThisDockToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FilesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OfficeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PantherConnectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents AddTabToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RemoveTabToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PageToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PageSetupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebsitePropertiesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MoreToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SavePageAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddDesktopToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CleanBrowsingDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExtentionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeveloperToolsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NotesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WordToSpeechToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TranslatorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Panel5 As Panel
    Friend WithEvents ButtonX10 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX9 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX8 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NotesToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents WhatsNewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ButtonX12 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents KnownIssuesToolStripMenuItem As ToolStripMenuItem
End Class
