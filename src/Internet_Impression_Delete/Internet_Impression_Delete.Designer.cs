namespace ブラウザーの痕跡削除
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Internet_Impression_Delete : global::System.Windows.Forms.Form
    {
        //Form は Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        //Windows フォーム デザイナーで必要です。
        private global::System.ComponentModel.IContainer components;

        //メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
        //Windows フォーム デザイナーを使って変更できます。 
        //コード エディターを使用して変更しないでください。
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new global::System.ComponentModel.Container();
            GroupBox1 = new global::System.Windows.Forms.GroupBox();
            ie_ichiji = new global::System.Windows.Forms.CheckBox();
            password = new global::System.Windows.Forms.CheckBox();
            form_data = new global::System.Windows.Forms.CheckBox();
            cookie = new global::System.Windows.Forms.CheckBox();
            etsuranrireki = new global::System.Windows.Forms.CheckBox();
            SelectAllButton = new global::System.Windows.Forms.Button();
            ClearAllButton = new global::System.Windows.Forms.Button();
            RunButton = new global::System.Windows.Forms.Button();
            CloseButton = new global::System.Windows.Forms.Button();
            VersionButton = new global::System.Windows.Forms.Button();
            HintToolTip = new global::System.Windows.Forms.ToolTip(components);
            GroupBox1.SuspendLayout();
            SuspendLayout();
            //
            //GroupBox1
            //
            GroupBox1.Controls.Add(ie_ichiji);
            GroupBox1.Controls.Add(password);
            GroupBox1.Controls.Add(form_data);
            GroupBox1.Controls.Add(cookie);
            GroupBox1.Controls.Add(etsuranrireki);
            GroupBox1.Location = new global::System.Drawing.Point(12, 12);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new global::System.Drawing.Size(300, 105);
            GroupBox1.TabIndex = 0;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "削除する項目(&I)";
            //
            //ie_ichiji
            //
            ie_ichiji.AutoSize = true;
            ie_ichiji.Location = new global::System.Drawing.Point(21, 24);
            ie_ichiji.Name = "ie_ichiji";
            ie_ichiji.Size = new global::System.Drawing.Size(143, 16);
            ie_ichiji.TabIndex = 0;
            ie_ichiji.Text = "インターネット一時ファイル";
            ie_ichiji.UseVisualStyleBackColor = true;
            //
            //password
            //
            password.AutoSize = true;
            password.Location = new global::System.Drawing.Point(21, 46);
            password.Name = "password";
            password.Size = new global::System.Drawing.Size(123, 16);
            password.TabIndex = 1;
            password.Text = "記録されたパスワード";
            password.UseVisualStyleBackColor = true;
            //
            //form_data
            //
            form_data.AutoSize = true;
            form_data.Location = new global::System.Drawing.Point(21, 68);
            form_data.Name = "form_data";
            form_data.Size = new global::System.Drawing.Size(88, 16);
            form_data.TabIndex = 2;
            form_data.Text = "フォームデータ";
            form_data.UseVisualStyleBackColor = true;
            //
            //cookie
            //
            cookie.AutoSize = true;
            cookie.Location = new global::System.Drawing.Point(180, 24);
            cookie.Name = "cookie";
            cookie.Size = new global::System.Drawing.Size(59, 16);
            cookie.TabIndex = 3;
            cookie.Text = "Cookie";
            cookie.UseVisualStyleBackColor = true;
            //
            //etsuranrireki
            //
            etsuranrireki.AutoSize = true;
            etsuranrireki.Location = new global::System.Drawing.Point(180, 46);
            etsuranrireki.Name = "etsuranrireki";
            etsuranrireki.Size = new global::System.Drawing.Size(72, 16);
            etsuranrireki.TabIndex = 4;
            etsuranrireki.Text = "閲覧履歴";
            etsuranrireki.UseVisualStyleBackColor = true;
            //
            //SelectAllButton
            //
            SelectAllButton.Location = new global::System.Drawing.Point(12, 123);
            SelectAllButton.Name = "SelectAllButton";
            SelectAllButton.Size = new global::System.Drawing.Size(90, 23);
            SelectAllButton.TabIndex = 1;
            SelectAllButton.Text = "全て選択";
            HintToolTip.SetToolTip(SelectAllButton, "全ての項目を選択します。");
            SelectAllButton.UseVisualStyleBackColor = true;
            //
            //ClearAllButton
            //
            ClearAllButton.Location = new global::System.Drawing.Point(108, 123);
            ClearAllButton.Name = "ClearAllButton";
            ClearAllButton.Size = new global::System.Drawing.Size(90, 23);
            ClearAllButton.TabIndex = 2;
            ClearAllButton.Text = "全て選択解除";
            HintToolTip.SetToolTip(ClearAllButton, "全ての項目の選択を解除します。");
            ClearAllButton.UseVisualStyleBackColor = true;
            //
            //RunButton
            //
            RunButton.Location = new global::System.Drawing.Point(12, 160);
            RunButton.Name = "RunButton";
            RunButton.Size = new global::System.Drawing.Size(96, 23);
            RunButton.TabIndex = 3;
            RunButton.Text = "実行(&E)";
            HintToolTip.SetToolTip(RunButton, "選択されている項目を削除します。");
            RunButton.UseVisualStyleBackColor = true;
            //
            //CloseButton
            //
            CloseButton.Location = new global::System.Drawing.Point(114, 160);
            CloseButton.Name = "CloseButton";
            CloseButton.Size = new global::System.Drawing.Size(96, 23);
            CloseButton.TabIndex = 4;
            CloseButton.Text = "閉じる(&C)";
            HintToolTip.SetToolTip(CloseButton, "この画面を閉じます。");
            CloseButton.UseVisualStyleBackColor = true;
            //
            //VersionButton
            //
            VersionButton.Location = new global::System.Drawing.Point(216, 160);
            VersionButton.Name = "VersionButton";
            VersionButton.Size = new global::System.Drawing.Size(96, 23);
            VersionButton.TabIndex = 5;
            VersionButton.Text = "バージョン情報(&V)";
            HintToolTip.SetToolTip(VersionButton, "バージョン情報を表示します。");
            VersionButton.UseVisualStyleBackColor = true;
            //
            //Internet_Impression_Delete
            //
            AutoScaleDimensions = new global::System.Drawing.SizeF(6.0f, 12.0f);
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            CancelButton = CloseButton;
            ClientSize = new global::System.Drawing.Size(324, 195);
            Controls.Add(VersionButton);
            Controls.Add(CloseButton);
            Controls.Add(RunButton);
            Controls.Add(ClearAllButton);
            Controls.Add(SelectAllButton);
            Controls.Add(GroupBox1);
            FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.FixedDialog;
            MaximizeBox = false;
            MinimizeBox = false;
            Name = "Internet_Impression_Delete";
            ShowInTaskbar = false;
            StartPosition = global::System.Windows.Forms.FormStartPosition.CenterParent;
            Text = "ブラウザーの痕跡削除";
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            ResumeLayout(false);
        }

        internal virtual global::System.Windows.Forms.GroupBox GroupBox1
        {
            get
            {
                return _GroupBox1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox1 = value;
            }
        }
        private global::System.Windows.Forms.GroupBox _GroupBox1;

        internal virtual global::System.Windows.Forms.CheckBox ie_ichiji
        {
            get
            {
                return _ie_ichiji;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ie_ichiji = value;
            }
        }
        private global::System.Windows.Forms.CheckBox _ie_ichiji;

        internal virtual global::System.Windows.Forms.CheckBox password
        {
            get
            {
                return _password;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _password = value;
            }
        }
        private global::System.Windows.Forms.CheckBox _password;

        internal virtual global::System.Windows.Forms.CheckBox form_data
        {
            get
            {
                return _form_data;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _form_data = value;
            }
        }
        private global::System.Windows.Forms.CheckBox _form_data;

        internal virtual global::System.Windows.Forms.CheckBox cookie
        {
            get
            {
                return _cookie;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _cookie = value;
            }
        }
        private global::System.Windows.Forms.CheckBox _cookie;

        internal virtual global::System.Windows.Forms.CheckBox etsuranrireki
        {
            get
            {
                return _etsuranrireki;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _etsuranrireki = value;
            }
        }
        private global::System.Windows.Forms.CheckBox _etsuranrireki;

        internal virtual global::System.Windows.Forms.Button SelectAllButton
        {
            get
            {
                return _SelectAllButton;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler EventHandler1 = new global::System.EventHandler(SelectAllButton_Click);
                if (_SelectAllButton != null)
                {
                    _SelectAllButton.Click -= EventHandler1;
                }

                _SelectAllButton = value;
                if (_SelectAllButton != null)
                {
                    _SelectAllButton.Click += EventHandler1;
                }
            }
        }
        private global::System.Windows.Forms.Button _SelectAllButton;

        internal virtual global::System.Windows.Forms.Button ClearAllButton
        {
            get
            {
                return _ClearAllButton;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler EventHandler1 = new global::System.EventHandler(ClearAllButton_Click);
                if (_ClearAllButton != null)
                {
                    _ClearAllButton.Click -= EventHandler1;
                }

                _ClearAllButton = value;
                if (_ClearAllButton != null)
                {
                    _ClearAllButton.Click += EventHandler1;
                }
            }
        }
        private global::System.Windows.Forms.Button _ClearAllButton;

        internal virtual global::System.Windows.Forms.Button RunButton
        {
            get
            {
                return _RunButton;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler EventHandler1 = new global::System.EventHandler(RunButton_Click);
                if (_RunButton != null)
                {
                    _RunButton.Click -= EventHandler1;
                }

                _RunButton = value;
                if (_RunButton != null)
                {
                    _RunButton.Click += EventHandler1;
                }
            }
        }
        private global::System.Windows.Forms.Button _RunButton;

        internal virtual global::System.Windows.Forms.Button CloseButton
        {
            get
            {
                return _CloseButton;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler EventHandler1 = new global::System.EventHandler(CloseButton_Click);
                if (_CloseButton != null)
                {
                    _CloseButton.Click -= EventHandler1;
                }

                _CloseButton = value;
                if (_CloseButton != null)
                {
                    _CloseButton.Click += EventHandler1;
                }
            }
        }
        private global::System.Windows.Forms.Button _CloseButton;

        internal virtual global::System.Windows.Forms.Button VersionButton
        {
            get
            {
                return _VersionButton;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler EventHandler1 = new global::System.EventHandler(VersionButton_Click);
                if (_VersionButton != null)
                {
                    _VersionButton.Click -= EventHandler1;
                }

                _VersionButton = value;
                if (_VersionButton != null)
                {
                    _VersionButton.Click += EventHandler1;
                }
            }
        }
        private global::System.Windows.Forms.Button _VersionButton;

        internal virtual global::System.Windows.Forms.ToolTip HintToolTip
        {
            get
            {
                return _HintToolTip;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _HintToolTip = value;
            }
        }
        private global::System.Windows.Forms.ToolTip _HintToolTip;
    }
}
