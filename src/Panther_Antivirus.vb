''' <summary>
''' Declares a public class with no members of its own, so instances carry only inherited behavior.
''' </summary>
Public Class Panther_Antivirus

End Class
