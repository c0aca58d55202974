<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sauce
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sauce))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.コマンドToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.再取得ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.URLを指定して取得ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HTMLソースの保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.kekka = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.再抽出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.全て選択ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.コピーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.切り取りToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ソースの保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.コマンドToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(741, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'コマンドToolStripMenuItem
        '
        Me.コマンドToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.再取得ToolStripMenuItem, Me.URLを指定して取得ToolStripMenuItem, Me.ToolStripMenuItem1, Me.HTMLソースの保存ToolStripMenuItem, Me.タグを除去しテキストファイルとして保存ToolStripMenuItem})
        Me.コマンドToolStripMenuItem.Name = "コマンドToolStripMenuItem"
        Me.コマンドToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.コマンドToolStripMenuItem.Text = "コマンド"
        '
        '再取得ToolStripMenuItem
        '
        Me.再取得ToolStripMenuItem.Image = My.Resources.Resources.Entypo_e715_0__32
        Me.再取得ToolStripMenuItem.Name = "再取得ToolStripMenuItem"
        Me.再取得ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.再取得ToolStripMenuItem.Text = "再抽出"
        '
        'URLを指定して取得ToolStripMenuItem
        '
        Me.URLを指定して取得ToolStripMenuItem.Image = My.Resources.Resources.Entypo_e715_0__32
        Me.URLを指定して取得ToolStripMenuItem.Name = "URLを指定して取得ToolStripMenuItem"
        Me.URLを指定して取得ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.URLを指定して取得ToolStripMenuItem.Text = "URLを指定して抽出"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(313, 6)
        '
        'HTMLソースの保存ToolStripMenuItem
        '
        Me.HTMLソースの保存ToolStripMenuItem.Image = My.Resources.Resources.Entypo_d83d_3__32
        Me.HTMLソースの保存ToolStripMenuItem.Name = "HTMLソースの保存ToolStripMenuItem"
        Me.HTMLソースの保存ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.HTMLソースの保存ToolStripMenuItem.Text = "ソースの保存"
        '
        'タグを除去しテキストファイルとして保存ToolStripMenuItem
        '
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem.Image = My.Resources.Resources.Entypo_d83d_3__32
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem.Name = "タグを除去しテキストファイルとして保存ToolStripMenuItem"
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem.Text = "タグを除去し、テキストファイルとして保存"
        '
        'kekka
        '
        Me.kekka.ContextMenuStrip = Me.ContextMenuStrip1
        Me.kekka.Dock = System.Windows.Forms.DockStyle.Fill
        Me.kekka.Location = New System.Drawing.Point(0, 26)
        Me.kekka.Name = "kekka"
        Me.kekka.Size = New System.Drawing.Size(741, 355)
        Me.kekka.TabIndex = 2
        Me.kekka.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.再抽出ToolStripMenuItem, Me.ToolStripMenuItem4, Me.全て選択ToolStripMenuItem, Me.ToolStripMenuItem2, Me.コピーToolStripMenuItem, Me.切り取りToolStripMenuItem, Me.ToolStripMenuItem3, Me.ソースの保存ToolStripMenuItem, Me.タグを除去しテキストファイルとして保存ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(317, 176)
        '
        '再抽出ToolStripMenuItem
        '
        Me.再抽出ToolStripMenuItem.Image = My.Resources.Resources.Entypo_e715_0__32
        Me.再抽出ToolStripMenuItem.Name = "再抽出ToolStripMenuItem"
        Me.再抽出ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.再抽出ToolStripMenuItem.Text = "再抽出"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(313, 6)
        '
        '全て選択ToolStripMenuItem
        '
        Me.全て選択ToolStripMenuItem.Name = "全て選択ToolStripMenuItem"
        Me.全て選択ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.全て選択ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.全て選択ToolStripMenuItem.Text = "全て選択"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(313, 6)
        '
        'コピーToolStripMenuItem
        '
        Me.コピーToolStripMenuItem.Name = "コピーToolStripMenuItem"
        Me.コピーToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.コピーToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.コピーToolStripMenuItem.Text = "コピー"
        '
        '切り取りToolStripMenuItem
        '
        Me.切り取りToolStripMenuItem.Name = "切り取りToolStripMenuItem"
        Me.切り取りToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.切り取りToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.切り取りToolStripMenuItem.Text = "切り取り"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(313, 6)
        '
        'ソースの保存ToolStripMenuItem
        '
        Me.ソースの保存ToolStripMenuItem.Image = My.Resources.Resources.Entypo_d83d_3__32
        Me.ソースの保存ToolStripMenuItem.Name = "ソースの保存ToolStripMenuItem"
        Me.ソースの保存ToolStripMenuItem.Size = New System.Drawing.Size(316, 22)
        Me.ソースの保存ToolStripMenuItem.Text = "ソースの保存"
        '
        'タグを除去しテキストファイルとして保存ToolStripMenuItem1
        '
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem1.Image = My.Resources.Resources.Entypo_d83d_3__32
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem1.Name = "タグを除去しテキストファイルとして保存ToolStripMenuItem1"
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem1.Size = New System.Drawing.Size(316, 22)
        Me.タグを除去しテキストファイルとして保存ToolStripMenuItem1.Text = "タグを除去し、テキストファイルとして保存"
        '
        'Sauce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 381)
        Me.Controls.Add(Me.kekka)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Sauce"
        Me.Text = "ソース抽出"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents コマンドToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 再取得ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents URLを指定して取得ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kekka As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HTMLソースの保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 全て選択ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents コピーToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 切り取りToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ソースの保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 再抽出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents タグを除去しテキストファイルとして保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents タグを除去しテキストファイルとして保存ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
