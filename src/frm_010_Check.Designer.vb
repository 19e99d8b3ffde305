<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_010_Check
    Inherits speedInstaller.frmMenu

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
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.lblMainMsg = New System.Windows.Forms.Label()
        Me.cmdSecurity = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdNext.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdNext.Location = New System.Drawing.Point(620, 500)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(150, 50)
        Me.cmdNext.TabIndex = 17
        Me.cmdNext.Text = "次へ"
        Me.cmdNext.UseVisualStyleBackColor = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdBack.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdBack.Location = New System.Drawing.Point(225, 500)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(150, 50)
        Me.cmdBack.TabIndex = 28
        Me.cmdBack.Text = "前の画面に戻る"
        Me.cmdBack.UseVisualStyleBackColor = False
        '
        'lblMainMsg
        '
        Me.lblMainMsg.AutoSize = True
        Me.lblMainMsg.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMainMsg.Location = New System.Drawing.Point(225, 80)
        Me.lblMainMsg.Name = "lblMainMsg"
        Me.lblMainMsg.Size = New System.Drawing.Size(477, 133)
        Me.lblMainMsg.TabIndex = 22
        Me.lblMainMsg.Text = "メッセージ"
        '
        'cmdSecurity
        '
        Me.cmdSecurity.BackColor = System.Drawing.Color.OrangeRed
        Me.cmdSecurity.Font = New System.Drawing.Font("Meiryo UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSecurity.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdSecurity.Location = New System.Drawing.Point(229, 232)
        Me.cmdSecurity.Name = "cmdSecurity"
        Me.cmdSecurity.Size = New System.Drawing.Size(400, 50)
        Me.cmdSecurity.TabIndex = 29
        Me.cmdSecurity.Text = "セキュリティソフトについてのご注意点"
        Me.cmdSecurity.UseVisualStyleBackColor = False
        '
        'frm_010_Check
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdSecurity)
        Me.Controls.Add(Me.lblMainMsg)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.cmdNext)
        Me.Name = "frm_010_Check"
        Me.Text = "動作環境の確認"
        Me.Controls.SetChildIndex(Me.cmdNext, 0)
        Me.Controls.SetChildIndex(Me.cmdBack, 0)
        Me.Controls.SetChildIndex(Me.lblMainMsg, 0)
        Me.Controls.SetChildIndex(Me.cmdSecurity, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents lblMainMsg As System.Windows.Forms.Label
    Friend WithEvents cmdSecurity As System.Windows.Forms.Button
End Class
