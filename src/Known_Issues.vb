''' <summary>
''' Notice window; its read-only text comes from the form resources.
''' </summary>
Public Class Known_Issues
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
