Imports quanonix.My

''' <summary>
''' Covers the tools menu: the browsing lock, the block-list editor and its effect on navigation,
''' and the trace-deletion dialog. The lock and list tests set the password and list values they
''' need in MySettings.Default at their start.
''' </summary>
Public Class ToolsTests

    Public Sub New()
        Ui.Prepare()
        MySettings.Default.ホームページ = "about:blank"
    End Sub

    <Fact>
    Public Sub LockStaysOnAWrongEntryOrACloseAndOpensOnThePassword()
        MySettings.Default.パスワード有無 = 1
        MySettings.Default.パスワード = "pw"
        Dim seen = Ui.WithBrowser(
            Sub(browser) browser.ロックToolStripMenuItem.PerformClick(),
            Sub(f)
                Dim lock = CType(f, Global.quanonix.lock)
                ' unlocked is still False, so lock_FormClosing cancels this close and the same
                ' window then takes the wrong entry.
                lock.Close()
                lock.PasswordBox.Text = "bad"
                lock.Button1.PerformClick()
            End Sub,
            Ui.Answer(DialogResult.OK),
            Sub(f)
                ' 照合 accepts "pw", which sets unlocked before Close, so this close goes through.
                CType(f, Global.quanonix.lock).PasswordBox.Text = "pw"
                CType(f, Global.quanonix.lock).Button1.PerformClick()
            End Sub)
        Assert.Equal({"ブラウジング閲覧ロック", "パスワードが間違っています。", "ブラウジング閲覧ロック"}, seen)
    End Sub

    <Fact>
    Public Sub BlockListEditorRefusesATwentyFirstEntryThenStoresAndReloads()
        MySettings.Default.リスト１ = "old"
        Dim keptOnRefusal As String = Nothing
        Dim reloaded As String = Nothing
        Dim seen = Ui.WithBrowser(
            Sub(browser)
                browser.リストを編集ToolStripMenuItem.PerformClick()
                browser.リストを編集ToolStripMenuItem.PerformClick()
            End Sub,
            Sub(f)
                Dim editor = CType(f, Global.quanonix.Accessstoplist)
                ' 21 lines, one past the limit of 20 the refusal message names; リスト１ must keep
                ' "old".
                editor.EntryBox.Text = String.Join(vbCrLf, Enumerable.Range(1, 21).Select(Function(i) "site" & i))
                editor.Button1.PerformClick()
            End Sub,
            Ui.Answer(DialogResult.OK),
            Sub(f)
                keptOnRefusal = MySettings.Default.リスト１
                Dim editor = CType(f, Global.quanonix.Accessstoplist)
                ' The blank middle line is dropped: the two entries land in リスト１ and リスト２, リスト３
                ' stays empty, and the reopened editor shows them joined by CRLF.
                editor.EntryBox.Text = "blocked.example" & vbCrLf & vbCrLf & "block-me"
                editor.Button1.PerformClick()
            End Sub,
            Sub(f)
                reloaded = CType(f, Global.quanonix.Accessstoplist).EntryBox.Text
                CType(f, Global.quanonix.Accessstoplist).Button2.PerformClick()
            End Sub)
        Assert.Equal({"アクセス禁止リスト", "登録できるのは20件までです。", "アクセス禁止リスト", "アクセス禁止リスト"}, seen)
        Assert.Equal("old", keptOnRefusal)
        Assert.Equal({"blocked.example", "block-me", ""}, {MySettings.Default.リスト１, MySettings.Default.リスト２, MySettings.Default.リスト３})
        Assert.Equal("blocked.example" & vbCrLf & "block-me", reloaded)
    End Sub

    <Fact>
    Public Sub ListedPageIsReplacedByTheNoticeAndAnUnlistedOneIsNot()
        MySettings.Default.リスト１ = ""
        ' Only リスト12 is set; the blocked page's file name contains it and the allowed one's does
        ' not, and Web_Navigated swaps the match for the アクセス禁止 notice.
        MySettings.Default.リスト12 = "block-me"
        Dim blocked = Ui.Page("tools-block-me.html", "<html><title>禁止されるページ</title></html>")
        Dim allowed = Ui.Page("tools-allowed.html", "<html><title>許可されるページ</title></html>")
        Dim titles As New List(Of String)
        Ui.WithBrowser(
            Sub(browser)
                For Each address In {blocked, allowed}
                    browser.adrs.Text = address
                    browser.ToolStripButton4.PerformClick()
                    titles.Add(browser.Web.Document.Title)
                Next
            End Sub)
        ' Cleared before the asserts, so the shared entry cannot block pages in later tests even
        ' when the asserts fail.
        MySettings.Default.リスト12 = ""
        Assert.Equal({"アクセス禁止", "許可されるページ"}, titles)
    End Sub

    <Fact>
    Public Sub ToolsMenuOpensTheTraceDeletionTool()
        Dim seen = Ui.WithBrowser(
            Sub(browser) browser.ブラウザーの痕跡削除ToolStripMenuItem.PerformClick(),
            Ui.Answer(DialogResult.Cancel))
        Assert.Equal({"ブラウザーの痕跡削除"}, seen)
    End Sub

End Class
