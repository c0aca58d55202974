Public Class PasswordSettingsForm

    ' パスワード認証で確かめたパスワード。設定には照合用の値しか残らないので、編集画面にはこれを表示する
    Friend 確認済みパスワード As String = ""

    ''' <summary>
    ''' The value saved as My.Settings.パスワード: a random salt and the PBKDF2 (SHA-256) hash of the
    ''' password, so that the settings file does not hold the password itself.
    ''' </summary>
    Friend Shared Function ハッシュ化(ByVal password As String) As String
        Dim salt(15) As Byte
        Using random As New Security.Cryptography.RNGCryptoServiceProvider()
            random.GetBytes(salt)
        End Using
        Return "PBKDF2:" & Convert.ToBase64String(salt) & ":" & 導出(password, salt)
    End Function

    ''' <summary>
    ''' True when entry is the password that My.Settings.パスワード holds. A value saved before it was
    ''' hashed, and the empty value of no password, are compared as they stand.
    ''' </summary>
    Friend Shared Function 照合(ByVal entry As String) As Boolean
        Dim stored As String = My.Settings.パスワード
        If Not stored.StartsWith("PBKDF2:") Then Return entry = stored
        Dim parts() As String = stored.Split(":"c)
        Return 導出(entry, Convert.FromBase64String(parts(1))) = parts(2)
    End Function

    ' ハッシュ化と照合が同じ条件で導くように、PBKDF2 (SHA-256, 10000 回) はここだけに置く
    Private Shared Function 導出(ByVal password As String, ByVal salt() As Byte) As String
        Using kdf As New Security.Cryptography.Rfc2898DeriveBytes(password, salt, 10000, Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub PasswordSettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'パスワード設定済みならば、編集画面にする
        If My.Settings.パスワード有無 = 1 Then
            Me.PasswordBox.Text = 確認済みパスワード
            Me.ConfirmPasswordBox.Text = 確認済みパスワード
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
                My.Settings.パスワード = ハッシュ化(PasswordBox.Text)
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
