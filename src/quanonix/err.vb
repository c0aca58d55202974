''' <summary>
''' Error dialog that paints the system error icon into the gazo picture box on load; Button1 just
''' closes it.
''' </summary>
Public Class err

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub err_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' エラーアイコンでピクチャーボックスを埋める
        Dim errImage As Bitmap = New Bitmap(gazo.Width, gazo.Height)
        ' The icon is drawn at its native size at the top-left corner, so any larger area of the
        ' box stays transparent.
        Dim g As Graphics = Graphics.FromImage(errImage)
        g.DrawIcon(System.Drawing.SystemIcons.Error, 0, 0)
        ' The Graphics is released before the bitmap is given to the picture box.
        g.Dispose()
        gazo.Image = errImage

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' No DialogResult is set here, so a modal caller gets Cancel.
        Me.Close()
    End Sub

End Class
