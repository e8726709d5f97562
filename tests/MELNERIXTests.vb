Imports System.IO
Imports Xunit

''' <summary>
''' Each test runs the menu window or the program's startup in a throwaway folder that holds a
''' KSP.ini, and checks what the window shows, what dispatch returns and which files or windows
''' result.
''' </summary>
Public Class MELNERIXTests

    ' Runs the test in a folder of its own, made the current one, whose KSP.ini holds the given text.
    Private Shared Sub inFolder(ByVal vpstr_ini As String, ByVal vpact_test As Action)
        Dim lvstr_dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim lvstr_oldDir As String = Directory.GetCurrentDirectory()

        Directory.CreateDirectory(lvstr_dir)
        ' z0property looks for its settings file by a relative name, so the file must sit in the
        ' folder made current below.
        File.WriteAllText(Path.Combine(lvstr_dir, "KSP.ini"), vpstr_ini)
        Directory.SetCurrentDirectory(lvstr_dir)
        Try
            vpact_test()
        Finally
            ' The old folder is made current again before the recursive delete, so the folder
            ' being deleted is no longer current.
            Directory.SetCurrentDirectory(lvstr_oldDir)
            Directory.Delete(lvstr_dir, True)
        End Try
    End Sub

    ' The menu window, bound to the given [MELNERIXMainForm] entries.
    Private Shared Sub withForm(ByVal vpstr_entries As String, ByVal vpact_test As Action(Of MELNERIXMainForm))
        ' The entries follow the section header as key=value lines; with no entries, init binds no
        ' button and dispatch is driven directly.
        inFolder("[MELNERIXMainForm]" & vbLf & vpstr_entries,
                 Sub()
                     Using lvobj_form As New MELNERIXMainForm
                         Assert.True(lvobj_form.init())
                         vpact_test(lvobj_form)
                     End Using
                 End Sub)
    End Sub

    ' Calls the form's dispatch with output values that it must clear.
    Private Shared Function dispatch(ByVal vpobj_form As MELNERIXMainForm, ByVal vpstr_mode As String, ParamArray vpstr_params() As String) As Boolean
        ' Both outputs start as "old" so that the check below proves dispatch reset each of them.
        Dim lvstr_retvalue As String = "old"
        Dim lvstr_errormessage As String = "old"

        dispatch = vpobj_form.dispatch(vpstr_mode, lvstr_retvalue, lvstr_errormessage, vpstr_params)
        ' The joined text is empty only when both values are empty.
        Assert.Equal("", lvstr_retvalue & lvstr_errormessage)
    End Function

    <Fact>
    Public Sub MainOpensTheMenuFromKSPiniAndEndClosesIt()
        Dim lvobj_form As MELNERIXMainForm = Nothing
        Dim lvstr_seen As String = ""
        Dim lvint_ticks As Integer = 0

        ' A forms timer ticks on the UI thread once Main's message loop runs, so it can inspect
        ' and drive the window while Main blocks.
        Using lvobj_timer As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler lvobj_timer.Tick,
                Sub()
                    lvint_ticks += 1
                    lvobj_form = Application.OpenForms("MELNERIXMainForm")
                    ' A second tick means the first click left the window open.
                    If lvint_ticks > 1 Then
                        ' 終了 did not close the window: close it so that the test fails rather than hangs.
                        lvobj_form.Close()
                        Return
                    End If
                    lvstr_seen = lvobj_form.Text
                    For Each lvobj_page As TabPage In lvobj_form.tbctrl.TabPages
                        lvstr_seen &= " " & lvobj_page.Text
                    Next
                    lvobj_form.cmd_end.PerformClick()
                End Sub
            MELNERIXMain.Main()
        End Using
        ' The expected text is the title followed by each tab's text, each joined by one space.
        Assert.Equal("メインメニュー[MELNERIX] 生産・操業 原料・薬品 出荷・売上 原価", lvstr_seen)
        Assert.Equal(1, lvint_ticks)
        Assert.True(lvobj_form.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnEntryRunsItsProgramWithItsArgumentsAndTheWindowComesBack()
        ' The entry splits into at most three parts: "exec", then "touch" and "ran", so dispatch
        ' gets the mode "exec" with params {"touch", "ran"}.
        withForm("cmd_r0110=exec,touch,ran",
                 Sub(vpobj_form)
                     ' A button is clicked only on a window that is shown.
                     vpobj_form.Show()
                     vpobj_form.cmd_r0110.PerformClick()
                     ' The file "ran" can only have come from the started program, created in the
                     ' test's current folder.
                     Assert.True(File.Exists("ran"))
                     Assert.Equal(FormWindowState.Normal, vpobj_form.WindowState)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AProgramThatCannotStartShowsTheErrorAndTheWindowComesBack()
        Dim lvstr_shown As String = ""
        Dim lvint_stateMeanwhile As FormWindowState = FormWindowState.Normal

        withForm("",
                 Sub(vpobj_form)
                     ' The timer still ticks while dispatch is held inside the modal error box, so
                     ' it can read and close that box.
                     Using lvobj_timer As New Timer With {.Interval = 200, .Enabled = True}
                         AddHandler lvobj_timer.Tick,
                             Sub()
                                 For Each lvobj_box As Form In Application.OpenForms
                                     If lvobj_box IsNot vpobj_form Then
                                         ' The error box's title is the source passed to
                                         ' dispError.
                                         lvstr_shown = lvobj_box.Text
                                         ' The window's state is captured while the error box is
                                         ' still open, so it shows the state during the failed
                                         ' start.
                                         lvint_stateMeanwhile = vpobj_form.WindowState
                                         lvobj_box.Close()
                                         Exit For
                                     End If
                                 Next
                             End Sub
                         Assert.False(dispatch(vpobj_form, "exec", "no-such-program"))
                     End Using
                     Assert.Equal(FormWindowState.Normal, vpobj_form.WindowState)
                 End Sub)
        Assert.Equal("lexecFunction", lvstr_shown)
        Assert.Equal(FormWindowState.Minimized, lvint_stateMeanwhile)
    End Sub

    <Fact>
    Public Sub ArgumentsArePassedOnlyWithExactlyTwoParams()
        withForm("",
                 Sub(vpobj_form)
                     ' Three params are one too many, so the program is not started, yet dispatch
                     ' still returns True.
                     Assert.True(dispatch(vpobj_form, "exec", "touch", "ran", "extra"))
                     Assert.False(File.Exists("ran"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AModeThatIsNeitherExecNorEndDoesNothing()
        withForm("",
                 Sub(vpobj_form)
                     Assert.True(dispatch(vpobj_form, "other", "touch", "ran"))
                     Assert.False(File.Exists("ran"))
                     Assert.False(vpobj_form.IsDisposed)
                 End Sub)
    End Sub

    <Fact>
    Public Sub StartupWithAKeyMissingStillGoesOn()
        ' [config] holds only delfilesprg, so startup must still return True with every other key
        ' missing.
        inFolder("[config]" & vbLf & "delfilesprg=delfiles",
                 Sub() Assert.True(MELNERIXMain.gvcls_thisApp.startup()))
    End Sub

End Class
