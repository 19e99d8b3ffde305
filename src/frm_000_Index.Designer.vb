<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_000_Index
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_000_Index))
        Me.cmdManual = New System.Windows.Forms.Button()
        Me.cmdPurchase = New System.Windows.Forms.Button()
        Me.cmdHp = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdInstall = New System.Windows.Forms.Button()
        Me.cmdTrouble = New System.Windows.Forms.Button()
        Me.cmdManual2 = New System.Windows.Forms.Button()
        Me.lkbAdobe = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdInstallManual = New System.Windows.Forms.Button()
        Me.cmdEnd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdManual
        '
        Me.cmdManual.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdManual.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdManual.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdManual.Location = New System.Drawing.Point(107, 314)
        Me.cmdManual.Name = "cmdManual"
        Me.cmdManual.Size = New System.Drawing.Size(400, 50)
        Me.cmdManual.TabIndex = 19
        Me.cmdManual.Text = "マニュアルを読む(PDF)"
        Me.cmdManual.UseVisualStyleBackColor = False
        '
        'cmdPurchase
        '
        Me.cmdPurchase.BackColor = System.Drawing.Color.ForestGreen
        Me.cmdPurchase.Font = New System.Drawing.Font("Meiryo UI", 14.0!)
        Me.cmdPurchase.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdPurchase.Location = New System.Drawing.Point(105, 180)
        Me.cmdPurchase.Name = "cmdPurchase"
        Me.cmdPurchase.Size = New System.Drawing.Size(400, 50)
        Me.cmdPurchase.TabIndex = 20
        Me.cmdPurchase.Text = "※パスワード購入(お試し利用の方）"
        Me.cmdPurchase.UseVisualStyleBackColor = False
        '
        'cmdHp
        '
        Me.cmdHp.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdHp.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdHp.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdHp.Location = New System.Drawing.Point(107, 491)
        Me.cmdHp.Name = "cmdHp"
        Me.cmdHp.Size = New System.Drawing.Size(400, 50)
        Me.cmdHp.TabIndex = 21
        Me.cmdHp.Text = "※最新情報をHPで確認する"
        Me.cmdHp.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(66, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(483, 41)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Speed突破！過去問題集シリーズ"
        '
        'cmdInstall
        '
        Me.cmdInstall.BackColor = System.Drawing.Color.OrangeRed
        Me.cmdInstall.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdInstall.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdInstall.Location = New System.Drawing.Point(82, 87)
        Me.cmdInstall.Name = "cmdInstall"
        Me.cmdInstall.Size = New System.Drawing.Size(450, 75)
        Me.cmdInstall.TabIndex = 26
        Me.cmdInstall.Text = "インストールする"
        Me.cmdInstall.UseVisualStyleBackColor = False
        '
        'cmdTrouble
        '
        Me.cmdTrouble.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdTrouble.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdTrouble.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdTrouble.Location = New System.Drawing.Point(107, 432)
        Me.cmdTrouble.Name = "cmdTrouble"
        Me.cmdTrouble.Size = New System.Drawing.Size(400, 50)
        Me.cmdTrouble.TabIndex = 27
        Me.cmdTrouble.Text = "インストールトラブルで困ったら"
        Me.cmdTrouble.UseVisualStyleBackColor = False
        '
        'cmdManual2
        '
        Me.cmdManual2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdManual2.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdManual2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdManual2.Location = New System.Drawing.Point(107, 373)
        Me.cmdManual2.Name = "cmdManual2"
        Me.cmdManual2.Size = New System.Drawing.Size(400, 50)
        Me.cmdManual2.TabIndex = 28
        Me.cmdManual2.Text = "効果的な利用方法を読む(PDF)"
        Me.cmdManual2.UseVisualStyleBackColor = False
        '
        'lkbAdobe
        '
        Me.lkbAdobe.AutoSize = True
        Me.lkbAdobe.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lkbAdobe.Location = New System.Drawing.Point(110, 634)
        Me.lkbAdobe.Name = "lkbAdobe"
        Me.lkbAdobe.Size = New System.Drawing.Size(395, 17)
        Me.lkbAdobe.TabIndex = 29
        Me.lkbAdobe.TabStop = True
        Me.lkbAdobe.Text = "PDFを読み込むにはAdobe Reader(無料)が必要です。入手はこちらから"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Meiryo UI", 9.75!)
        Me.Label2.Location = New System.Drawing.Point(110, 614)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(338, 17)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "（ご注意）※が付いている項目はインターネット接続が必要です"
        '
        'cmdInstallManual
        '
        Me.cmdInstallManual.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdInstallManual.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdInstallManual.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdInstallManual.Location = New System.Drawing.Point(107, 255)
        Me.cmdInstallManual.Name = "cmdInstallManual"
        Me.cmdInstallManual.Size = New System.Drawing.Size(400, 50)
        Me.cmdInstallManual.TabIndex = 31
        Me.cmdInstallManual.Text = "インストールマニュアルを読む(PDF)"
        Me.cmdInstallManual.UseVisualStyleBackColor = False
        '
        'cmdEnd
        '
        Me.cmdEnd.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdEnd.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdEnd.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdEnd.Location = New System.Drawing.Point(105, 550)
        Me.cmdEnd.Name = "cmdEnd"
        Me.cmdEnd.Size = New System.Drawing.Size(400, 50)
        Me.cmdEnd.TabIndex = 32
        Me.cmdEnd.Text = "終了"
        Me.cmdEnd.UseVisualStyleBackColor = False
        '
        'frm_000_Index
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 663)
        Me.Controls.Add(Me.cmdEnd)
        Me.Controls.Add(Me.cmdInstallManual)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lkbAdobe)
        Me.Controls.Add(Me.cmdManual2)
        Me.Controls.Add(Me.cmdTrouble)
        Me.Controls.Add(Me.cmdInstall)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdHp)
        Me.Controls.Add(Me.cmdPurchase)
        Me.Controls.Add(Me.cmdManual)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_000_Index"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Speed突破！過去問題集シリーズ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdManual As System.Windows.Forms.Button
    Friend WithEvents cmdPurchase As System.Windows.Forms.Button
    Friend WithEvents cmdHp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdInstall As System.Windows.Forms.Button
    Friend WithEvents cmdTrouble As System.Windows.Forms.Button
    Friend WithEvents cmdManual2 As System.Windows.Forms.Button
    Friend WithEvents lkbAdobe As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdInstallManual As System.Windows.Forms.Button
    Friend WithEvents cmdEnd As System.Windows.Forms.Button
End Class
