Imports quanonix.My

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

End Class
