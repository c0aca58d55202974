<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class err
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
        Me.mes = New System.Windows.Forms.Label
        Me.gazo = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.gazo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mes
        '
        Me.mes.AutoSize = True
        Me.mes.Location = New System.Drawing.Point(62, 18)
        Me.mes.Name = "mes"
        Me.mes.Size = New System.Drawing.Size(155, 12)
        Me.mes.TabIndex = 0
        Me.mes.Text = "インターネットに接続できません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'gazo
        '
        Me.gazo.Location = New System.Drawing.Point(17, 12)
        Me.gazo.Name = "gazo"
        Me.gazo.Size = New System.Drawing.Size(44, 44)
        Me.gazo.TabIndex = 1
        Me.gazo.TabStop = False
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(77, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "閉じる(&C)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'err
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(257, 84)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.gazo)
        Me.Controls.Add(Me.mes)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "err"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "インターネット サーバー接続エラー"
        Me.TopMost = True
        CType(Me.gazo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mes As System.Windows.Forms.Label
    Friend WithEvents gazo As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
