' Stand-in for DevComponents.DotNetBar, the commercial UI library of the forms, which no registry
' serves: its button, which draws a symbol from an icon font, and the items of its drop-down menu.
Namespace DevComponents.DotNetBar
    ''' <summary>
    ''' A button that draws its Symbol in SymbolColor. With sub items it is a split button: the narrow
    ''' part at its right side opens them as a pop-up menu, and the rest raises the button's Click.
    ''' </summary>
    Public Class ButtonX
        Inherits Button

        Private Const DropDownWidth As Integer = 14
        Private ReadOnly popup As New ContextMenuStrip
        Private dropDownPressed As Boolean
        Private symbolText As String = ""
        Private symbolColorValue As Color = Color.Black
        Private symbolSetValue As eSymbolSet

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        ''' <summary>
        ''' ColorTable, Style, Shape and PopupSide are only kept here and change nothing that is
        ''' drawn or where the menu opens, unlike DotNetBar, whose button takes its colours,
        ''' rendering style, outline and pop-up side from them.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Shape As RoundRectangleShapeDescriptor
        Public Property PopupSide As ePopupSide

        Public ReadOnly Property SubItems As ToolStripItemCollection
            Get
                Return popup.Items
            End Get
        End Property

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        ''' <summary>A Font Awesome character, or with SymbolSet Material a Material Icons code point in decimal.</summary>
        Public Property Symbol As String
            Get
                Return symbolText
            End Get
            Set(value As String)
                symbolText = value
                DrawSymbol()
            End Set
        End Property

        Public Property SymbolColor As Color
            Get
                Return symbolColorValue
            End Get
            Set(value As Color)
                symbolColorValue = value
                DrawSymbol()
            End Set
        End Property

        Public Property SymbolSet As eSymbolSet
            Get
                Return symbolSetValue
            End Get
            Set(value As eSymbolSet)
                symbolSetValue = value
                DrawSymbol()
            End Set
        End Property

        Private Sub DrawSymbol()
            Dim size = Math.Min(Width - DropDownWidth, Height) \ 2
            Image?.Dispose()
            If symbolText = "" OrElse size < 4 Then
                Image = Nothing
                Return
            End If
            Dim glyph = If(symbolSetValue = eSymbolSet.Material, ChrW(CInt(symbolText)), symbolText)
            Dim family = If(symbolSetValue = eSymbolSet.Material, "Material Icons", "FontAwesome")
            Dim picture As New Bitmap(size, size)
            Using g = Graphics.FromImage(picture), font As New Font(family, size * 3 \ 4, GraphicsUnit.Pixel),
                  brush As New SolidBrush(symbolColorValue),
                  format As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                g.DrawString(glyph, font, brush, New RectangleF(0, 0, size, size), format)
            End Using
            Image = picture
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            DrawSymbol()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            dropDownPressed = SubItems.Count > 0 AndAlso e.X >= Width - DropDownWidth
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If dropDownPressed Then
                dropDownPressed = False
                ' The menu always opens below the button's left edge, whatever PopupSide holds.
                popup.Show(Me, 0, Height)
            Else
                MyBase.OnClick(e)
            End If
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SubItems.Count = 0 Then Return
            Dim x = Width - DropDownWidth
            Dim middle = Height \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, x, 4, x, Height - 5)
            e.Graphics.FillPolygon(SystemBrushes.ControlText, {New Point(x + 3, middle - 2), New Point(x + 11, middle - 2), New Point(x + 7, middle + 2)})
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then popup.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class BaseItem
        Inherits ToolStripMenuItem
    End Class

    ''' <summary>An item of a ButtonX's drop-down menu.</summary>
    Public Class ButtonItem
        Inherits BaseItem

        ''' <summary>
        ''' These only keep their values, and the item draws no symbol, unlike a DotNetBar
        ''' ButtonItem, which shows its Symbol in SymbolColor.
        ''' </summary>
        Public Property GlobalItem As Boolean
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
    End Class
End Namespace
