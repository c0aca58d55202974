<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 設定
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
        Me.OkButton = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.startpage = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.独自 = New System.Windows.Forms.CheckBox()
        Me.スクリプトエラー = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ステータス = New System.Windows.Forms.CheckBox()
        Me.ツール = New System.Windows.Forms.CheckBox()
        Me.メニュー = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.haipa = New System.Windows.Forms.CheckBox()
        Me.NoWrapCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.hozon = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.encode = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.etsuranrireki = New System.Windows.Forms.CheckBox()
        Me.cookie = New System.Windows.Forms.CheckBox()
        Me.form_data = New System.Windows.Forms.CheckBox()
        Me.password = New System.Windows.Forms.CheckBox()
        Me.ie_ichiji = New System.Windows.Forms.CheckBox()
        Me.ContextHelp = New System.Windows.Forms.HelpProvider()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'OkButton
        '
        Me.ContextHelp.SetHelpString(Me.OkButton, "設定を保存し、ダイアログを閉じます。")
        Me.OkButton.Location = New System.Drawing.Point(184, 243)
        Me.OkButton.Name = "OkButton"
        Me.ContextHelp.SetShowHelp(Me.OkButton, True)
        Me.OkButton.Size = New System.Drawing.Size(80, 23)
        Me.OkButton.TabIndex = 7
        Me.OkButton.Text = "OK(&O)"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ContextHelp.SetHelpString(Me.Cancel, "設定を保存せずに、ダイアログを閉じます。")
        Me.Cancel.Location = New System.Drawing.Point(270, 243)
        Me.Cancel.Name = "Cancel"
        Me.ContextHelp.SetShowHelp(Me.Cancel, True)
        Me.Cancel.Size = New System.Drawing.Size(80, 23)
        Me.Cancel.TabIndex = 8
        Me.Cancel.Text = "キャンセル(&C)"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'ApplyButton
        '
        Me.ContextHelp.SetHelpString(Me.ApplyButton, "設定を保存します。")
        Me.ApplyButton.Location = New System.Drawing.Point(356, 243)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ContextHelp.SetShowHelp(Me.ApplyButton, True)
        Me.ApplyButton.Size = New System.Drawing.Size(80, 23)
        Me.ApplyButton.TabIndex = 9
        Me.ApplyButton.Text = "適用(&A)"
        Me.ApplyButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.startpage)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(404, 119)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ホームページ"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.RadioButton2, "既定のブラウザの設定に基づきます。")
        Me.RadioButton2.Location = New System.Drawing.Point(8, 68)
        Me.RadioButton2.Name = "RadioButton2"
        Me.ContextHelp.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(180, 16)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "既定のブラウザの設定に基づく(&R)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.ContextHelp.SetHelpString(Me.RadioButton1, "指定されたURLをホームページとして設定します。")
        Me.RadioButton1.Location = New System.Drawing.Point(8, 21)
        Me.RadioButton1.Name = "RadioButton1"
        Me.ContextHelp.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(113, 16)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "指定されたURL(&U)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.ContextHelp.SetHelpString(Me.Button1, "現在表示しているページをホームページとして設定します。")
        Me.Button1.Location = New System.Drawing.Point(305, 90)
        Me.Button1.Name = "Button1"
        Me.ContextHelp.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(93, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "現在のページ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "URL："
        '
        'startpage
        '
        Me.startpage.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.startpage.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.HistoryList
        Me.ContextHelp.SetHelpString(Me.startpage, "軽量ブラウザ起動時に表示されるページのURLです。")
        Me.startpage.Location = New System.Drawing.Point(45, 43)
        Me.startpage.Name = "startpage"
        Me.ContextHelp.SetShowHelp(Me.startpage, True)
        Me.startpage.Size = New System.Drawing.Size(350, 19)
        Me.startpage.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.独自)
        Me.GroupBox2.Controls.Add(Me.スクリプトエラー)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(394, 67)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ブラウジング オプション(&S)"
        '
        '独自
        '
        Me.独自.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.独自, "右クリックで表示されるメニューを軽量ブラウザ独自のショートカットメニューに変更でき" & _
        "ます。")
        Me.独自.Location = New System.Drawing.Point(8, 40)
        Me.独自.Name = "独自"
        Me.ContextHelp.SetShowHelp(Me.独自, True)
        Me.独自.Size = New System.Drawing.Size(203, 16)
        Me.独自.TabIndex = 1
        Me.独自.Text = "独自のショートカットメニューを表示する"
        Me.独自.UseVisualStyleBackColor = True
        '
        'スクリプトエラー
        '
        Me.スクリプトエラー.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.スクリプトエラー, "スクリプトエラーを表示するかしないか設定します。")
        Me.スクリプトエラー.Location = New System.Drawing.Point(8, 18)
        Me.スクリプトエラー.Name = "スクリプトエラー"
        Me.ContextHelp.SetShowHelp(Me.スクリプトエラー, True)
        Me.スクリプトエラー.Size = New System.Drawing.Size(144, 16)
        Me.スクリプトエラー.TabIndex = 0
        Me.スクリプトエラー.Text = "スクリプトエラーを表示する"
        Me.スクリプトエラー.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ステータス)
        Me.GroupBox3.Controls.Add(Me.ツール)
        Me.GroupBox3.Controls.Add(Me.メニュー)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(394, 59)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "コントロール(&C)"
        '
        'ステータス
        '
        Me.ステータス.Appearance = System.Windows.Forms.Appearance.Button
        Me.ステータス.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.ステータス, "ステータスバーを非表示にしたり復帰させることができます。")
        Me.ステータス.Location = New System.Drawing.Point(154, 21)
        Me.ステータス.Name = "ステータス"
        Me.ContextHelp.SetShowHelp(Me.ステータス, True)
        Me.ステータス.Size = New System.Drawing.Size(80, 22)
        Me.ステータス.TabIndex = 2
        Me.ステータス.Text = "ステータスバー"
        Me.ステータス.UseVisualStyleBackColor = True
        '
        'ツール
        '
        Me.ツール.Appearance = System.Windows.Forms.Appearance.Button
        Me.ツール.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.ツール, "ツールバーを非表示にしたり復帰させることができます。")
        Me.ツール.Location = New System.Drawing.Point(84, 21)
        Me.ツール.Name = "ツール"
        Me.ContextHelp.SetShowHelp(Me.ツール, True)
        Me.ツール.Size = New System.Drawing.Size(64, 22)
        Me.ツール.TabIndex = 1
        Me.ツール.Text = "ツールバー"
        Me.ツール.UseVisualStyleBackColor = True
        '
        'メニュー
        '
        Me.メニュー.Appearance = System.Windows.Forms.Appearance.Button
        Me.メニュー.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.メニュー, "メニューバーを非表示にしたり復帰させることができます。")
        Me.メニュー.Location = New System.Drawing.Point(8, 21)
        Me.メニュー.Name = "メニュー"
        Me.ContextHelp.SetShowHelp(Me.メニュー, True)
        Me.メニュー.Size = New System.Drawing.Size(70, 22)
        Me.メニュー.TabIndex = 0
        Me.メニュー.Text = "メニューバー"
        Me.メニュー.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(424, 225)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(416, 199)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ホームページ"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(416, 199)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "ブラウジング"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(416, 199)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "表示"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(416, 199)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "ソース抽出"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(340, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(62, 175)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.haipa)
        Me.GroupBox8.Controls.Add(Me.NoWrapCheckBox)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 70)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(324, 65)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "オプション(&S)"
        '
        'haipa
        '
        Me.haipa.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.haipa, "ハイパーリンクを無効にします。")
        Me.haipa.Location = New System.Drawing.Point(8, 40)
        Me.haipa.Name = "haipa"
        Me.ContextHelp.SetShowHelp(Me.haipa, True)
        Me.haipa.Size = New System.Drawing.Size(152, 16)
        Me.haipa.TabIndex = 3
        Me.haipa.Text = "ハイパー リンクを無効にする"
        Me.haipa.UseVisualStyleBackColor = True
        '
        'NoWrapCheckBox
        '
        Me.NoWrapCheckBox.AutoSize = True
        Me.ContextHelp.SetHelpString(Me.NoWrapCheckBox, "行を折り返しません。")
        Me.NoWrapCheckBox.Location = New System.Drawing.Point(8, 18)
        Me.NoWrapCheckBox.Name = "NoWrapCheckBox"
        Me.ContextHelp.SetShowHelp(Me.NoWrapCheckBox, True)
        Me.NoWrapCheckBox.Size = New System.Drawing.Size(105, 16)
        Me.NoWrapCheckBox.TabIndex = 2
        Me.NoWrapCheckBox.Text = "行を折り返さない"
        Me.NoWrapCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.hozon)
        Me.GroupBox7.Location = New System.Drawing.Point(171, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(159, 59)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "保存 エンコード(&D)"
        '
        'hozon
        '
        Me.hozon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hozon.FormattingEnabled = True
        Me.ContextHelp.SetHelpString(Me.hozon, "抽出されたソースを保存する際に使用するエンコードを指定します。サイトによっては文字化け" & _
        "された状態で保存されます。その場合はこの設定を変更してください。")
        Me.hozon.Items.AddRange(New Object() {"Unicode(UTF-8)", "日本語(EUC)", "日本語(SHIFT-JIS)"})
        Me.hozon.Location = New System.Drawing.Point(8, 21)
        Me.hozon.Name = "hozon"
        Me.ContextHelp.SetShowHelp(Me.hozon, True)
        Me.hozon.Size = New System.Drawing.Size(145, 20)
        Me.hozon.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.encode)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(159, 59)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "抽出 エンコード(&E)"
        '
        'encode
        '
        Me.encode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.encode.FormattingEnabled = True
        Me.ContextHelp.SetHelpString(Me.encode, "ソースを抽出する際に使用するエンコードを指定します。サイトによっては文字化けされた状" & _
        "態で抽出されます。その場合はこの設定を変更してください。")
        Me.encode.Items.AddRange(New Object() {"Unicode(UTF-8)", "日本語(EUC)", "日本語(SHIFT-JIS)"})
        Me.encode.Location = New System.Drawing.Point(8, 21)
        Me.encode.Name = "encode"
        Me.ContextHelp.SetShowHelp(Me.encode, True)
        Me.encode.Size = New System.Drawing.Size(145, 20)
        Me.encode.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(416, 199)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "インターネットの痕跡削除"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Location = New System.Drawing.Point(275, 163)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 30)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "実行(&E)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.etsuranrireki)
        Me.GroupBox5.Controls.Add(Me.cookie)
        Me.GroupBox5.Controls.Add(Me.form_data)
        Me.GroupBox5.Controls.Add(Me.password)
        Me.GroupBox5.Controls.Add(Me.ie_ichiji)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(404, 151)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "削除する項目(&I)"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(323, 122)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "全て選択"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(233, 122)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "全て選択解除"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'etsuranrireki
        '
        Me.etsuranrireki.AutoSize = True
        Me.etsuranrireki.Location = New System.Drawing.Point(207, 54)
        Me.etsuranrireki.Name = "etsuranrireki"
        Me.etsuranrireki.Size = New System.Drawing.Size(72, 16)
        Me.etsuranrireki.TabIndex = 4
        Me.etsuranrireki.Text = "閲覧履歴"
        Me.etsuranrireki.UseVisualStyleBackColor = True
        '
        'cookie
        '
        Me.cookie.AutoSize = True
        Me.cookie.Location = New System.Drawing.Point(207, 32)
        Me.cookie.Name = "cookie"
        Me.cookie.Size = New System.Drawing.Size(59, 16)
        Me.cookie.TabIndex = 3
        Me.cookie.Text = "Cookie"
        Me.cookie.UseVisualStyleBackColor = True
        '
        'form_data
        '
        Me.form_data.AutoSize = True
        Me.form_data.Location = New System.Drawing.Point(21, 76)
        Me.form_data.Name = "form_data"
        Me.form_data.Size = New System.Drawing.Size(88, 16)
        Me.form_data.TabIndex = 2
        Me.form_data.Text = "フォームデータ"
        Me.form_data.UseVisualStyleBackColor = True
        '
        'password
        '
        Me.password.AutoSize = True
        Me.password.Location = New System.Drawing.Point(21, 54)
        Me.password.Name = "password"
        Me.password.Size = New System.Drawing.Size(123, 16)
        Me.password.TabIndex = 1
        Me.password.Text = "記録されたパスワード"
        Me.password.UseVisualStyleBackColor = True
        '
        'ie_ichiji
        '
        Me.ie_ichiji.AutoSize = True
        Me.ie_ichiji.Location = New System.Drawing.Point(21, 32)
        Me.ie_ichiji.Name = "ie_ichiji"
        Me.ie_ichiji.Size = New System.Drawing.Size(143, 16)
        Me.ie_ichiji.TabIndex = 0
        Me.ie_ichiji.Text = "インターネット一時ファイル"
        Me.ie_ichiji.UseVisualStyleBackColor = True
        '
        '設定
        '
        Me.AcceptButton = Me.OkButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(449, 272)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OkButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "設定"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "オプション"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents startpage As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents 独自 As System.Windows.Forms.CheckBox
    Friend WithEvents スクリプトエラー As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents メニュー As System.Windows.Forms.CheckBox
    Friend WithEvents ステータス As System.Windows.Forms.CheckBox
    Friend WithEvents ツール As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ContextHelp As System.Windows.Forms.HelpProvider
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents encode As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents hozon As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents NoWrapCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents haipa As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents etsuranrireki As System.Windows.Forms.CheckBox
    Friend WithEvents cookie As System.Windows.Forms.CheckBox
    Friend WithEvents form_data As System.Windows.Forms.CheckBox
    Friend WithEvents password As System.Windows.Forms.CheckBox
    Friend WithEvents ie_ichiji As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
