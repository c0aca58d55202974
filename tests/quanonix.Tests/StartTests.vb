Imports quanonix.My

''' <summary>
''' Starts the program two ways: the Form1 default instance in this process, checking that Load
''' applies saved settings and reports being offline, and Browser.exe under mono from a folder
''' without its config, checking the error box and the exit.
''' </summary>
Public Class StartTests

    Public Sub New()
        Ui.Prepare()
    End Sub

    <Fact>
    Public Sub Form1LoadsWithTheSettingsAppliedAndReportsBeingOffline()
        MySettings.Default.ツールバー表示 = "no"
        MySettings.Default.メニューバー表示 = "yes"
        MySettings.Default.ホームページ設定 = 1
        MySettings.Default.ホームページ = "about:blank"
        Dim toolbar, menubar As Boolean
        Dim address As String = Nothing
        ' Load shows the err dialog when the HEAD request in IsInternetConnected fails, so the
        ' test expects no connection; Cancel answers that dialog.
        Dim seen = Ui.Run(
            Sub()
                Dim form = MyProject.Forms.Form1
                form.Show()
                toolbar = form.ToolStrip1.Visible
                menubar = form.MenuStrip1.Visible
                address = form.adrs.Text
                form.Close()
            End Sub, Ui.Answer(DialogResult.Cancel))
        Assert.Equal({"インターネット サーバー接続エラー"}, seen)
        Assert.False(toolbar)
        Assert.True(menubar)
        Assert.Equal("about:blank", address)
    End Sub

    <Fact>
    Public Sub MissingConfigIsReportedAndTheProgramEnds()
        ' Started as a user would, from a folder without Browser.exe.config; the report is found on
        ' the X display by its OK button, which is clicked.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "quanonix-no-config")
        Directory.CreateDirectory(folder)
        ' Load looks for Browser.exe.config relative to the working directory, so starting in the
        ' empty folder triggers the report and End.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Browser.exe") & """") With {
            .WorkingDirectory = folder, .UseShellExecute = False}
        Using browser = Process.Start(start)
            Dim ok As String = Nothing
            ' Polls the window tree up to 100 times at 200 ms, about 20 seconds, stopping early if
            ' the program has already exited.
            For tries = 1 To 100
                Dim windows = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                ok = windows.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.None).FirstOrDefault(Function(line) line.Contains("""OK"""))
                If ok IsNot Nothing OrElse browser.HasExited Then Exit For
                Threading.Thread.Sleep(200)
            Next
            Assert.NotNull(ok)
            ' "86x23+97+59  +597+513": size, place in the box, place on the screen.
            Dim screen = ok.Trim().Split(" "c).Last().Split("+"c)
            Process.Start("xdotool", "mousemove " & (CInt(screen(1)) + 10) & " " & (CInt(screen(2)) + 10) & " click 1").WaitForExit()
            Assert.True(browser.WaitForExit(20000))
        End Using
    End Sub

End Class
