Public Class lock

    ' True once the right password has been given; until then every attempt to close is refused.
    Private unlocked As Boolean = False

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If PasswordSettingsForm.照合(PasswordBox.Text) Then
            unlocked = True
            Me.Close()
        Else
            MessageBox.Show("パスワードが間違っています。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub lock_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not unlocked Then
            e.Cancel = True
        End If
    End Sub

End Class
