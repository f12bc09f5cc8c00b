''' <summary>
''' Declares a public class whose own body defines no members or behavior.
''' </summary>
Public Class Form1

End Class
