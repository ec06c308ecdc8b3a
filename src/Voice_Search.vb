''' <summary>
''' Declares the public class Voice_Search; this declaration adds no members or behavior.
''' </summary>
Public Class Voice_Search

End Class
