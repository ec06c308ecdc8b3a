' Stand-in for DevComponents.DotNetBar, the commercial UI library of the forms, which no registry
' serves: its form, panel, label and rich text box, on the Windows Forms controls they extend.
Namespace DevComponents.DotNetBar
    Public Class Office2007Form
        Inherits Form

        Public Property EnableGlass As Boolean = True
    End Class

    ''' <summary>A panel that draws its Text.</summary>
    Public Class PanelEx
        Inherits Panel

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using format As New StringFormat With {.Alignment = Style.Alignment, .LineAlignment = StringAlignment.Center},
                  brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(Text, Font, brush, ClientRectangle, format)
            End Using
        End Sub
    End Class

    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class RichTextBoxEx
        Inherits RichTextBox

        Public Property BackColorRichTextBox As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class
End Namespace
