Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.adrs = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ローカルファイルを開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripSeparator()
        Me.Webページの保存ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.HTMLソースを抽出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator()
        Me.WebページのToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webページの印刷ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ページの情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.終了ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.表示ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールバーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メニューバーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ステータスバーToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.コマンドToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ホームToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator()
        Me.戻るToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.進むToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.中止ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.URLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.透明度ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.元に戻すToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.拡大ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.標準100ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.パスワードロックToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.パスワード設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.パスワードリセットToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ロックToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.アクセス禁止リストToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.リストを編集ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ブラウザーの痕跡削除ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.インターネットオプションToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.バージョン情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.戻る戻るToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.進むToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.Webページの保存ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator()
        Me.HTMLソースの抽出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator()
        Me.印刷プレビューToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webページの印刷ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ホームページに移動ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.更新ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.中止ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ページ情報ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ステータス = New System.Windows.Forms.StatusStrip()
        Me.情報 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ページのプロパティToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更新ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中止ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.進むToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.戻るToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Web = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ステータス.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator3, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.adrs, Me.ToolStripButton4, Me.ToolStripButton7})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 26)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(806, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.Entypo_2302_5__32
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton1.Text = "ホーム"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Image = My.Resources.Resources.Entypo_e4ad_2__32
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton5.Text = "戻る"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = My.Resources.Resources.Entypo_e4ae_1__32
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripButton6.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton6.Text = "進む"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.Entypo_2716_4__32
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton2.Text = "中止"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Entypo_27f3_3__32
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton3.Text = "更新"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel1.Text = "URL:"
        '
        'adrs
        '
        Me.adrs.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.adrs.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.adrs.Name = "adrs"
        Me.adrs.Size = New System.Drawing.Size(430, 25)
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripButton4.Text = "移動"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton7.Image = My.Resources.Resources.Entypo_e704_0__32
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton7.Text = "ヘルプ"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルToolStripMenuItem, Me.表示ToolStripMenuItem, Me.コマンドToolStripMenuItem, Me.ツールToolStripMenuItem, Me.ヘルプToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(806, 26)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルToolStripMenuItem
        '
        Me.ファイルToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ローカルファイルを開くToolStripMenuItem, Me.ToolStripMenuItem17, Me.Webページの保存ToolStripMenuItem, Me.ToolStripMenuItem4, Me.HTMLソースを抽出ToolStripMenuItem, Me.ToolStripMenuItem19, Me.WebページのToolStripMenuItem, Me.Webページの印刷ToolStripMenuItem, Me.ToolStripMenuItem5, Me.ページの情報ToolStripMenuItem, Me.終了ToolStripMenuItem, Me.終了ToolStripMenuItem1})
        Me.ファイルToolStripMenuItem.Name = "ファイルToolStripMenuItem"
        Me.ファイルToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.ファイルToolStripMenuItem.Text = "ファイル"
        '
        'ローカルファイルを開くToolStripMenuItem
        '
        Me.ローカルファイルを開くToolStripMenuItem.Image = My.Resources.Resources.Entypo_d83d_0__32
        Me.ローカルファイルを開くToolStripMenuItem.Name = "ローカルファイルを開くToolStripMenuItem"
        Me.ローカルファイルを開くToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ローカルファイルを開くToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.ローカルファイルを開くToolStripMenuItem.Text = "HTMLファイルを開く"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(239, 6)
        '
        'Webページの保存ToolStripMenuItem
        '
        Me.Webページの保存ToolStripMenuItem.Image = My.Resources.Resources.Entypo_d83d_3__32
        Me.Webページの保存ToolStripMenuItem.Name = "Webページの保存ToolStripMenuItem"
        Me.Webページの保存ToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.Webページの保存ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.Webページの保存ToolStripMenuItem.Text = "Webページの保存"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(239, 6)
        '
        'HTMLソースを抽出ToolStripMenuItem
        '
        Me.HTMLソースを抽出ToolStripMenuItem.Image = My.Resources.Resources.Entypo_e715_0__32
        Me.HTMLソースを抽出ToolStripMenuItem.Name = "HTMLソースを抽出ToolStripMenuItem"
        Me.HTMLソースを抽出ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.HTMLソースを抽出ToolStripMenuItem.Text = "ソースの抽出"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(239, 6)
        '
        'WebページのToolStripMenuItem
        '
        Me.WebページのToolStripMenuItem.Name = "WebページのToolStripMenuItem"
        Me.WebページのToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.WebページのToolStripMenuItem.Text = "印刷プレビュー"
        '
        'Webページの印刷ToolStripMenuItem
        '
        Me.Webページの印刷ToolStripMenuItem.Image = My.Resources.Resources.Entypo_e716_4__32
        Me.Webページの印刷ToolStripMenuItem.Name = "Webページの印刷ToolStripMenuItem"
        Me.Webページの印刷ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.Webページの印刷ToolStripMenuItem.Text = "Webページの印刷"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(239, 6)
        '
        'ページの情報ToolStripMenuItem
        '
        Me.ページの情報ToolStripMenuItem.Image = My.Resources.Resources.Entypo_2139_2__32
        Me.ページの情報ToolStripMenuItem.Name = "ページの情報ToolStripMenuItem"
        Me.ページの情報ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.ページの情報ToolStripMenuItem.Text = "ページの情報"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(239, 6)
        '
        '終了ToolStripMenuItem1
        '
        Me.終了ToolStripMenuItem1.Name = "終了ToolStripMenuItem1"
        Me.終了ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.終了ToolStripMenuItem1.Size = New System.Drawing.Size(242, 22)
        Me.終了ToolStripMenuItem1.Text = "終了"
        '
        '表示ToolStripMenuItem
        '
        Me.表示ToolStripMenuItem.DoubleClickEnabled = True
        Me.表示ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ツールバーToolStripMenuItem, Me.メニューバーToolStripMenuItem, Me.ステータスバーToolStripMenuItem})
        Me.表示ToolStripMenuItem.Name = "表示ToolStripMenuItem"
        Me.表示ToolStripMenuItem.Size = New System.Drawing.Size(44, 22)
        Me.表示ToolStripMenuItem.Text = "表示"
        '
        'ツールバーToolStripMenuItem
        '
        Me.ツールバーToolStripMenuItem.Checked = True
        Me.ツールバーToolStripMenuItem.CheckOnClick = True
        Me.ツールバーToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ツールバーToolStripMenuItem.Name = "ツールバーToolStripMenuItem"
        Me.ツールバーToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.ツールバーToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ツールバーToolStripMenuItem.Text = "ツールバー"
        '
        'メニューバーToolStripMenuItem
        '
        Me.メニューバーToolStripMenuItem.Checked = True
        Me.メニューバーToolStripMenuItem.CheckOnClick = True
        Me.メニューバーToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.メニューバーToolStripMenuItem.Name = "メニューバーToolStripMenuItem"
        Me.メニューバーToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.メニューバーToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.メニューバーToolStripMenuItem.Text = "メニューバー"
        '
        'ステータスバーToolStripMenuItem
        '
        Me.ステータスバーToolStripMenuItem.Checked = True
        Me.ステータスバーToolStripMenuItem.CheckOnClick = True
        Me.ステータスバーToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ステータスバーToolStripMenuItem.Name = "ステータスバーToolStripMenuItem"
        Me.ステータスバーToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.ステータスバーToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ステータスバーToolStripMenuItem.Text = "ステータスバー"
        '
        'コマンドToolStripMenuItem
        '
        Me.コマンドToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ホームToolStripMenuItem, Me.ToolStripMenuItem24, Me.戻るToolStripMenuItem1, Me.進むToolStripMenuItem1, Me.ToolStripMenuItem7, Me.中止ToolStripMenuItem1, Me.更新ToolStripMenuItem1, Me.ToolStripMenuItem8, Me.URLToolStripMenuItem, Me.ToolStripMenuItem16, Me.透明度ToolStripMenuItem, Me.拡大ToolStripMenuItem, Me.ToolStripMenuItem9, Me.設定ToolStripMenuItem})
        Me.コマンドToolStripMenuItem.Name = "コマンドToolStripMenuItem"
        Me.コマンドToolStripMenuItem.Size = New System.Drawing.Size(68, 22)
        Me.コマンドToolStripMenuItem.Text = "コマンド"
        '
        'ホームToolStripMenuItem
        '
        Me.ホームToolStripMenuItem.Image = My.Resources.Resources.Entypo_2302_5__32
        Me.ホームToolStripMenuItem.Name = "ホームToolStripMenuItem"
        Me.ホームToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ホームToolStripMenuItem.Text = "ホーム"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(157, 6)
        '
        '戻るToolStripMenuItem1
        '
        Me.戻るToolStripMenuItem1.Image = My.Resources.Resources.Entypo_e4ad_2__32
        Me.戻るToolStripMenuItem1.Name = "戻るToolStripMenuItem1"
        Me.戻るToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.戻るToolStripMenuItem1.Text = "戻る"
        '
        '進むToolStripMenuItem1
        '
        Me.進むToolStripMenuItem1.Image = My.Resources.Resources.Entypo_e4ae_1__32
        Me.進むToolStripMenuItem1.Name = "進むToolStripMenuItem1"
        Me.進むToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.進むToolStripMenuItem1.Text = "進む"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(157, 6)
        '
        '中止ToolStripMenuItem1
        '
        Me.中止ToolStripMenuItem1.Image = My.Resources.Resources.Entypo_2716_4__32
        Me.中止ToolStripMenuItem1.Name = "中止ToolStripMenuItem1"
        Me.中止ToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.中止ToolStripMenuItem1.Text = "中止"
        '
        '更新ToolStripMenuItem1
        '
        Me.更新ToolStripMenuItem1.Image = My.Resources.Resources.Entypo_27f3_3__32
        Me.更新ToolStripMenuItem1.Name = "更新ToolStripMenuItem1"
        Me.更新ToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.更新ToolStripMenuItem1.Text = "更新"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(157, 6)
        '
        'URLToolStripMenuItem
        '
        Me.URLToolStripMenuItem.Name = "URLToolStripMenuItem"
        Me.URLToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.URLToolStripMenuItem.Text = "URLを直接入力"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(157, 6)
        '
        '透明度ToolStripMenuItem
        '
        Me.透明度ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.元に戻すToolStripMenuItem})
        Me.透明度ToolStripMenuItem.Image = My.Resources.Resources.Entypo_d83d_1__32
        Me.透明度ToolStripMenuItem.Name = "透明度ToolStripMenuItem"
        Me.透明度ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.透明度ToolStripMenuItem.Text = "透明度の変更"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem10.Text = "20%"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem11.Text = "40%"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem12.Text = "60%"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem13.Text = "80%"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(121, 6)
        '
        '元に戻すToolStripMenuItem
        '
        Me.元に戻すToolStripMenuItem.Name = "元に戻すToolStripMenuItem"
        Me.元に戻すToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.元に戻すToolStripMenuItem.Text = "元に戻す"
        '
        '拡大ToolStripMenuItem
        '
        Me.拡大ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem6, Me.標準100ToolStripMenuItem, Me.ToolStripMenuItem27, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30})
        Me.拡大ToolStripMenuItem.Image = My.Resources.Resources.Entypo_d81d_0__32
        Me.拡大ToolStripMenuItem.Name = "拡大ToolStripMenuItem"
        Me.拡大ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.拡大ToolStripMenuItem.Text = "拡大"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem25.Text = "50%"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem26.Text = "75%"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(140, 6)
        '
        '標準100ToolStripMenuItem
        '
        Me.標準100ToolStripMenuItem.Name = "標準100ToolStripMenuItem"
        Me.標準100ToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.標準100ToolStripMenuItem.Text = "100%(標準)"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(140, 6)
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem29.Text = "125%"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(143, 22)
        Me.ToolStripMenuItem30.Text = "150%"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(157, 6)
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Image = My.Resources.Resources.Entypo_2692_0__32
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.設定ToolStripMenuItem.Text = "オプション"
        '
        'ツールToolStripMenuItem
        '
        Me.ツールToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.パスワードロックToolStripMenuItem, Me.アクセス禁止リストToolStripMenuItem, Me.ブラウザーの痕跡削除ToolStripMenuItem, Me.ToolStripMenuItem18, Me.インターネットオプションToolStripMenuItem})
        Me.ツールToolStripMenuItem.Name = "ツールToolStripMenuItem"
        Me.ツールToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ツールToolStripMenuItem.Text = "ツール"
        '
        'パスワードロックToolStripMenuItem
        '
        Me.パスワードロックToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.パスワード設定ToolStripMenuItem, Me.パスワードリセットToolStripMenuItem, Me.ToolStripMenuItem15, Me.ロックToolStripMenuItem})
        Me.パスワードロックToolStripMenuItem.Name = "パスワードロックToolStripMenuItem"
        Me.パスワードロックToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.パスワードロックToolStripMenuItem.Text = "ブラウジング閲覧ロック"
        '
        'パスワード設定ToolStripMenuItem
        '
        Me.パスワード設定ToolStripMenuItem.Name = "パスワード設定ToolStripMenuItem"
        Me.パスワード設定ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.パスワード設定ToolStripMenuItem.Text = "パスワード編集"
        '
        'パスワードリセットToolStripMenuItem
        '
        Me.パスワードリセットToolStripMenuItem.Name = "パスワードリセットToolStripMenuItem"
        Me.パスワードリセットToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.パスワードリセットToolStripMenuItem.Text = "パスワードリセット"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(181, 6)
        '
        'ロックToolStripMenuItem
        '
        Me.ロックToolStripMenuItem.Name = "ロックToolStripMenuItem"
        Me.ロックToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ロックToolStripMenuItem.Text = "ロックを掛ける"
        '
        'アクセス禁止リストToolStripMenuItem
        '
        Me.アクセス禁止リストToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.リストを編集ToolStripMenuItem})
        Me.アクセス禁止リストToolStripMenuItem.Name = "アクセス禁止リストToolStripMenuItem"
        Me.アクセス禁止リストToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.アクセス禁止リストToolStripMenuItem.Text = "アクセス禁止リスト"
        '
        'リストを編集ToolStripMenuItem
        '
        Me.リストを編集ToolStripMenuItem.Name = "リストを編集ToolStripMenuItem"
        Me.リストを編集ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.リストを編集ToolStripMenuItem.Text = "リストの編集"
        '
        'ブラウザーの痕跡削除ToolStripMenuItem
        '
        Me.ブラウザーの痕跡削除ToolStripMenuItem.Name = "ブラウザーの痕跡削除ToolStripMenuItem"
        Me.ブラウザーの痕跡削除ToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.ブラウザーの痕跡削除ToolStripMenuItem.Text = "ブラウザーの痕跡削除"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(221, 6)
        '
        'インターネットオプションToolStripMenuItem
        '
        Me.インターネットオプションToolStripMenuItem.Name = "インターネットオプションToolStripMenuItem"
        Me.インターネットオプションToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.インターネットオプションToolStripMenuItem.Text = "インターネット オプション"
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ヘルプToolStripMenuItem1, Me.ToolStripMenuItem3, Me.バージョン情報ToolStripMenuItem})
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(56, 22)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        '
        'ヘルプToolStripMenuItem1
        '
        Me.ヘルプToolStripMenuItem1.Image = My.Resources.Resources.Entypo_e704_0__32
        Me.ヘルプToolStripMenuItem1.Name = "ヘルプToolStripMenuItem1"
        Me.ヘルプToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ヘルプToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ヘルプToolStripMenuItem1.Text = "ヘルプ"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(157, 6)
        '
        'バージョン情報ToolStripMenuItem
        '
        Me.バージョン情報ToolStripMenuItem.Name = "バージョン情報ToolStripMenuItem"
        Me.バージョン情報ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.バージョン情報ToolStripMenuItem.Text = "バージョン情報"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.戻る戻るToolStripMenuItem, Me.進むToolStripMenuItem2, Me.ToolStripMenuItem20, Me.Webページの保存ToolStripMenuItem1, Me.ToolStripMenuItem23, Me.HTMLソースの抽出ToolStripMenuItem, Me.ToolStripMenuItem22, Me.印刷プレビューToolStripMenuItem, Me.Webページの印刷ToolStripMenuItem1, Me.ToolStripMenuItem21, Me.ホームページに移動ToolStripMenuItem, Me.ToolStripMenuItem1, Me.更新ToolStripMenuItem2, Me.中止ToolStripMenuItem2, Me.ToolStripMenuItem2, Me.ページ情報ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(185, 260)
        '
        '戻る戻るToolStripMenuItem
        '
        Me.戻る戻るToolStripMenuItem.Image = My.Resources.Resources.Entypo_e4ad_2__32
        Me.戻る戻るToolStripMenuItem.Name = "戻る戻るToolStripMenuItem"
        Me.戻る戻るToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.戻る戻るToolStripMenuItem.Text = "戻る"
        '
        '進むToolStripMenuItem2
        '
        Me.進むToolStripMenuItem2.Image = My.Resources.Resources.Entypo_e4ae_1__32
        Me.進むToolStripMenuItem2.Name = "進むToolStripMenuItem2"
        Me.進むToolStripMenuItem2.Size = New System.Drawing.Size(184, 22)
        Me.進むToolStripMenuItem2.Text = "進む"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(181, 6)
        '
        'Webページの保存ToolStripMenuItem1
        '
        Me.Webページの保存ToolStripMenuItem1.Image = My.Resources.Resources.Entypo_d83d_3__32
        Me.Webページの保存ToolStripMenuItem1.Name = "Webページの保存ToolStripMenuItem1"
        Me.Webページの保存ToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.Webページの保存ToolStripMenuItem1.Text = "Webページの保存"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(181, 6)
        '
        'HTMLソースの抽出ToolStripMenuItem
        '
        Me.HTMLソースの抽出ToolStripMenuItem.Image = My.Resources.Resources.Entypo_e715_0__32
        Me.HTMLソースの抽出ToolStripMenuItem.Name = "HTMLソースの抽出ToolStripMenuItem"
        Me.HTMLソースの抽出ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.HTMLソースの抽出ToolStripMenuItem.Text = "ソースの抽出"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(181, 6)
        '
        '印刷プレビューToolStripMenuItem
        '
        Me.印刷プレビューToolStripMenuItem.Name = "印刷プレビューToolStripMenuItem"
        Me.印刷プレビューToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.印刷プレビューToolStripMenuItem.Text = "印刷プレビュー"
        '
        'Webページの印刷ToolStripMenuItem1
        '
        Me.Webページの印刷ToolStripMenuItem1.Image = My.Resources.Resources.Entypo_e716_4__32
        Me.Webページの印刷ToolStripMenuItem1.Name = "Webページの印刷ToolStripMenuItem1"
        Me.Webページの印刷ToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.Webページの印刷ToolStripMenuItem1.Text = "Webページの印刷"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(181, 6)
        '
        'ホームページに移動ToolStripMenuItem
        '
        Me.ホームページに移動ToolStripMenuItem.Image = My.Resources.Resources.Entypo_2302_5__32
        Me.ホームページに移動ToolStripMenuItem.Name = "ホームページに移動ToolStripMenuItem"
        Me.ホームページに移動ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ホームページに移動ToolStripMenuItem.Text = "ホームページに移動"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(181, 6)
        '
        '更新ToolStripMenuItem2
        '
        Me.更新ToolStripMenuItem2.Image = My.Resources.Resources.Entypo_27f3_3__32
        Me.更新ToolStripMenuItem2.Name = "更新ToolStripMenuItem2"
        Me.更新ToolStripMenuItem2.Size = New System.Drawing.Size(184, 22)
        Me.更新ToolStripMenuItem2.Text = "更新"
        '
        '中止ToolStripMenuItem2
        '
        Me.中止ToolStripMenuItem2.Image = My.Resources.Resources.Entypo_2716_4__32
        Me.中止ToolStripMenuItem2.Name = "中止ToolStripMenuItem2"
        Me.中止ToolStripMenuItem2.Size = New System.Drawing.Size(184, 22)
        Me.中止ToolStripMenuItem2.Text = "中止"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(181, 6)
        '
        'ページ情報ToolStripMenuItem
        '
        Me.ページ情報ToolStripMenuItem.Image = My.Resources.Resources.Entypo_2139_2__32
        Me.ページ情報ToolStripMenuItem.Name = "ページ情報ToolStripMenuItem"
        Me.ページ情報ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ページ情報ToolStripMenuItem.Text = "ページの情報"
        '
        'ステータス
        '
        Me.ステータス.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.情報})
        Me.ステータス.Location = New System.Drawing.Point(0, 396)
        Me.ステータス.Name = "ステータス"
        Me.ステータス.Size = New System.Drawing.Size(806, 22)
        Me.ステータス.TabIndex = 2
        Me.ステータス.Text = "StatusStrip1"
        '
        '情報
        '
        Me.情報.Name = "情報"
        Me.情報.Size = New System.Drawing.Size(0, 17)
        '
        'ページのプロパティToolStripMenuItem
        '
        Me.ページのプロパティToolStripMenuItem.Image = My.Resources.Resources.Entypo_2139_2__32
        Me.ページのプロパティToolStripMenuItem.Name = "ページのプロパティToolStripMenuItem"
        Me.ページのプロパティToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ページのプロパティToolStripMenuItem.Text = "ページの情報"
        '
        '更新ToolStripMenuItem
        '
        Me.更新ToolStripMenuItem.Image = My.Resources.Resources.Entypo_27f3_3__32
        Me.更新ToolStripMenuItem.Name = "更新ToolStripMenuItem"
        Me.更新ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.更新ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.更新ToolStripMenuItem.Text = "更新"
        '
        '中止ToolStripMenuItem
        '
        Me.中止ToolStripMenuItem.Image = My.Resources.Resources.Entypo_2716_4__32
        Me.中止ToolStripMenuItem.Name = "中止ToolStripMenuItem"
        Me.中止ToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.中止ToolStripMenuItem.Text = "中止"
        '
        '進むToolStripMenuItem
        '
        Me.進むToolStripMenuItem.Image = My.Resources.Resources.Entypo_e4ae_1__32
        Me.進むToolStripMenuItem.Name = "進むToolStripMenuItem"
        Me.進むToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.進むToolStripMenuItem.Text = "進む"
        '
        '戻るToolStripMenuItem
        '
        Me.戻るToolStripMenuItem.Image = My.Resources.Resources.Entypo_e4ad_2__32
        Me.戻るToolStripMenuItem.Name = "戻るToolStripMenuItem"
        Me.戻るToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.戻るToolStripMenuItem.Text = "戻る"
        '
        'Web
        '
        Me.Web.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Web.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Web.Location = New System.Drawing.Point(0, 51)
        Me.Web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web.Name = "Web"
        Me.Web.ScriptErrorsSuppressed = True
        Me.Web.Size = New System.Drawing.Size(806, 345)
        Me.Web.TabIndex = 3
        Me.Web.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 418)
        Me.Controls.Add(Me.Web)
        Me.Controls.Add(Me.ステータス)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "軽量ブラウザ"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ステータス.ResumeLayout(False)
        Me.ステータス.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
