Imports quanonix.My

''' <summary>
''' Checks that the options dialog, the view menu and the password dialogs change both the form and
''' MySettings.Default, and that saving one setting keeps the defaults of the others. Dialog
''' handlers follow the order of the asserted captions, so the password test's chain of set, check,
''' edit and reset must keep that order.
''' </summary>
Public Class SettingsTests

    Public Sub New()
        Ui.Prepare()
        MySettings.Default.ホームページ = "about:blank"
        MySettings.Default.ツールバー表示 = "yes"
        MySettings.Default.ステータスバー表示 = "yes"
    End Sub

    <Fact>
    Public Sub OptionsOkAppliesTheBarsAndTheTraceTabSelectsAllAndNone()
        Dim checks As New List(Of Boolean)
        Dim toolbar As Boolean
        Ui.WithBrowser(
            Sub(browser)
                browser.設定ToolStripMenuItem.PerformClick()
                toolbar = browser.ToolStrip1.Visible
            End Sub,
            Sub(f)
                Dim options = CType(f, Global.quanonix.設定)
                ' With TabPage5 selected, Button4 must check all five boxes and Button3 clear
                ' them, giving five True then five False in checks.
                options.TabControl1.SelectedTab = options.TabPage5
                Dim items = {options.ie_ichiji, options.password, options.form_data, options.cookie, options.etsuranrireki}
                options.Button4.PerformClick()
                checks.AddRange(items.Select(Function(c) c.Checked))
                options.Button3.PerformClick()
                checks.AddRange(items.Select(Function(c) c.Checked))
                ' Unchecking ツール and confirming must hide ToolStrip1 and save "no" in ツールバー表示.
                options.ツール.Checked = False
                options.OkButton.PerformClick()
            End Sub)
        Assert.Equal(Enumerable.Repeat(True, 5).Concat(Enumerable.Repeat(False, 5)), checks)
        Assert.False(toolbar)
        Assert.Equal("no", MySettings.Default.ツールバー表示)
    End Sub

    <Fact>
    Public Sub PasswordIsSetThenEditedBehindTheCheckThenReset()
        ' With パスワード有無 at 0 the first menu click opens PasswordSettingsForm; once a password is
        ' set, the second click goes through パスワード認証 instead, as Form1's handler chooses.
        MySettings.Default.パスワード有無 = 0
        Dim stored As String = Nothing
        Dim shownForEditing As String = Nothing
        Dim seen = Ui.WithBrowser(
            Sub(browser)
                browser.パスワード設定ToolStripMenuItem.PerformClick()
                browser.パスワード設定ToolStripMenuItem.PerformClick()
                browser.パスワードリセットToolStripMenuItem.PerformClick()
            End Sub,
            Sub(f)
                Dim settings = CType(f, Global.quanonix.PasswordSettingsForm)
                settings.PasswordBox.Text = "secret"
                settings.ConfirmPasswordBox.Text = "other"
                settings.Button2.PerformClick()
            End Sub,
            Ui.Answer(DialogResult.OK),
            Sub(f)
                ' Only the confirmation is retyped, so PasswordBox must still hold "secret" from
                ' the first attempt for the set to succeed.
                CType(f, Global.quanonix.PasswordSettingsForm).ConfirmPasswordBox.Text = "secret"
                CType(f, Global.quanonix.PasswordSettingsForm).Button2.PerformClick()
            End Sub,
            Ui.Answer(DialogResult.OK),
            Sub(f)
                CType(f, Global.quanonix.パスワード認証).TextBox1.Text = "secret"
                CType(f, Global.quanonix.パスワード認証).Button1.PerformClick()
            End Sub,
            Sub(f)
                stored = MySettings.Default.パスワード
                shownForEditing = CType(f, Global.quanonix.PasswordSettingsForm).ConfirmPasswordBox.Text
                CType(f, Global.quanonix.PasswordSettingsForm).Button1.PerformClick()
            End Sub,
            Sub(f)
                CType(f, Global.quanonix.Reset).PasswordBox.Text = "secret"
                CType(f, Global.quanonix.Reset).Button1.PerformClick()
            End Sub,
            Ui.Answer(DialogResult.OK))
        Assert.Equal({"パスワード設定", "パスワードが一致しません。", "パスワード設定", "パスワードを設定しました。",
                      "パスワード認証", "パスワード編集", "パスワードのリセット", "パスワードを削除しました。"}, seen)
        ' The stored value must not contain the plain password, yet the edit form shows it in
        ' clear; reset then returns パスワード有無 to 0 with an empty password.
        Assert.DoesNotContain("secret", stored)
        Assert.Equal("secret", shownForEditing)
        Assert.Equal(0, MySettings.Default.パスワード有無)
        Assert.Equal("", MySettings.Default.パスワード)
    End Sub

    <Fact>
    Public Sub ViewMenuHidesTheStatusBarAndSavesItAndOpacityItemsApply()
        Dim shown As Boolean
        Dim opacity As Double
        Ui.WithBrowser(
            Sub(browser)
                ' Load checks the item from the "yes" set in the constructor; after the click it
                ' is unchecked, so the handler hides ステータス and saves "no".
                browser.ステータスバーToolStripMenuItem.PerformClick()
                shown = browser.ステータス.Visible
                browser.ToolStripMenuItem12.PerformClick()
                opacity = browser.Opacity
            End Sub)
        Assert.False(shown)
        Assert.Equal("no", MySettings.Default.ステータスバー表示)
        Assert.Equal(0.4, opacity, 2)
    End Sub

    <Fact>
    Public Sub SavingOneChangedSettingKeepsTheDefaultsOfTheOthers()
        ' A settings object of its own, and メニューバー表示, which no other test saves as "no".
        Dim settings As New MySettings()
        ' Save runs MySettings_SettingsSaving, which writes every value back to itself, so after
        ' Reload the untouched メニューバー表示 must still read "yes" rather than an empty value.
        settings.ステータスバー表示 = "no"
        settings.Save()
        settings.Reload()
        Assert.Equal("no", settings.ステータスバー表示)
        Assert.Equal("yes", settings.メニューバー表示)
    End Sub

End Class
