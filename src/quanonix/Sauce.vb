' Shows the raw source of the page currently held by Form1 in the kekka text box, and lets the
' user fetch it again, copy or cut parts of it, save it, or save a copy with its tags removed.
' Sauce_Load and two menu handlers run the same fetch: they download Form1.Web.Url with WebClient,
' decode it with the charset chosen by the エンコード setting, and replace kekka's text. The save
' handlers read kekka.Text, so they write whatever was last fetched or edited there. The state
' these methods share is kekka and the two encoding settings.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class Sauce
    Private Sub Sauce_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
' TRY2 sits before the Try so that choosing Retry in the error box reruns the whole download. The
' loop repeats until a fetch succeeds or the user picks Cancel.
TRY2:
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Dim myWebClient As New System.Net.WebClient
            ' The URL is read from Form1.Web when the call runs, so the source matches whatever
            ' page that form holds at that moment. The Using block disposes the stream even if
            ' decoding throws.
            Using mystream As IO.Stream = myWebClient.OpenRead(Form1.Web.Url.ToString)
                ' Values 0, 1 and 2 select UTF-8, EUC-JP and Shift_JIS. Any other value skips
                ' every branch and leaves kekka's previous text in place, with no error shown.
                If My.Settings.エンコード = 0 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("UTF-8"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                ElseIf My.Settings.エンコード = 1 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("euc-jp"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                ElseIf My.Settings.エンコード = 2 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                End If
            End Using
        Catch ex As Exception
            ' The message names the text in Form1.adrs rather than the Url that was fetched, so
            ' the two can differ if the address box was edited. Cancel falls through to restore
            ' the cursor and leaves kekka unchanged.
            If MessageBox.Show("""" & Form1.adrs.Text & """のソースの取得に失敗しました。", "軽量ブラウザ", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Retry Then
                GoTo TRY2
            End If
        End Try
        ' This line runs after a success or after Cancel. It is the only place that resets the
        ' wait cursor set at the top.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub 再取得ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 再取得ToolStripMenuItem.Click
' This is the same fetch as Sauce_Load, run on demand. It picks up a changed page or a changed
' エンコード setting without reopening the form.
TRY2:
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Dim myWebClient As New System.Net.WebClient
            Using mystream As IO.Stream = myWebClient.OpenRead(Form1.Web.Url.ToString)
                If My.Settings.エンコード = 0 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("UTF-8"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                ElseIf My.Settings.エンコード = 1 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("euc-jp"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                ElseIf My.Settings.エンコード = 2 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                End If
            End Using
        Catch ex As Exception
            If MessageBox.Show("""" & Form1.adrs.Text & """のソースの取得に失敗しました。", "軽量ブラウザ", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Retry Then
                GoTo TRY2
            End If
        End Try
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub URLを指定して取得ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles URLを指定して取得ToolStripMenuItem.Click
        ' The dialog is shown modally, and this handler does nothing with it once it closes.
        Dim su As New sauceurl
        su.ShowDialog()
    End Sub

    Private Sub HTMLソースの保存ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HTMLソースの保存ToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog()
        sfd.Title = "ソース 保存"
        sfd.Filter = "テキスト ファイル(*.txt)|*.txt|HTMLファイル(*.html)|*.html"
        sfd.OverwritePrompt = True
        sfd.CheckPathExists = True
        sfd.AddExtension = True
        ' FileName is read only after OK, so cancelling writes nothing. Passing False as the
        ' second argument makes StreamWriter overwrite the file rather than append to it, which
        ' matches OverwritePrompt.
        If sfd.ShowDialog() = DialogResult.OK Then
            ' 保存エンコード uses the same 0/1/2 mapping as エンコード does for reading. Any other value
            ' closes the dialog without creating a file.
            If My.Settings.保存エンコード = 0 Then
                Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("UTF-8"))
                writer.Write(kekka.Text)
                writer.Close()
            ElseIf My.Settings.保存エンコード = 1 Then
                Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("euc-jp"))
                writer.Write(kekka.Text)
                writer.Close()
            ElseIf My.Settings.保存エンコード = 2 Then
                Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                writer.Write(kekka.Text)
                writer.Close()
            End If
        End If
    End Sub

    Private Sub 全て選択ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 全て選択ToolStripMenuItem.Click
        kekka.SelectAll()
    End Sub

    Private Sub コピーToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles コピーToolStripMenuItem.Click
        ' Clipboard.SetText throws for an empty string. With nothing selected, that error is
        ' swallowed and the clipboard keeps its previous contents.
        On Error Resume Next
        Clipboard.SetText(kekka.SelectedText)
    End Sub

    Private Sub 切り取りToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 切り取りToolStripMenuItem.Click
        ' On Error lets a failed clipboard write fall through to the Err.Number check instead of
        ' raising. An empty selection therefore ends with nothing removed.
        On Error Resume Next
        Clipboard.SetText(kekka.SelectedText)
        ' The text is removed only once it is on the clipboard.
        If Information.Err.Number = 0 Then kekka.SelectedText = ""
    End Sub

    ''' <summary>
    ''' This handler behaves the same as the HTMLソースの保存 handler and writes kekka.Text using 保存エンコード.
    ''' </summary>
    Private Sub ソースの保存ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ソースの保存ToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog()
        sfd.Title = "ソース 保存"
        sfd.Filter = "テキスト ファイル(*.txt)|*.txt|HTMLファイル(*.html)|*.html"
        sfd.OverwritePrompt = True
        sfd.CheckPathExists = True
        sfd.AddExtension = True
        If sfd.ShowDialog() = DialogResult.OK Then
            If My.Settings.保存エンコード = 0 Then
                Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("UTF-8"))
                writer.Write(kekka.Text)
                writer.Close()
            ElseIf My.Settings.保存エンコード = 1 Then
                Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("euc-jp"))
                writer.Write(kekka.Text)
                writer.Close()
            ElseIf My.Settings.保存エンコード = 2 Then
                Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
                writer.Write(kekka.Text)
                writer.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is the third copy of the download routine and behaves the same as Sauce_Load and the
    ''' 再取得 handler. A change to one of them needs the same change in the other two.
    ''' </summary>
    Private Sub 再抽出ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 再抽出ToolStripMenuItem.Click
TRY2:
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Dim myWebClient As New System.Net.WebClient
            Using mystream As IO.Stream = myWebClient.OpenRead(Form1.Web.Url.ToString)
                If My.Settings.エンコード = 0 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("UTF-8"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                ElseIf My.Settings.エンコード = 1 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("euc-jp"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                ElseIf My.Settings.エンコード = 2 Then
                    Dim sr As New IO.StreamReader(mystream, System.Text.Encoding.GetEncoding("shift_jis"))
                    Dim s As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    kekka.Text = s
                End If
            End Using
        Catch ex As Exception
            If MessageBox.Show("""" & Form1.adrs.Text & """のソースの取得に失敗しました。", "軽量ブラウザ", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Retry Then
                GoTo TRY2
            End If
        End Try
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub kekka_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles kekka.LinkClicked
        ' Button1 (Yes) is the default, so pressing Enter confirms the navigation.
        Dim selected As DialogResult = MessageBox.Show("""" & e.LinkText & """に移動しますか？" & vbNewLine & "(既定のブラウザで表示されます。)", "軽量ブラウザ", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If selected = DialogResult.Yes Then
            ' Process.Start hands the link text to the shell, which opens it with the program
            ' registered for it, not inside Form1.
            System.Diagnostics.Process.Start(e.LinkText)
        End If
    End Sub

    Private Sub kekka_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kekka.TextChanged

    End Sub

    Private Sub タグを除去しテキストファイルとして保存ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles タグを除去しテキストファイルとして保存ToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog()
        sfd.Title = "タグ除去済みテキストファイル 保存"
        sfd.Filter = "テキスト ファイル(*.txt)|*.txt"
        sfd.OverwritePrompt = True
        sfd.CheckPathExists = True
        sfd.AddExtension = True
        If sfd.ShowDialog() = DialogResult.OK Then
            Dim bf As String = kekka.Text
            ' The lazy match removes each tag on its own. For example, "<b>hi</b>" becomes "hi",
            ' where a greedy .* would match from the first < to the last > as one piece. Because .
            ' excludes newlines by default, a tag split across lines is left in place. Entities
            ' such as &amp; pass through undecoded.
            Dim tagPattern As String = "<.*?>"
            Dim af As String = Regex.Replace(bf, tagPattern, String.Empty)
            ' This always writes Shift_JIS and ignores 保存エンコード. Characters that Shift_JIS cannot
            ' represent are replaced by the encoding's fallback character.
            Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
            writer.Write(af)
            writer.Close()
        End If
    End Sub

    ''' <summary>
    ''' This duplicates the handler above for a second menu item, so both entries strip tags and
    ''' save in the same way.
    ''' </summary>
    Private Sub タグを除去しテキストファイルとして保存ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles タグを除去しテキストファイルとして保存ToolStripMenuItem1.Click
        Dim sfd As New SaveFileDialog()
        sfd.Title = "タグ除去済みテキストファイル 保存"
        sfd.Filter = "テキスト ファイル(*.txt)|*.txt"
        sfd.OverwritePrompt = True
        sfd.CheckPathExists = True
        sfd.AddExtension = True
        If sfd.ShowDialog() = DialogResult.OK Then
            Dim bf As String = kekka.Text
            Dim tagPattern As String = "<.*?>"
            Dim af As String = Regex.Replace(bf, tagPattern, String.Empty)
            Dim writer As New StreamWriter(sfd.FileName, False, System.Text.Encoding.GetEncoding("shift_jis"))
            writer.Write(af)
            writer.Close()
        End If
    End Sub
End Class
