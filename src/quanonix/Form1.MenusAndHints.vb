' Handles the main browser window's menu and toolbar commands, and keeps the status element 情報 in
' step with what the mouse is over. Click handlers mostly forward to the Web control for
' navigation, printing, saving and the properties dialog, open modal forms such as lock, url,
' Accessstoplist and Internet_Impression_Delete, or set a CSS zoom on the loaded document's body.
' Each MouseEnter handler writes a fixed Japanese description of its item into 情報.Text, and every
' MouseLeave handler writes Web.DocumentTitle back, so the element shows the page title whenever
' no described item is hovered. Settings read here (password flag, home page choice, bar
' visibility strings) come from My.Settings and are not written in this file. Option Strict Off is
' what lets the late-bound ActiveXInstance zoom calls compile.
Option Strict Off

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The lock form is opened only when パスワード有無 equals 1; any other value counts as "no password
    ''' set" and shows a warning instead.
    ''' </summary>
    Private Sub ロックToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ロックToolStripMenuItem.Click
        If My.Settings.パスワード有無 = 1 Then
            ' The wait cursor is set before the form is built and reset only after ShowDialog
            ' returns, which happens once the user has closed the lock form.
            Me.Cursor = Cursors.WaitCursor
            Dim form As New lock
            form.ShowDialog()
            Me.Cursor = Cursors.Default
        Else
            MessageBox.Show("パスワードが設定されていません。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Opens the Internet Options control panel applet through the shell, outside this process.
    ''' </summary>
    Private Sub インターネットオプションToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles インターネットオプションToolStripMenuItem.Click
        Try
            ' Any exception from the launch, whatever its cause, becomes the same generic error
            ' box; the exception details are not shown or kept.
            System.Diagnostics.Process.Start("inetcpl.cpl")
        Catch ex As Exception
            MessageBox.Show("起動に失敗しました。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the url form modally; this handler does nothing with its result once it closes.
    ''' </summary>
    Private Sub URLToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles URLToolStripMenuItem.Click
        Dim form As New url
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lets the user pick a local HTML file and loads it into Web.
    ''' </summary>
    Private Sub ローカルファイルを開くToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ローカルファイルを開くToolStripMenuItem.Click
        Dim fopen As New OpenFileDialog()
        fopen.Title = "HTMLファイルを開く"
        ' Only .htm and .html files appear in the dialog.
        fopen.Filter = "HTMLファイル(*.html;*.htm)|*.htm;*.html"
        ' With both checks on, the dialog refuses a path that does not exist, so New Uri below
        ' always gets an existing absolute file path.
        fopen.CheckFileExists = True
        fopen.CheckPathExists = True
        If fopen.ShowDialog() = DialogResult.OK Then
            Web.Url = New Uri(fopen.FileName)
        End If
    End Sub

    ''' <summary>
    ''' WebBrowser.GoBack returns False and does nothing when there is no earlier history entry, so
    ''' no check is needed first.
    ''' </summary>
    Private Sub 戻る戻るToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 戻る戻るToolStripMenuItem.Click
        Web.GoBack()
    End Sub

    ''' <summary>
    ''' Like GoBack, GoForward just returns False when there is no later entry.
    ''' </summary>
    Private Sub 進むToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles 進むToolStripMenuItem2.Click
        Web.GoForward()
    End Sub

    ''' <summary>
    ''' A ホームページ設定 value of 1 means "use the stored address"; any other value falls back to
    ''' WebBrowser.GoHome, the system's home page.
    ''' </summary>
    Private Sub ホームページに移動ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ホームページに移動ToolStripMenuItem.Click
        ' If the stored ホームページ text is not a valid absolute URI, New Uri throws; Resume Next
        ' swallows that and the current page stays as it is.
        On Error Resume Next
        If My.Settings.ホームページ設定 = 1 Then
            Web.Url = New Uri(My.Settings.ホームページ)
        Else
            Web.GoHome()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the current document in Web.
    ''' </summary>
    Private Sub 更新ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles 更新ToolStripMenuItem2.Click
        Web.Refresh()
    End Sub

    Private Sub 中止ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles 中止ToolStripMenuItem2.Click
        Web.Stop()
    End Sub

    ''' <summary>
    ''' Same properties dialog as the 情報 click below, but wrapped in a wait cursor that is restored
    ''' once the dialog closes.
    ''' </summary>
    Private Sub ページ情報ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ページ情報ToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Web.ShowPropertiesDialog()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub パスワードロックToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles パスワードロックToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Opens help.chm as HTML Help with this form as its owner.
    ''' </summary>
    Private Sub ToolStripButton7_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton7.Click
        Help.ShowHelp(Me, "help.chm")
    End Sub

    Private Sub PrintPreviewDialog_Load(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the Accessstoplist editor modally; the cursor goes back to normal only after the
    ''' editor is closed.
    ''' </summary>
    Private Sub リストを編集ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles リストを編集ToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Dim edit As New Accessstoplist
        edit.ShowDialog()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' 情報 is the same element whose Text every hover handler rewrites; clicking it opens the
    ''' current page's properties dialog.
    ''' </summary>
    Private Sub 情報_Click(sender As System.Object, e As System.EventArgs) Handles 情報.Click
        Web.ShowPropertiesDialog()
    End Sub

    ''' <summary>
    ''' First of the hover pairs: Enter writes a description of the item, and the matching Leave
    ''' puts the page title back.
    ''' </summary>
    Private Sub ローカルファイルを開くToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ローカルファイルを開くToolStripMenuItem.MouseEnter
        情報.Text = "HTMLファイルを開きます。"
    End Sub

    ''' <summary>
    ''' Restoring DocumentTitle on leave means a hint never stays visible after the mouse moves off
    ''' its item.
    ''' </summary>
    Private Sub ローカルファイルを開くToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ローカルファイルを開くToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' This item and Webページの保存ToolStripMenuItem1 further down show the same save hint.
    ''' </summary>
    Private Sub Webページの保存ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの保存ToolStripMenuItem.MouseEnter
        情報.Text = "Webページを保存します。"
    End Sub

    ''' <summary>
    ''' Returns the status element to the current page title.
    ''' </summary>
    Private Sub Webページの保存ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの保存ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Despite its name, this item's hint describes the print preview.
    ''' </summary>
    Private Sub WebページのToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebページのToolStripMenuItem.MouseEnter
        情報.Text = "印刷のプレビューを表示します。"
    End Sub

    ''' <summary>
    ''' Returns the status element to the current page title.
    ''' </summary>
    Private Sub WebページのToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebページのToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Shares its hint text with Webページの印刷ToolStripMenuItem1.
    ''' </summary>
    Private Sub Webページの印刷ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの印刷ToolStripMenuItem.MouseEnter
        情報.Text = "Webページを印刷します。"
    End Sub

    Private Sub Webページの印刷ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの印刷ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Shares its hint text with ページ情報ToolStripMenuItem.
    ''' </summary>
    Private Sub ページの情報ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ページの情報ToolStripMenuItem.MouseEnter
        情報.Text = "現在表示されているWebページの情報を表示します。"
    End Sub

    Private Sub ページの情報ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ページの情報ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the exit item; its click handling is not in this file.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem1.MouseEnter
        情報.Text = "軽量ブラウザを終了します。"
    End Sub

    Private Sub 終了ToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The hint describes what a click would do, based on the current setting.
    ''' </summary>
    Private Sub ツールバーToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ツールバーToolStripMenuItem.MouseEnter
        ' Only the exact string "yes" counts as shown and gives the "hide" hint; any other stored
        ' value gives the "show" hint.
        If My.Settings.ツールバー表示 = "yes" Then
            情報.Text = "ツールバーを非表示にします。"
        Else
            情報.Text = "ツールバーを表示します。"
        End If
    End Sub

    Private Sub ツールバーToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ツールバーToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Same rule as the toolbar hint: the text offers the opposite of the current state.
    ''' </summary>
    Private Sub メニューバーToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles メニューバーToolStripMenuItem.MouseEnter
        ' Only "yes" counts as visible; any other value gives the "show" hint.
        If My.Settings.メニューバー表示 = "yes" Then
            情報.Text = "メニューバーを非表示にします。"
        Else
            情報.Text = "メニューバーを表示します。"
        End If
    End Sub

    Private Sub メニューバーToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles メニューバーToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Same rule for the status bar.
    ''' </summary>
    Private Sub ステータスバーToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ステータスバーToolStripMenuItem.MouseEnter
        ' Only "yes" counts as visible; any other value gives the "show" hint.
        If My.Settings.ステータスバー表示 = "yes" Then
            情報.Text = "ステータスバーを非表示にします。"
        Else
            情報.Text = "ステータスバーを表示します。"
        End If
    End Sub

    Private Sub ステータスバーToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ステータスバーToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The home hint text is shared by this item, ホームページに移動ToolStripMenuItem and ToolStripButton1.
    ''' </summary>
    Private Sub ホームToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ホームToolStripMenuItem.MouseEnter
        情報.Text = "ホームページに戻ります。"
    End Sub

    Private Sub ホームToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ホームToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The back hint text is shared by this item, 戻る戻るToolStripMenuItem and ToolStripButton5.
    ''' </summary>
    Private Sub 戻るToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 戻るToolStripMenuItem1.MouseEnter
        情報.Text = "前のページに戻ります。"
    End Sub

    Private Sub 戻るToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 戻るToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The forward hint text is shared by this item, 進むToolStripMenuItem2 and ToolStripButton6.
    ''' </summary>
    Private Sub 進むToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 進むToolStripMenuItem1.MouseEnter
        情報.Text = "次のページに進みます。"
    End Sub

    Private Sub 進むToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 進むToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The stop hint text is shared by this item, 中止ToolStripMenuItem2 and ToolStripButton2.
    ''' </summary>
    Private Sub 中止ToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 中止ToolStripMenuItem1.MouseEnter
        情報.Text = "ページの読み込みを中止します。"
    End Sub

    Private Sub 中止ToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 中止ToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The reload hint text is shared by this item, 更新ToolStripMenuItem2 and ToolStripButton3.
    ''' </summary>
    Private Sub 更新ToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem1.MouseEnter
        情報.Text = "ページを読み込みます。"
    End Sub

    Private Sub 更新ToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the item whose click opens the url form.
    ''' </summary>
    Private Sub URLToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles URLToolStripMenuItem.MouseEnter
        情報.Text = "直接URLを入力します。"
    End Sub

    Private Sub URLToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles URLToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the transparency parent menu; its four preset children follow.
    ''' </summary>
    Private Sub 透明度ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 透明度ToolStripMenuItem.MouseEnter
        情報.Text = "透明度の設定を行います。"
    End Sub

    Private Sub 透明度ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 透明度ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The presets announce 20, 40, 60 and 80 percent in that order for items 10 through 13.
    ''' </summary>
    Private Sub ToolStripMenuItem10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.MouseEnter
        情報.Text = "透明度を20%に設定します。"
    End Sub

    Private Sub ToolStripMenuItem10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripMenuItem11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.MouseEnter
        情報.Text = "透明度を40%に設定します。"
    End Sub

    Private Sub ToolStripMenuItem11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripMenuItem12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.MouseEnter
        情報.Text = "透明度を60%に設定します。"
    End Sub

    Private Sub ToolStripMenuItem12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripMenuItem13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.MouseEnter
        情報.Text = "透明度を80%に設定します。"
    End Sub

    Private Sub ToolStripMenuItem13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the item that restores the original transparency.
    ''' </summary>
    Private Sub 元に戻すToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 元に戻すToolStripMenuItem.MouseEnter
        情報.Text = "透明度を元に戻します。"
    End Sub

    Private Sub 元に戻すToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 元に戻すToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the settings item.
    ''' </summary>
    Private Sub 設定ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.MouseEnter
        情報.Text = "軽量ブラウザの設定をします。"
    End Sub

    Private Sub 設定ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Long hint describing the password lock and pointing the user to the help file.
    ''' </summary>
    Private Sub パスワードロックToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles パスワードロックToolStripMenuItem.MouseEnter
        情報.Text = "第三者にページを変えられないように防ぐパスワードロック機能です。使い方はヘルプを参照して下さい。"
    End Sub

    Private Sub パスワードロックToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles パスワードロックToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the block-list menu; the list itself is edited through リストを編集ToolStripMenuItem
    ''' above.
    ''' </summary>
    Private Sub アクセス禁止リストToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アクセス禁止リストToolStripMenuItem.MouseEnter
        情報.Text = "特定のページのアクセスを遮断する機能です。使い方はヘルプを参照して下さい。"
    End Sub

    Private Sub アクセス禁止リストToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles アクセス禁止リストToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the item that launches inetcpl.cpl above.
    ''' </summary>
    Private Sub インターネットオプションToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles インターネットオプションToolStripMenuItem.MouseEnter
        情報.Text = "Internet Explorerのオプションを開きます。"
    End Sub

    Private Sub インターネットオプションToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles インターネットオプションToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Same help file that ToolStripButton7 opens.
    ''' </summary>
    Private Sub ヘルプToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem1.MouseEnter
        情報.Text = "軽量ブラウザのヘルプファイル(.chm)を開きます。"
    End Sub

    Private Sub ヘルプToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.MouseEnter
        情報.Text = "軽量ブラウザのバージョン情報を表示します。"
    End Sub

    Private Sub バージョン情報ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Show is modeless, so the wait cursor is reset as soon as Sauce appears, not when it closes.
    ''' </summary>
    Private Sub HTMLソースを抽出ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HTMLソースを抽出ToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Sauce.Show()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shares its hint text with HTMLソースの抽出ToolStripMenuItem.
    ''' </summary>
    Private Sub HTMLソースを抽出ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTMLソースを抽出ToolStripMenuItem.MouseEnter
        情報.Text = "現在表示されているWebページからソースを抽出します。"
    End Sub

    Private Sub HTMLソースを抽出ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTMLソースを抽出ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hands the save prompt to the browser control's own Save As dialog.
    ''' </summary>
    Private Sub Webページの保存ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles Webページの保存ToolStripMenuItem1.Click
        Web.ShowSaveAsDialog()
    End Sub

    ''' <summary>
    ''' Same action as HTMLソースを抽出ToolStripMenuItem: shows Sauce modelessly, with the wait cursor
    ''' held only while it is being shown.
    ''' </summary>
    Private Sub HTMLソースの抽出ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HTMLソースの抽出ToolStripMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Sauce.Show()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Uses the browser control's built-in print preview.
    ''' </summary>
    Private Sub 印刷プレビューToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 印刷プレビューToolStripMenuItem.Click
        Web.ShowPrintPreviewDialog()
    End Sub

    ''' <summary>
    ''' Uses the browser control's built-in print dialog.
    ''' </summary>
    Private Sub Webページの印刷ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles Webページの印刷ToolStripMenuItem1.Click
        Web.ShowPrintDialog()
    End Sub

    ''' <summary>
    ''' Second save item, with the same hint as Webページの保存ToolStripMenuItem.
    ''' </summary>
    Private Sub Webページの保存ToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの保存ToolStripMenuItem1.MouseEnter
        情報.Text = "Webページを保存します。"
    End Sub

    Private Sub Webページの保存ToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの保存ToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub HTMLソースの抽出ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTMLソースの抽出ToolStripMenuItem.MouseEnter
        情報.Text = "現在表示されているWebページからソースを抽出します。"
    End Sub

    Private Sub HTMLソースの抽出ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTMLソースの抽出ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Same preview hint as WebページのToolStripMenuItem.
    ''' </summary>
    Private Sub 印刷プレビューToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 印刷プレビューToolStripMenuItem.MouseEnter
        情報.Text = "印刷のプレビューを表示します。"
    End Sub

    Private Sub 印刷プレビューToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 印刷プレビューToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub Webページの印刷ToolStripMenuItem1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの印刷ToolStripMenuItem1.MouseEnter
        情報.Text = "Webページを印刷します。"
    End Sub

    Private Sub Webページの印刷ToolStripMenuItem1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Webページの印刷ToolStripMenuItem1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the home menu item whose click uses the ホームページ設定 rule above.
    ''' </summary>
    Private Sub ホームページに移動ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ホームページに移動ToolStripMenuItem.MouseEnter
        情報.Text = "ホームページに戻ります。"
    End Sub

    Private Sub ホームページに移動ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ホームページに移動ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub 更新ToolStripMenuItem2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem2.MouseEnter
        情報.Text = "ページを読み込みます。"
    End Sub

    Private Sub 更新ToolStripMenuItem2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem2.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub 中止ToolStripMenuItem2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 中止ToolStripMenuItem2.MouseEnter
        情報.Text = "ページの読み込みを中止します。"
    End Sub

    Private Sub 中止ToolStripMenuItem2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 中止ToolStripMenuItem2.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ページ情報ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ページ情報ToolStripMenuItem.MouseEnter
        情報.Text = "現在表示されているWebページの情報を表示します。"
    End Sub

    Private Sub ページ情報ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ページ情報ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the back item whose click calls Web.GoBack.
    ''' </summary>
    Private Sub 戻る戻るToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 戻る戻るToolStripMenuItem.MouseEnter
        情報.Text = "前のページに戻ります。"
    End Sub

    Private Sub 戻る戻るToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 戻る戻るToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub 進むToolStripMenuItem2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 進むToolStripMenuItem2.MouseEnter
        情報.Text = "次のページに進みます。"
    End Sub

    Private Sub 進むToolStripMenuItem2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 進むToolStripMenuItem2.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' The toolbar buttons repeat the hints of the matching menu items so both paths show the same
    ''' text.
    ''' </summary>
    Private Sub ToolStripButton1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.MouseEnter
        情報.Text = "ホームページに戻ります。"
    End Sub

    Private Sub ToolStripButton1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripButton5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.MouseEnter
        情報.Text = "前のページに戻ります。"
    End Sub

    Private Sub ToolStripButton5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripButton6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.MouseEnter
        情報.Text = "次のページに進みます。"
    End Sub

    Private Sub ToolStripButton6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripButton2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.MouseEnter
        情報.Text = "ページの読み込みを中止します。"
    End Sub

    Private Sub ToolStripButton2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton2.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripButton3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.MouseEnter
        情報.Text = "ページを読み込みます。"
    End Sub

    Private Sub ToolStripButton3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the adrs address box.
    ''' </summary>
    Private Sub adrs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles adrs.MouseEnter
        情報.Text = "現在表示されているWebページのURLが表示されています。"
    End Sub

    Private Sub adrs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles adrs.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the toolbar button that moves to the address that was entered.
    ''' </summary>
    Private Sub ToolStripButton4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.MouseEnter
        情報.Text = "指定されたURLに移動します。"
    End Sub

    Private Sub ToolStripButton4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Help button hint; the click handler above opens help.chm.
    ''' </summary>
    Private Sub ToolStripButton7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton7.MouseEnter
        情報.Text = "ヘルプファイル(.chm)を開きます。"
    End Sub

    Private Sub ToolStripButton7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton7.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub 設定監視_Tick(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ActiveXInstance is typed Object, so Document, body and Style are resolved at run time; if
    ''' Document or body is Nothing at that moment, the late-bound access throws and nothing here
    ''' catches it.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem25.Click
        ' Sets the IE-specific CSS zoom on this document's body only, so this code does not carry
        ' the value to the next page that loads.
        Web.ActiveXInstance.Document.body.Style.Zoom = "50%"
    End Sub

    Private Sub ToolStripMenuItem26_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem26.Click
        Web.ActiveXInstance.Document.body.Style.Zoom = "75%"
    End Sub

    Private Sub 標準100ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 標準100ToolStripMenuItem.Click
        ' "100%" returns the body to normal scale, undoing any of the other zoom presets.
        Web.ActiveXInstance.Document.body.Style.Zoom = "100%"
    End Sub

    Private Sub ToolStripMenuItem29_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Web.ActiveXInstance.Document.body.Style.Zoom = "125%"
    End Sub

    Private Sub ToolStripMenuItem30_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Web.ActiveXInstance.Document.body.Style.Zoom = "150%"
    End Sub

    ''' <summary>
    ''' The zoom hints name the same percentages their click handlers write: 50, 75, 100, 125 and
    ''' 150.
    ''' </summary>
    Private Sub ToolStripMenuItem25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.MouseEnter
        情報.Text = "ブラウザの画面を50%に変更します。"
    End Sub

    Private Sub ToolStripMenuItem25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripMenuItem26_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.MouseEnter
        情報.Text = "ブラウザの画面を75%に変更します。"
    End Sub

    Private Sub ToolStripMenuItem26_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub 標準100ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 標準100ToolStripMenuItem.MouseEnter
        情報.Text = "ブラウザの画面を100%に変更します。"
    End Sub

    Private Sub 標準100ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 標準100ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripMenuItem29_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.MouseEnter
        情報.Text = "ブラウザの画面を125%に変更します。"
    End Sub

    Private Sub ToolStripMenuItem29_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    Private Sub ToolStripMenuItem30_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.MouseEnter
        情報.Text = "ブラウザの画面を150%に変更します。"
    End Sub

    Private Sub ToolStripMenuItem30_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Hint for the zoom parent menu.
    ''' </summary>
    Private Sub 拡大ToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 拡大ToolStripMenuItem.MouseEnter
        情報.Text = "ブラウザの拡大を行います。"
    End Sub

    Private Sub 拡大ToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 拡大ToolStripMenuItem.MouseLeave
        情報.Text = Web.DocumentTitle
    End Sub

    ''' <summary>
    ''' Opens Internet_Impression_Delete modally and frees it when it closes.
    ''' </summary>
    Private Sub ブラウザーの痕跡削除ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ブラウザーの痕跡削除ToolStripMenuItem.Click
        Dim form As New Internet_Impression_Delete
        form.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so Dispose is called here
        ' once the dialog returns.
        form.Dispose()
    End Sub
End Class
