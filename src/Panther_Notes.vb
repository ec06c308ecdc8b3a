''' <summary>
''' Declares a public class without fields, properties or methods; any behavior comes only from its
''' base type.
''' </summary>
Public Class Panther_Notes

End Class
