Imports quanonix.My

''' <summary>
''' Drives the browser form through its navigation buttons, URL dialog and source window on local
''' pages made by Ui.Page, and checks what the address bar, page title and source text show. Each
''' test gives Ui.WithBrowser an action on the form, then handlers for the windows it opens, in the
''' order of the captions the test asserts.
''' </summary>
Public Class BrowseTests

    ''' <summary>
    ''' MySettings.Default is one object shared by every test class, so the constructor resets the
    ''' homepage, encoding and first block-list entry these tests rely on.
    ''' </summary>
    Public Sub New()
        Ui.Prepare()
        MySettings.Default.ホームページ = "about:blank"
        MySettings.Default.エンコード = 0
        MySettings.Default.リスト１ = ""
    End Sub

    <Fact>
    Public Sub AddressBarLoadsPagesThatBackForwardAndTheSourceWindowReach()
        Dim first = Ui.Page("browse1.html", "<html><title>一</title>first</html>")
        Dim second = Ui.Page("browse2.html", "<html><title>二</title>second</html>")
        Dim shown As New List(Of String)
        Dim source As String = Nothing
        Ui.WithBrowser(
            Sub(browser)
                browser.adrs.Text = first
                browser.ToolStripButton4.PerformClick()
                ' adrs is filled by Web_DocumentCompleted from Web.Url, so each entry records the
                ' address the browser reached, not just the text typed.
                shown.Add(browser.adrs.Text)
                browser.adrs.Text = second
                browser.ToolStripButton4.PerformClick()
                shown.Add(browser.adrs.Text & " " & browser.Web.Document.Title)
                browser.ToolStripButton5.PerformClick()
                shown.Add(browser.adrs.Text)
                browser.ToolStripButton6.PerformClick()
                shown.Add(browser.adrs.Text)
                browser.HTMLソースを抽出ToolStripMenuItem.PerformClick()
                source = MyProject.Forms.Sauce.kekka.Text
                MyProject.Forms.Sauce.Close()
            End Sub)
        Assert.Equal({first, second & " 二", first, second}, shown)
        Assert.Equal("<html><title>二</title>second</html>", source)
    End Sub

    <Fact>
    Public Sub UrlDialogRefusesAnInvalidAddressAndOpensAValidOne()
        Dim page = Ui.Page("browse3.html", "<html>third</html>")
        Dim address As String = Nothing
        Dim seen = Ui.WithBrowser(
            Sub(browser)
                browser.URLToolStripMenuItem.PerformClick()
                address = browser.adrs.Text
            End Sub,
            Sub(dialog)
                ' An address without a scheme is refused with the 無効なURLです。 message, which is
                ' answered OK, and the URL入力 dialog is then handled again with a valid address.
                CType(dialog, Global.quanonix.url).nyuryok.Text = "no address"
                CType(dialog, Global.quanonix.url).Button1.PerformClick()
            End Sub,
            Ui.Answer(DialogResult.OK),
            Sub(dialog)
                CType(dialog, Global.quanonix.url).nyuryok.Text = page
                CType(dialog, Global.quanonix.url).Button1.PerformClick()
            End Sub)
        Assert.Equal({"URL入力", "無効なURLです。", "URL入力"}, seen)
        Assert.Equal(page, address)
    End Sub

    <Fact>
    Public Sub SourceWindowDecodesThePageInTheChosenEncoding()
        Dim file As String = Path.Combine(Path.GetTempPath(), "browse-euc.html")
        System.IO.File.WriteAllBytes(file, System.Text.Encoding.GetEncoding("euc-jp").GetBytes("<p>日本語</p>"))
        ' The file was written as EUC-JP bytes, so the Japanese text comes back unchanged only if
        ' setting 1 makes the source window decode with that encoding.
        MySettings.Default.エンコード = 1
        Dim source As String = Nothing
        Ui.WithBrowser(
            Sub(browser)
                browser.Web.Url = New Uri(file)
                browser.HTMLソースを抽出ToolStripMenuItem.PerformClick()
                source = MyProject.Forms.Sauce.kekka.Text
                MyProject.Forms.Sauce.Close()
            End Sub)
        Assert.Equal("<p>日本語</p>", source)
    End Sub

End Class
