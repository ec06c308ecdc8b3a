''' <summary>
''' Notice window of what is new; its read-only text comes from the form resources.
''' </summary>
Public Class Change_Log

End Class
