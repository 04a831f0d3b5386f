''' <summary>
''' Runs frmMain as the program does, in a real window under an X display, and does its jobs as a
''' person would, answering each message box it shows.
''' </summary>
Public Class FreeBatchTests
    Implements IDisposable

    ' Each test gets a new empty folder for the .BAT file.
    Private ReadOnly folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName

    ''' <summary>
    ''' xUnit makes a new instance for each test, so this deletes only that test's folder, together
    ''' with any .BAT file written into it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Starts a new frmMain with Application.Run, as the program's Main does, does the steps once it
    ''' is shown, answers its message boxes in turn and returns their texts. The window is closed
    ''' afterwards if the steps left it open.
    ''' </summary>
    Private Shared Function Run(ByVal steps As Action(Of frmMain), ByVal ParamArray answers() As DialogResult) As List(Of String)
        ' Each call builds its own frmMain, because the window is closed once Application.Run
        ' returns.
        Dim form As New frmMain
        Dim shown As New List(Of String)
        Dim failure As Exception = Nothing
        ' A timer of its own, since the steps wait inside the boxes. Mono keeps a box's text in
        ' msgbox_text; answering closes the box and changes OpenForms, so one box a tick.
        Dim answerer As New Timer With {.Interval = 50}
        ' The timer ticks on the UI thread, inside the nested message loop of whatever modal box
        ' the steps are waiting in.
        AddHandler answerer.Tick, Sub()
                                      For Each box As Form In Application.OpenForms
                                          ' Checking for DialogResult.None skips a box that was
                                          ' answered on an earlier tick but has not closed yet, so
                                          ' its text is not recorded twice.
                                          If box.GetType().Name = "MessageBoxForm" AndAlso box.DialogResult = DialogResult.None Then
                                              shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                              ' Answers are used in the order the boxes appear:
                                              ' the first box gets answers(0), since shown.Count
                                              ' is then 1. With three answers given, a fourth box
                                              ' would get Cancel.
                                              box.DialogResult = If(shown.Count <= answers.Length, answers(shown.Count - 1), DialogResult.Cancel)
                                              Exit For
                                          End If
                                      Next
                                  End Sub
        ' The steps run in Shown so that they act on a visible window whose controls already have
        ' handles, the same state a user clicks in.
        AddHandler form.Shown, Sub()
                                   answerer.Start()
                                   ' An exception is kept here rather than let out of the event
                                   ' handler. It is rethrown after the message loop has ended, so
                                   ' a failed Assert inside the steps still fails the test.
                                   Try
                                       steps(form)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   ' The timer is stopped before the window closes, so no tick
                                   ' acts on the boxes of a closing window.
                                   answerer.Stop()
                                   ' Some steps end the program themselves, through Exit or by
                                   ' answering No, so the form is closed only if it still exists.
                                   ' Closing the main form ends Application.Run.
                                   If Not form.IsDisposed Then form.Close()
                               End Sub
        ' This blocks until the main form closes. Until then, the Shown handler and the timer do
        ' all the work.
        Application.Run(form)
        answerer.Dispose()
        If failure IsNot Nothing Then Throw failure
        Return shown
    End Function

    ''' <summary>
    ''' These four controls are the inputs the Next button reads.
    ''' </summary>
    Private Shared Sub Fill(ByVal form As frmMain, ByVal drive As String, ByVal directory As String, ByVal exeName As String, ByVal batName As String)
        form.cbbDriveLetter.Text = drive
        form.txtDirectory.Text = directory
        form.txtEXEName.Text = exeName
        form.txtBATName.Text = batName
    End Sub

    <Fact>
    Public Sub Start_ShowsTitleIconAndTooltips()
        ' Values are copied out inside the steps and checked only after Run returns, because by
        ' then the window is closed.
        Dim title As String = Nothing, hasIcon As Boolean, tips As String() = Nothing
        Run(Sub(form)
                title = form.Text
                hasIcon = form.Icon IsNot Nothing
                tips = {form.ToolTip.GetToolTip(form.txtDirectory), form.ToolTip.GetToolTip(form.txtEXEName), form.ToolTip.GetToolTip(form.txtBATName), form.ToolTip.GetToolTip(form.cbbDriveLetter)}
            End Sub)
        Assert.Equal("FreeBatch 1.0.1", title)
        Assert.True(hasIcon)
        Assert.Equal({"The computer will look for the executable in this directory", "The name of the executable that will be launched", "The name for your DOS executable file (.bat)", "The drive where your .BAT file will be placed"}, tips)
    End Sub

    <Fact>
    Public Sub Next_WritesBatFileAndYesClearsFields()
        Dim fields As String() = Nothing, driveFocused As Boolean
        ' The answers are OK for the box showing the path, OK for the box saying the file was
        ' created, and Yes for the question about a new file.
        Dim shown = Run(Sub(form)
                            Fill(form, "C:", folder, "Tool.exe", "run.bat")
                            form.cmdNext.PerformClick()
                            fields = {form.cbbDriveLetter.Text, form.txtDirectory.Text, form.txtEXEName.Text, form.txtBATName.Text}
                            driveFocused = form.cbbDriveLetter.Focused
                        End Sub, DialogResult.OK, DialogResult.OK, DialogResult.Yes)
        Assert.Equal({folder & "\run.bat", "The .BAT file was created!", "Would you like to create a new .BAT file?"}, shown)
        Assert.Equal({"@Echo off", "REM This file was created using FreeBatch", "REM You can download FreeBatch at www.batchtools.example", "C:", "cd " & folder, "Tool.exe", "Exit"},
                     IO.File.ReadAllLines(IO.Path.Combine(folder, "run.bat")))
        ' After Yes, all four inputs are empty and the drive box has the focus, ready for the next
        ' file.
        Assert.Equal({"", "", "", ""}, fields)
        Assert.True(driveFocused)
    End Sub

    <Fact>
    Public Sub Next_KeepsTrailingBackslashOfFolder()
        ' The shown path has a single backslash before the file name, while the cd line keeps the
        ' trailing backslash exactly as typed.
        Dim shown = Run(Sub(form)
                            Fill(form, "D:", folder & "\", "Tool.exe", "run.bat")
                            form.cmdNext.PerformClick()
                        End Sub, DialogResult.OK, DialogResult.OK, DialogResult.Yes)
        Assert.Equal(folder & "\run.bat", shown(0))
        Assert.Equal("cd " & folder & "\", IO.File.ReadAllLines(IO.Path.Combine(folder, "run.bat"))(4))
    End Sub

    <Fact>
    Public Sub Next_WithEmptyFieldOrMissingFolder_ShowsErrorAndWritesNothing()
        ' A blank .BAT name yields only the input-error box; the test does not reach the
        ' file-writing step.
        Dim shown = Run(Sub(form)
                            Fill(form, "C:", folder, "Tool.exe", "")
                            form.cmdNext.PerformClick()
                        End Sub, DialogResult.OK)
        Assert.Equal({"Input error: Make sure everything is typed in."}, shown)
        Dim batName As String = Nothing
        ' A folder that does not exist leads to a second box with the error text. The name typed
        ' in the form is left in place for the user to correct.
        shown = Run(Sub(form)
                        Fill(form, "C:", folder & "\missing", "Tool.exe", "run.bat")
                        form.cmdNext.PerformClick()
                        batName = form.txtBATName.Text
                    End Sub, DialogResult.OK, DialogResult.OK)
        ' The first box is answered but not checked; only the second one is expected to carry the
        ' error.
        Assert.Equal(2, shown.Count)
        Assert.StartsWith("The .BAT file could not be created: ", shown(1))
        Assert.Equal("run.bat", batName)
        ' The test folder still being empty shows that neither run wrote a file.
        Assert.Empty(IO.Directory.GetFileSystemEntries(folder))
    End Sub

    <Fact>
    Public Sub NoExitButtonAndFileExit_EndTheProgram()
        ' Each run adds one flag, and every way of ending must have disposed the form before its
        ' steps return.
        Dim ended As New List(Of Boolean)
        Run(Sub(form)
                Fill(form, "C:", folder, "Tool.exe", "run.bat")
                form.cmdNext.PerformClick()
                ended.Add(form.IsDisposed)
            End Sub, DialogResult.OK, DialogResult.OK, DialogResult.No)
        Run(Sub(form)
                form.cmdExit.PerformClick()
                ended.Add(form.IsDisposed)
            End Sub)
        Run(Sub(form)
                form.mnuIExit.PerformClick()
                ended.Add(form.IsDisposed)
            End Sub)
        Assert.Equal({True, True, True}, ended)
    End Sub

    <Fact>
    Public Sub HelpMenu_OpensHelpWindow()
        Dim title As String = Nothing
        Run(Sub(form)
                form.mnuIFBHelp.PerformClick()
                ' Single with the Visible filter requires exactly one visible help window, so a
                ' second open window would fail the test.
                title = Application.OpenForms.OfType(Of frmFBHelp)().Single(Function(w) w.Visible).Text
            End Sub)
        Assert.Equal("FreeBatch Help", title)
    End Sub

    <Fact>
    Public Sub InfoMenu_OpensInfoWindow()
        Dim title As String = Nothing
        Run(Sub(form)
                form.mnuIInfo.PerformClick()
                title = Application.OpenForms.OfType(Of frmInfo)().Single(Function(w) w.Visible).Text
            End Sub)
        Assert.Equal("Info", title)
    End Sub
End Class
