Public Class PasswordSettingsForm
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub pass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'パスワード設定済みならば、編集画面にする
        If My.Settings.パスワード有無 = 1 Then
            Me.PasswordBox.Text = My.Settings.パスワード
            Me.ConfirmPasswordBox.Text = My.Settings.パスワード
            Me.HintBox.Text = My.Settings.パスワードヒント
            Me.Text = "パスワード編集"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'パスワード未入力ならば、入力指示メッセージを表示
        If (PasswordBox.Text = "") Then
            MessageBox.Show("パスワードを設定して下さい。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            'パスワードが一致していれば、パスワードを登録
            If (PasswordBox.Text = ConfirmPasswordBox.Text) Then
                Me.Cursor = Cursors.WaitCursor
                My.Settings.パスワード = PasswordBox.Text
                My.Settings.パスワードヒント = HintBox.Text
                My.Settings.パスワード有無 = 1
                My.Settings.Save()
                MessageBox.Show("パスワードを設定しました。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Cursor = Cursors.Default
                Me.Close()
            Else
                MessageBox.Show("パスワードが一致しません。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub
End Class
