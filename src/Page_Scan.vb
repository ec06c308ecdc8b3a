''' <summary>
''' Shows fixed counts set in the designer; nothing here updates them.
''' </summary>
Public Class Page_Scan
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
