''' <summary>
''' Small dialog that Button1 closes. Clicking PictureBox1 asks a Yes/No question with Yes as the
''' default button. Only a Yes answer passes the download page address to Process.Start, which opens
''' it in the system's default browser. The OK and Cancel handlers set DialogResult before closing,
''' and the load handler does nothing.
''' </summary>
Public Class ver

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    '[キャンセル] ボタンがクリックされた場合、フォームを閉じます。
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim ret As System.Windows.Forms.DialogResult
        ret = MessageBox.Show("『軽量ブラウザ』のダウンロードページに移動しますか？" + vbCrLf + "(既定のブラウザで表示されます。)", "軽量ブラウザ", _
                      MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        If ret = DialogResult.Yes Then
            Process.Start("http://downloads.example/lightweight-viewer/")
        End If
        
    End Sub
End Class
