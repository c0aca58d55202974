''' <summary>
''' Keeps the password settings form behind a password check. The typed text is checked with
''' PasswordSettingsForm.照合, and on a match this dialog closes and a new settings form opens
''' modally, carrying the checked password. A separate button shows the password hint stored in
''' My.Settings.
''' </summary>
Public Class パスワード認証

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    '===============================================================================
    ' パスワード認証
    '=============================================================================== 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' On a mismatch only the error box appears and this dialog stays open, so the user can try
        ' again.
        If PasswordSettingsForm.照合(TextBox1.Text) Then

            ' ダイアログを閉じる
            Me.Close()

            ' 少し待機
            System.Threading.Thread.Sleep(100)

            ' 待ち画面
            Me.Cursor = Cursors.WaitCursor

            ' パスワードフォーム 
            Dim form As New PasswordSettingsForm
            ' Set before ShowDialog so the new form already holds the checked password when it is
            ' displayed.
            form.確認済みパスワード = TextBox1.Text
            form.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            form.Dispose()

            ' 待ち画面解除 
            Me.Cursor = Cursors.Default

        Else
            MessageBox.Show("パスワードが間違っています。", "軽量ブラウザ", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)

        End If

    End Sub

    '===============================================================================
    ' パスワードヒント
    '=============================================================================== 
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim hint As String

        hint = My.Settings.パスワードヒント

        ' An empty setting counts as no hint, so the user sees the "not set" message rather than a
        ' blank hint.
        If hint <> "" Then
            MessageBox.Show("パスワードのヒント：" & hint & "", "軽量ブラウザ", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        Else
            MessageBox.Show("パスワードのヒントは設定されていません。", "軽量ブラウザ", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)

        End If

    End Sub

End Class
