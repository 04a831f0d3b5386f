''' <summary>
''' Help window that tells how to fill in the main window and write the batch file.
''' </summary>
Public Class frmFBHelp
    Inherits System.Windows.Forms.Form

End Class
