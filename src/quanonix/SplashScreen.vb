Partial Public NotInheritable Class SplashScreen

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        '*************************************************************************************************
        ' 起動時に表示する情報を設定します。
        '*************************************************************************************************

        ' ｱﾌﾟﾘｹｰｼｮﾝのタイトルを設定します。
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ' Used only when the assembly has no title. The file extension is stripped, so a name
            ' such as "App.exe" becomes "App".
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' 製品名にアセンブリのバージョン情報を入れます（ {0}.{1} 形式で表示）
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        '著作権情報を表示します。
        Copyright.Text = My.Application.Info.Copyright

    End Sub

    Private Sub MainLayoutPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MainLayoutPanel.Paint

    End Sub

    Private Sub SplashScreen_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

End Class
