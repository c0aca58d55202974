' Downloads the raw text at the address in pas and writes it into the Sauce form's kekka box,
' decoding the bytes with the charset picked by the エンコード setting. On load, pas is copied from
' Form1's adrs box, so the dialog starts on the address currently shown. Button1 fetches the text
' and closes the dialog on success, and Button2 closes it without fetching.
Imports System.IO
Imports System.Text
Imports System.Net

Public Class sauceurl

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The wait cursor is reset after the Try block, so it comes back whether the fetch
        ' succeeds or fails.
        Me.Cursor = Cursors.WaitCursor

        Try
            Dim myWebClient As New WebClient()
            Using mystream As Stream = myWebClient.OpenRead(pas.Text)

                ' Values 0, 1 and 2 select UTF-8, EUC-JP and Shift_JIS. Any other value leaves
                ' kekka unchanged, but the dialog still closes.
                If My.Settings.エンコード = 0 Then
                    Dim sr As New StreamReader(mystream, Encoding.GetEncoding("UTF-8"))
                    Dim content As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    Sauce.kekka.Text = content
                ElseIf My.Settings.エンコード = 1 Then
                    Dim sr As New StreamReader(mystream, Encoding.GetEncoding("euc-jp"))
                    Dim content As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    Sauce.kekka.Text = content
                ElseIf My.Settings.エンコード = 2 Then
                    Dim sr As New StreamReader(mystream, Encoding.GetEncoding("shift_jis"))
                    Dim content As String = sr.ReadToEnd()
                    sr.Close()
                    mystream.Close()
                    Sauce.kekka.Text = content
                End If
            End Using
            Me.Close()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("""" & pas.Text & """のソースの取得に失敗しました。", "軽量ブラウザ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub sauceurl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pas.Text = Form1.adrs.Text
    End Sub
End Class
