namespace ブラウザーの痕跡削除
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class AboutForm : global::System.Windows.Forms.Form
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
            Label1 = new global::System.Windows.Forms.Label();
            Label2 = new global::System.Windows.Forms.Label();
            Label3 = new global::System.Windows.Forms.Label();
            Label4 = new global::System.Windows.Forms.Label();
            Button1 = new global::System.Windows.Forms.Button();
            HintToolTip = new global::System.Windows.Forms.ToolTip(components);
            SuspendLayout();
            //
            //Label1
            //
            Label1.AutoSize = true;
            Label1.Location = new global::System.Drawing.Point(12, 21);
            Label1.Name = "Label1";
            Label1.Size = new global::System.Drawing.Size(115, 12);
            Label1.TabIndex = 0;
            Label1.Text = "ブラウザーの痕跡削除：";
            //
            //Label2
            //
            Label2.AutoSize = true;
            Label2.Location = new global::System.Drawing.Point(133, 21);
            Label2.Name = "Label2";
            Label2.Size = new global::System.Drawing.Size(49, 12);
            Label2.TabIndex = 1;
            Label2.Text = "Ver 1.0.2";
            //
            //Label3
            //
            Label3.AutoSize = true;
            Label3.Location = new global::System.Drawing.Point(12, 46);
            Label3.Name = "Label3";
            Label3.Size = new global::System.Drawing.Size(47, 12);
            Label3.TabIndex = 2;
            Label3.Text = "開発者：";
            //
            //Label4
            //
            Label4.AutoSize = true;
            Label4.Location = new global::System.Drawing.Point(133, 46);
            Label4.Name = "Label4";
            Label4.Size = new global::System.Drawing.Size(71, 12);
            Label4.TabIndex = 3;
            Label4.Text = "サンプル作者";
            //
            //Button1
            //
            Button1.DialogResult = global::System.Windows.Forms.DialogResult.Cancel;
            Button1.Location = new global::System.Drawing.Point(14, 73);
            Button1.Name = "Button1";
            Button1.Size = new global::System.Drawing.Size(190, 23);
            Button1.TabIndex = 4;
            Button1.Text = "閉じる(&E)";
            HintToolTip.SetToolTip(Button1, "この画面を閉じます。");
            Button1.UseVisualStyleBackColor = true;
            //
            //AboutForm
            //
            AutoScaleDimensions = new global::System.Drawing.SizeF(6.0f, 12.0f);
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            CancelButton = Button1;
            ClientSize = new global::System.Drawing.Size(218, 108);
            Controls.Add(Button1);
            Controls.Add(Label4);
            Controls.Add(Label3);
            Controls.Add(Label2);
            Controls.Add(Label1);
            FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.FixedDialog;
            MaximizeBox = false;
            MinimizeBox = false;
            Name = "AboutForm";
            ShowInTaskbar = false;
            StartPosition = global::System.Windows.Forms.FormStartPosition.CenterParent;
            Text = "バージョン情報";
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual global::System.Windows.Forms.Label Label1
        {
            get
            {
                return _Label1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }
        private global::System.Windows.Forms.Label _Label1;

        internal virtual global::System.Windows.Forms.Label Label2
        {
            get
            {
                return _Label2;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }
        private global::System.Windows.Forms.Label _Label2;

        internal virtual global::System.Windows.Forms.Label Label3
        {
            get
            {
                return _Label3;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }
        private global::System.Windows.Forms.Label _Label3;

        internal virtual global::System.Windows.Forms.Label Label4
        {
            get
            {
                return _Label4;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label4 = value;
            }
        }
        private global::System.Windows.Forms.Label _Label4;

        internal virtual global::System.Windows.Forms.Button Button1
        {
            get
            {
                return _Button1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler EventHandler1 = new global::System.EventHandler(Button1_Click);
                if (_Button1 != null)
                {
                    _Button1.Click -= EventHandler1;
                }

                _Button1 = value;
                if (_Button1 != null)
                {
                    _Button1.Click += EventHandler1;
                }
            }
        }
        private global::System.Windows.Forms.Button _Button1;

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
