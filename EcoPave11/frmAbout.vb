''' <summary>
''' Names the program; closed with its own close box.
''' </summary>
Public Class frmAbout

End Class
