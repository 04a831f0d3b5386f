''' <summary>
''' Info window with the program's name, version and where to reach its makers.
''' </summary>
Public Class frmInfo
    Inherits System.Windows.Forms.Form

End Class
