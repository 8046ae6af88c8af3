''' <summary>
''' Checks that each main-window button shows its screen and disposes the main window, that the
''' about box shows the program name and closes, and that the help screen shows the help file's
''' text. A separate class starts the program through its own startup on a real message loop, and
''' records which forms are visible on each timer tick until the loop ends.
''' </summary>
Public Class ScreenTests
    Inherits FormTest

    <Theory>
    <InlineData("cmd_length", "length")>
    <InlineData("cmd_temperature", "temperature")>
    <InlineData("cmd_weight", "weight")>
    <InlineData("cmd_area", "area")>
    <InlineData("cmd_volume", "volume")>
    <InlineData("cmd_trig", "frm_trig")>
    Public Sub MainWindowOpensEachScreenInItsPlace(button As String, screen As String)
        Click(main, button)
        Assert.True(Opened(screen).Visible)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsName()
        Click(main, "about")
        Dim about = Opened("frm_about")
        Assert.Equal("Valrotec Calculator", Find(Of Label)(about, "lbl_name").Text)
        Click(about, "cmd_close")
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpFile()
        ' The expected text is read from the test folder before the current directory is switched
        ' to the temp folder, so the help screen has to find its file without relying on the
        ' current directory. Finally restores the folder even if the click throws.
        Dim expected = File.ReadAllText("helpfile.txt")
        Dim folder = Directory.GetCurrentDirectory()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Try
            Click(main, "cmd_help")
        Finally
            Directory.SetCurrentDirectory(folder)
        End Try
        Assert.Equal(expected, Find(Of RichTextBox)(Opened("help"), "helpoutput").Text)
    End Sub
End Class

Public Class StartTests
    ''' <summary>
    ''' Starts the program as its start does. A timer on its message loop opens a converter, which
    ''' closes the main window, returns to the menu, then closes the last form.
    ''' </summary>
    <Fact>
    Public Sub StartsWithMainWindowAndRunsUntilTheLastFormCloses()
        ' StartTests does not inherit FormTest, so it closes the forms itself and opens no main
        ' window of its own.
        FormTest.CloseAll()
        Dim seen As New List(Of String)
        ' Tick runs on the message loop started by Run, so each step acts on live forms, spaced 50
        ' ms apart.
        Dim timer As New Timer With {.Interval = 50, .Enabled = True}
        AddHandler timer.Tick,
            Sub()
                seen.Add(String.Join(",", From f In Application.OpenForms.Cast(Of Form)() Where f.Visible Select f.Name))
                ' Tick 1 sees the menu and opens length, tick 2 returns to the menu, and tick 3
                ' closes it. Tick 5 ends a loop that kept running, so the assertion fails instead
                ' of hanging.
                Select Case seen.Count
                    Case 1 : FormTest.Click(Forms.frm_select, "cmd_length")
                    Case 2 : FormTest.Click(Forms.length, "cmd_menu")
                    Case 3 : Forms.frm_select.Close()
                    Case 5 : Application.ExitThread()
                End Select
            End Sub
        Calculator.My.Application.Run(New String() {})
        timer.Dispose()
        ' Exactly three records mean the loop ended once the menu closed, before a fourth tick.
        Assert.Equal({"frm_select", "length", "frm_select"}, seen)
    End Sub
End Class
