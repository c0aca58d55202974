' Main window of a lightweight browser built on a WebBrowser control named Web, with toolbar and
' menu handlers that forward navigation, printing, saving and dialog commands to it. Form1_Load_1
' runs first: it requires the config file, restores bar visibility and browser options from
' My.Settings, navigates home, then probes connectivity through IsInternetConnected. The
' visibility handlers write the same "yes"/"no" strings that Form1_Load_1 reads back, so both
' sides must agree on those values. Navigation events keep the address bar in sync and replace
' blocked pages with a locally generated notice.
Imports System.Drawing.Printing
Imports System.Net
Imports System.Net.Sockets
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Probes connectivity by sending a HEAD request to a fixed site; any exception, whether DNS,
    ''' timeout or an HTTP error status, is swallowed and yields False. It sets the title and wait
    ''' cursor on the default Form1 instance, and Form1_Load_1 restores both after the call.
    ''' </summary>
    Public Shared Function IsInternetConnected() As Boolean
        Form1.Text = "軽量ブラウザ　-起動中です。しばらくお待ちください。-"
        Form1.Cursor = Cursors.WaitCursor
        Dim url As String = "http://www.yahoo.com"
        Dim request As Net.HttpWebRequest = Nothing
        Dim response As Net.HttpWebResponse = Nothing

        Try
            request = DirectCast(Net.WebRequest.Create(url), Net.HttpWebRequest)
            request.Method = "HEAD"

            ' GetResponse throws for non-success statuses, so reaching Return True means the
            ' server answered with a success code.
            response = DirectCast(request.GetResponse(), Net.HttpWebResponse)
            Console.WriteLine(response.StatusCode)

            Return True
        Catch
        Finally
            ' Finally runs even after Return True, so the response is closed on both the success
            ' and failure paths.
            If response IsNot Nothing Then
                response.Close()
            End If
        End Try
        Return False
    End Function





    Private Sub adrs_KeyDown(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs) Handles adrs.KeyDown
    End Sub


    ''' <summary>
    ''' Web.Url is the top-level address, so frames completing separately still show the main page;
    ''' after a notice is written through DocumentText the bar shows the blank-page address instead.
    ''' </summary>
    Private Sub Web_DocumentCompleted(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Web.DocumentCompleted
        'アドレスバーにURLを表示する

        adrs.Text = Web.Url.ToString
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        'ホームに表示する（エラー処理）
        On Error Resume Next
        ' A value of 1 uses the stored URL; any other value falls back to the browser's own home
        ' page via GoHome. A malformed stored URL makes New Uri throw, and On Error Resume Next
        ' then skips navigation silently.
        If My.Settings.ホームページ設定 = 1 Then
            Web.Url = New Uri(My.Settings.ホームページ)
        Else
            Web.GoHome()
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        '入力したアドレスを開く
        On Error Resume Next

        ' New Uri needs an absolute address, so text without a scheme such as "example.com"
        ' throws, and the click does nothing.
        Web.Url = New Uri(adrs.Text)
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        '戻る
        Web.GoBack()
    End Sub
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        '進む
        Web.GoForward()
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        '中止
        Web.Stop()
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        'リフレッシュする
        Web.Refresh()
    End Sub

    Private Sub ページのプロパティToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ページのプロパティToolStripMenuItem.Click
        ' The wait cursor is reset only after the modal properties dialog returns.
        Cursor = Cursors.WaitCursor
        Web.ShowPropertiesDialog()
        Cursor = Cursors.Default

    End Sub
    Private Sub 戻るToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles 戻るToolStripMenuItem.Click
        'Back by WebBrowser1
        If Web.CanGoBack = True Then
            ' GoBack returns False rather than failing when there is no history, so this check
            ' only avoids a useless call.
            Web.GoBack()
        End If
    End Sub
    Private Sub 進むToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles 進むToolStripMenuItem.Click
        'Forward by WebBrowser1
        If Web.CanGoForward = True Then
            Web.GoForward()
        End If
    End Sub
    Private Sub 中止ToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles 中止ToolStripMenuItem.Click
        'Stop by WebBrowser1
        Web.Stop()
    End Sub
    Private Sub 更新ToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem.Click
        'Refresh by WebBrowser1
        Web.Refresh()
    End Sub
    Private Sub Webページの保存ToolStripMenuItem_Click(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) Handles _
    Webページの保存ToolStripMenuItem.Click
        Web.ShowSaveAsDialog()
    End Sub
    Private Sub WebページのToolStripMenuItem_Click(ByVal _
sender As System.Object, ByVal e As System.EventArgs) Handles _
WebページのToolStripMenuItem.Click
        Web.ShowPrintPreviewDialog()
    End Sub
    Private Sub Webページの印刷ToolStripMenuItem_Click(ByVal _
sender As System.Object, ByVal e As System.EventArgs) Handles _
Webページの印刷ToolStripMenuItem.Click
        Web.ShowPrintDialog()
    End Sub
    Private Sub ページの情報ToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ページの情報ToolStripMenuItem.Click
        Cursor = Cursors.WaitCursor
        Web.ShowPropertiesDialog()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' The End statement stops the process at once, without raising FormClosing or FormClosed.
    ''' </summary>
    Private Sub 終了ToolStripMenuItem1_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles 終了ToolStripMenuItem1.Click
        'End program
        End
    End Sub
    Private Sub ツールバーToolStripMenuItem_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles ツールバーToolStripMenuItem.Click
        '表示設定時に書き込む
        If ツールバーToolStripMenuItem.Checked = True Then
            ' Reads Checked as it stands when Click runs, mirrors it into ToolStrip1 visibility
            ' and saves "yes" or "no" immediately, so the choice survives a later End.
            ToolStrip1.Visible = True
            My.Settings.ツールバー表示 = "yes"
            My.Settings.Save()
        Else
            ToolStrip1.Visible = False
            My.Settings.ツールバー表示 = "no"
            My.Settings.Save()
        End If

    End Sub
    Private Sub ツールバーToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ツールバーToolStripMenuItem.CheckedChanged
    End Sub
    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) _
    Handles ToolStrip1.ItemClicked
    End Sub
    Private Sub ホームToolStripMenuItem_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles ホームToolStripMenuItem.Click
        'ホームに表示する
        On Error Resume Next
        If My.Settings.ホームページ設定 = 1 Then
            Web.Url = New Uri(My.Settings.ホームページ)
        Else
            Web.GoHome()
        End If
    End Sub
    Private Sub 戻るToolStripMenuItem1_Click(ByVal sender As System.Object, _
 ByVal e As System.EventArgs) Handles 戻るToolStripMenuItem1.Click
        Web.GoBack()
    End Sub
    Private Sub 進むToolStripMenuItem1_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles 進むToolStripMenuItem1.Click
        Web.GoForward()

    End Sub
    Private Sub バージョン情報ToolStripMenuItem_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles バージョン情報ToolStripMenuItem.Click
        ' Forms shown with ShowDialog are not disposed on close, so each modal dialog here is
        ' disposed explicitly after it returns.
        Dim fver As New ver
        fver.ShowDialog()
        fver.Dispose()
    End Sub
    Private Sub ヘルプToolStripMenuItem1_Click(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles ヘルプToolStripMenuItem1.Click
        System.Windows.Forms.Help.ShowHelp(Me, "help.chm")
    End Sub
    Private Sub Form1_Shown(ByVal sender As System.Object, _
   ByVal e As System.EventArgs) Handles Me.Shown

    End Sub
    Private Sub 中止ToolStripMenuItem1_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles 中止ToolStripMenuItem1.Click
        'Stop by WebBrowser1
        Web.Stop()
    End Sub
    Private Sub 更新ToolStripMenuItem1_Click(ByVal sender As System.Object, _
ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem1.Click
        'Refresh by WebBrowser1
        Web.Refresh()
    End Sub
    Private Sub Web_Navigated(ByVal sender As System.Object, _
   ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles Web.Navigated
        ' A page on the access block list is replaced by a local notice, as NavError does for 404.
        If Accessstoplist.IsBlocked(e.Url.ToString) Then
            ' The check uses the full URL string of each completed navigation, frames included.
            Web.DocumentText = "<title>アクセス禁止</title><samp><h3>アクセス禁止</h3><br>このページへのアクセスは禁止されています。</samp>"
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Only status 404 is handled: Cancel suppresses the browser's own error page and a local
    ''' notice replaces it; every other status passes through unchanged. CInt throws if StatusCode
    ''' cannot be converted to an integer.
    ''' </summary>
    Private Sub NavError(ByVal pDisp As Object, ByRef URL As Object, _
    ByRef TargetFrameName As Object, ByRef StatusCode As Object, _
    ByRef Cancel As Boolean)
        If CInt(StatusCode) = 404 Then
            Cancel = True
            Web.DocumentText = "<title>404 Not Found</title><samp><h3>404 Not Found</h3><br>指定されたページは、削除または移動されている可能性があります。</samp>"
        End If
    End Sub
    Private Sub メニューバーToolStripMenuItem_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles メニューバーToolStripMenuItem.Click
        ' Same pattern as the toolbar item: visibility follows Checked and the "yes"/"no" string
        ' is saved at once.
        If メニューバーToolStripMenuItem.Checked = True Then
            MenuStrip1.Visible = True
            My.Settings.メニューバー表示 = "yes"
            My.Settings.Save()
        Else
            MenuStrip1.Visible = False
            My.Settings.メニューバー表示 = "no"
            My.Settings.Save()
        End If
    End Sub
    Private Sub ステータスバーToolStripMenuItem_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ステータスバーToolStripMenuItem.Click
        If ステータスバーToolStripMenuItem.Checked = True Then
            ステータス.Visible = True
            My.Settings.ステータスバー表示 = "yes"
            My.Settings.Save()
        Else
            ステータス.Visible = False
            My.Settings.ステータスバー表示 = "no"
            My.Settings.Save()
        End If

    End Sub
    Private Sub Form1_Load_1(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles MyBase.Load
        ' The relative path is resolved against the current working directory, so starting the
        ' program from another folder fails this check even when the file sits beside the
        ' executable.
        If System.IO.File.Exists("Browser.exe.config") = False Then
            MessageBox.Show("Browser.exe.configが見つかりません。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error, _
MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            End
        End If

        ' Any exception while reading settings in this block is reported as a corrupt config file,
        ' with the exception text, and the process ends.
        Try

            '設定読み込み
            Dim toolbar As String = My.Settings.ツールバー表示
            ' Only the exact string "yes" shows a bar; "no", an empty value or anything else hides
            ' it.
            If toolbar = "yes" Then
                ツールバーToolStripMenuItem.Checked = True
                ToolStrip1.Visible = True
            Else
                ツールバーToolStripMenuItem.Checked = False
                ToolStrip1.Visible = False
            End If

            Dim statusbar As String = My.Settings.ステータスバー表示
            If statusbar = "yes" Then
                ステータスバーToolStripMenuItem.Checked = True
                ステータス.Visible = True
            Else
                ステータスバーToolStripMenuItem.Checked = False
                ステータス.Visible = False
            End If
            Dim menubar As String = My.Settings.メニューバー表示
            If menubar = "yes" Then
                メニューバーToolStripMenuItem.Checked = True
                MenuStrip1.Visible = True
            Else
                メニューバーToolStripMenuItem.Checked = False
                MenuStrip1.Visible = False
            End If

            Dim homepage As String = My.Settings.ホームページ

            ' Navigation failures are caught here on their own, so a bad home URL does not count
            ' as a corrupt config.
            Try
                'ホームページを表示
                If My.Settings.ホームページ設定 = 1 Then
                    Web.Url = New Uri(homepage)
                Else
                    Web.GoHome()
                End If
            Catch ex As Exception
            End Try

            ' 0 suppresses script error dialogs; any other value shows them.
            If My.Settings.スクリプトエラー表示有無 = 0 Then
                Web.ScriptErrorsSuppressed = True
            Else
                Web.ScriptErrorsSuppressed = False
            End If

            ' 0 keeps the control's built-in context menu; any other value turns it off.
            If My.Settings.独自ショートカットメニュー使用有無 = 0 Then
                Web.IsWebBrowserContextMenuEnabled = True
            Else
                Web.IsWebBrowserContextMenuEnabled = False
            End If
            ' Runs after home navigation has started, so the page may already be loading while the
            ' probe blocks the UI thread; on failure the err dialog is shown modally over this
            ' form.
            If IsInternetConnected() = False Then
                Me.Text = "軽量ブラウザ"
                Dim f As New err
                f.ShowDialog(Me)
                f.Dispose()
            End If


            ' Undoes the wait cursor and startup title that IsInternetConnected set.
            Cursor = Cursors.Default
            Me.Text = "軽量ブラウザ"
            ' 1 turns wrapping off; any other value is reset to 0 in memory (not saved here) and
            ' wrapping stays on.
            If My.Settings.文字を折り返さない = 1 Then
                Sauce.kekka.WordWrap = False
            Else
                My.Settings.文字を折り返さない = 0
                Sauce.kekka.WordWrap = True
            End If
            ' Same scheme: 1 disables URL detection, and anything else is normalised to 0 with
            ' detection on.
            If My.Settings.ハイパーリンクの無効 = 1 Then
                Sauce.kekka.DetectUrls = False
            Else
                My.Settings.ハイパーリンクの無効 = 0
                Sauce.kekka.DetectUrls = True
            End If
        Catch ex As Exception
            MessageBox.Show("Browser.exe.configが壊れています。" + ex.Message + "", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error, _
MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)
            End

        End Try
    End Sub

    Private Sub 設定ToolStripMenuItem_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles 設定ToolStripMenuItem.Click

        ' The wait cursor stays until the settings dialog closes; settings changed there are not
        ' reapplied by this handler.
        Cursor = Cursors.WaitCursor
        Dim fset As New 設定
        fset.ShowDialog()
        fset.Dispose()
        Cursor = Cursors.Default

    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' Each opacity item sets a fixed transparency level: 0.8, 0.6, 0.4 or 0.2.
        Me.Opacity = 0.8
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Me.Opacity = 0.6
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Me.Opacity = 0.4
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Me.Opacity = 0.2
    End Sub

    Private Sub 元に戻すToolStripMenuItem_Click(ByVal sender As System.Object,
   ByVal e As System.EventArgs) Handles 元に戻すToolStripMenuItem.Click
        ' 1.0 makes the window fully opaque again.
        Me.Opacity = 1.0
    End Sub

    Private Sub パスワード設定ToolStripMenuItem_Click(ByVal sender As System.Object,
   ByVal e As System.EventArgs) Handles パスワード設定ToolStripMenuItem.Click
        'parameterが0の場合
        If My.Settings.パスワード有無 = 0 Then
            Cursor = Cursors.WaitCursor
            Dim fps As New PasswordSettingsForm
            fps.ShowDialog()
            fps.Dispose()
            Cursor = Cursors.Default
        Else
            Dim f As New パスワード認証
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub

    Private Sub パスワードリセットToolStripMenuItem_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles パスワードリセットToolStripMenuItem.Click
        ' Reset opens only when the flag is exactly 1; 0 or any other value reports that no
        ' password is set.
        Select Case My.Settings.パスワード有無
            Case 1
                Cursor = Cursors.WaitCursor
                Dim fre As New Reset
                fre.ShowDialog()
                fre.Dispose()
                Cursor = Cursors.Default
            Case Else
                MessageBox.Show("パスワードが設定されていません。", "軽量ブラウザ",
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Select
    End Sub

End Class
