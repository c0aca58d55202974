''' <summary>
''' Dialog for removing the password protection. The typed password is first checked with
''' PasswordSettingsForm.照合, which accepts both the PBKDF2 form and a stored value that was never
''' hashed. On success, the password, the hint and the パスワード有無 flag are cleared together. The hint
''' can be shown without checking anything.
''' </summary>
Public Class Reset
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'パスワードを照合する
        If PasswordSettingsForm.照合(PasswordBox.Text) Then

            ' The wait cursor covers only the success path, because a wrong entry goes straight to
            ' the error message.
            Me.Cursor = Cursors.WaitCursor

            'パスワードを空にする
            My.Settings.パスワード = ""
            My.Settings.パスワードヒント = ""
            ' With the flag at 0, PasswordSettingsForm's Load no longer fills its boxes, so it
            ' opens as a new-password screen instead of the edit screen.
            My.Settings.パスワード有無 = 0
            ' Save writes all three cleared values to the user settings file; without it they
            ' revert at the next start.
            My.Settings.Save()
            'パスワード削除完了メッセージを表示
            MessageBox.Show("パスワードを削除しました。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Me.Cursor = Cursors.Default

            Me.Close()
            'パスワードが間違っていればメッセージを表示
        Else
            MessageBox.Show("パスワードが間違っています。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim strHint As String

        'パスワードのヒントを読み込む
        strHint = My.Settings.パスワードヒント

        'パスワードのヒントが存在すれば表示する
        If (strHint <> "") Then
            MessageBox.Show("パスワードのヒント：" & strHint & "", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Information)
            'パスワードのヒントが存在しなければメッセージを表示
        Else
            MessageBox.Show("パスワードのヒントは設定されていません。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

End Class
