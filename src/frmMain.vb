''' <summary>
''' A Windows form that collects a drive, a folder, an executable name and a batch file name, builds
''' a batch script that switches to that drive, changes into the folder, runs the executable and
''' exits, and saves it in that folder. The Next button does the validating, building, writing and
''' the prompt to start over, while the menu items, link and Exit button open other forms, launch
''' the mail or web handler, or end the application.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private strDriveLetter As String

    Private Sub mnuIExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIExit.Click
        Application.Exit()
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Any empty field stops here with an error, so nothing is written. It also guarantees the
        ' directory text has at least one character for the index on the later check.
        If cbbDriveLetter.Text = "" Or txtDirectory.Text = "" Or txtEXEName.Text = "" Or txtBATName.Text = "" Then
            MessageBox.Show("Input error: Make sure everything is typed in.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim strModifiedDirectory, strFileName As String

            Dim strDriveLetter As String = cbbDriveLetter.Text
            strModifiedDirectory = txtDirectory.Text

            Dim strEXEName As String = txtEXEName.Text
            Dim strBATName As String = txtBATName.Text

            ' The script is built before the trailing backslash is added, so the cd line uses the
            ' folder exactly as typed. The drive text sits on its own line ahead of cd, so a value
            ' such as "D:" switches drive first.
            Dim strOutput As String = "@Echo off" & vbNewLine & "REM This file was created using FreeBatch" & vbNewLine & "REM You can download FreeBatch at www.batchtools.example" & vbNewLine & strDriveLetter & vbNewLine & "cd " & strModifiedDirectory & vbNewLine & strEXEName & vbNewLine & "Exit"

            ' For example, "C:\Tools" becomes "C:\Tools\", giving "C:\Tools\run.bat" with a batch
            ' name of "run.bat". "C:\Tools\" is left unchanged.
            If Not strModifiedDirectory(strModifiedDirectory.Length - 1) = "\" Then
                strModifiedDirectory = strModifiedDirectory & "\"
            End If

            strFileName = strModifiedDirectory & strBATName

            ' Shows the full target path before the write is tried.
            MsgBox(strFileName)

            ' FileMode.Create replaces any existing file of the same name.
            ' A folder that does not exist, is invalid or cannot be written to is reported, and the fields stay as typed.
            Try
                Dim fsOutputFile As New IO.FileStream(strFileName, IO.FileMode.Create, IO.FileAccess.Write)
                Dim srOutputFile As New IO.StreamWriter(fsOutputFile)

                ' Create has just emptied the file, so its end is position 0 and the script starts
                ' at the beginning.
                srOutputFile.BaseStream.Seek(0, IO.SeekOrigin.End)
                srOutputFile.WriteLine(strOutput)
                ' Closing the writer flushes the text and also closes the underlying FileStream.
                srOutputFile.Close()
            Catch ex As Exception
                MessageBox.Show("The .BAT file could not be created: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Leaving here skips the success message and the prompt to start over.
                Exit Sub
            End Try
            MessageBox.Show("The .BAT file was created!", "FreeBatch", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            ' Yes clears every field and returns focus to the drive box for another file. No ends
            ' the whole application.
            If MessageBox.Show("Would you like to create a new .BAT file?", "FreeBatch", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                cbbDriveLetter.Text = ""
                txtDirectory.Clear()
                txtEXEName.Clear()
                txtBATName.Clear()
                cbbDriveLetter.Focus()
            Else
                Application.Exit()
            End If
        End If
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Application.Exit()
    End Sub

    Private Sub mnuIFBHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIFBHelp.Click
        ' Each click opens a new, separate help window without blocking this form.
        Dim HelpForm = New frmFBHelp
        HelpForm.Show()
    End Sub

    Private Sub mnuIContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIContact.Click
        ' Hands a mailto link with a preset subject to the system's default mail handler.
        System.Diagnostics.Process.Start("mailto:info@batchtools.example?subject=FreeBatch")
    End Sub

    Private Sub mnuIInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIInfo.Click
        Dim InfoForm = New frmInfo
        InfoForm.Show()
    End Sub


    ''' <summary>
    ''' Tooltips are attached once when the form loads.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip.SetToolTip(txtDirectory, "The computer will look for the executable in this directory")
        ToolTip.SetToolTip(txtEXEName, "The name of the executable that will be launched")
        ToolTip.SetToolTip(txtBATName, "The name for your DOS executable file (.bat)")
        ToolTip.SetToolTip(cbbDriveLetter, "The drive where your .BAT file will be placed")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the page in the system's default browser.
        System.Diagnostics.Process.Start("http://visualbasic.about.com")
    End Sub
End Class
