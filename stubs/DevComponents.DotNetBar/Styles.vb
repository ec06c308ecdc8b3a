' Stand-in for DevComponents.DotNetBar, the commercial UI library of the forms, which no registry
' serves: the style manager, colour parameters, shapes and element styles that the designers set.
' Theming is a renderer, so these only keep their values.
Namespace DevComponents.DotNetBar
    Public Class StyleManager
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    Public Class RoundRectangleShapeDescriptor
        Public Sub New()
        End Sub

        Public Sub New(cornerSize As Integer)
            Me.New(cornerSize, cornerSize, cornerSize, cornerSize)
        End Sub

        Public Sub New(topLeft As Integer, topRight As Integer, bottomLeft As Integer, bottomRight As Integer)
            Me.TopLeft = topLeft
            Me.TopRight = topRight
            Me.BottomLeft = bottomLeft
            Me.BottomRight = bottomRight
        End Sub

        Public ReadOnly Property TopLeft As Integer
        Public ReadOnly Property TopRight As Integer
        Public ReadOnly Property BottomLeft As Integer
        Public ReadOnly Property BottomRight As Integer
    End Class

    ''' <summary>A colour given as a part of the colour scheme.</summary>
    Public Class SchemeColor
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The look of a panel, label or text box's background.</summary>
    Public Class ElementStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New SchemeColor
        Public Property Border As eBorderType
        Public ReadOnly Property BorderColor As New SchemeColor
        Public Property BorderDashStyle As Drawing2D.DashStyle
        Public Property BorderSide As eBorderSide
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public ReadOnly Property ForeColor As New SchemeColor
        Public Property GradientAngle As Integer
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Structure MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public ReadOnly Property CanvasColor As Color
        Public ReadOnly Property BaseColor As Color
    End Structure
End Namespace
