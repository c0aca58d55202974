''' <summary>
''' Dialog that sends the browser control in Form1 to a typed address. On load, nyuryok is copied
''' from Form1's adrs box. Button1 parses that text as an absolute Uri and assigns it to
''' Form1.Web.Url, closing the dialog only when parsing succeeds. On a parse failure it shows an
''' error box and keeps the dialog open so the text can be corrected. Button2 closes without
''' navigating.
''' </summary>
Public Class url

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()

    End Sub

    '[キャンセル] ボタンがクリックされた場合、フォームを閉じます。
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            Form1.Web.Url = New Uri(nyuryok.Text)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("無効なURLです。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub url_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nyuryok.Text = Form1.adrs.Text
    End Sub
End Class
