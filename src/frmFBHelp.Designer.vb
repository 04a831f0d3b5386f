<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFBHelp
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 200)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "How to create a .BAT file:" & vbNewLine & vbNewLine & _
            "1. Drive: please specify the drive of your program. This is the drive where your .BAT file will be placed." & vbNewLine & vbNewLine & _
            "2. Directory: please specify your programs directory. The computer will look for the executable in this directory. Example: C:\Windows\" & vbNewLine & vbNewLine & _
            "3. EXE File: please specify the name of the .EXE file your program executes, the executable that will be launched. Example: File.exe" & vbNewLine & vbNewLine & _
            "4. BAT File: please specify a .BAT filename. Example: File.bat. This file will be saved in the directory you specified earlier." & vbNewLine & vbNewLine & _
            "Click Next to create the .BAT file. Click Exit to end FreeBatch."
        '
        'frmFBHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 216)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmFBHelp"
        Me.Text = "FreeBatch Help"
        Me.ResumeLayout(False)

    End Sub
End Class
