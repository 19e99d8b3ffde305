<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_050_Finish
    Inherits frmMenu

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_050_Finish))
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lkbPurchase = New System.Windows.Forms.LinkLabel
        Me.lblMainMsg = New System.Windows.Forms.Label
        Me.cmdInstallData = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdClose.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdClose.Location = New System.Drawing.Point(620, 500)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(150, 50)
        Me.cmdClose.TabIndex = 19
        Me.cmdClose.Text = "閉じる"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'lkbPurchase
        '
        Me.lkbPurchase.AutoSize = True
        Me.lkbPurchase.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lkbPurchase.Location = New System.Drawing.Point(226, 520)
        Me.lkbPurchase.Name = "lkbPurchase"
        Me.lkbPurchase.Size = New System.Drawing.Size(176, 20)
        Me.lkbPurchase.TabIndex = 25
        Me.lkbPurchase.TabStop = True
        Me.lkbPurchase.Text = "パスワードのご購入はこちら"
        '
        'lblMainMsg
        '
        Me.lblMainMsg.AutoSize = True
        Me.lblMainMsg.Font = New System.Drawing.Font("Meiryo UI", 12.0!)
        Me.lblMainMsg.Location = New System.Drawing.Point(225, 100)
        Me.lblMainMsg.Name = "lblMainMsg"
        Me.lblMainMsg.Size = New System.Drawing.Size(379, 160)
        Me.lblMainMsg.TabIndex = 26
        Me.lblMainMsg.Text = "引き続き問題データをインストールします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「問題データのインストール」ボタンをクリックしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「問題データインストールプログラム」が自動起動しますので、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "画面の指示に従ってインストールをお願いいたします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "問題データのインストールが完了したら全て完了です。" & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "スタートメニューよりソフトを起動してご利用ください"
        '
        'cmdInstallData
        '
        Me.cmdInstallData.BackColor = System.Drawing.Color.OrangeRed
        Me.cmdInstallData.Font = New System.Drawing.Font("Meiryo UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdInstallData.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdInstallData.Location = New System.Drawing.Point(230, 279)
        Me.cmdInstallData.Name = "cmdInstallData"
        Me.cmdInstallData.Size = New System.Drawing.Size(271, 50)
        Me.cmdInstallData.TabIndex = 30
        Me.cmdInstallData.Text = "問題データのインストール"
        Me.cmdInstallData.UseVisualStyleBackColor = False
        '
        'frm_050_Finish
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdInstallData)
        Me.Controls.Add(Me.lblMainMsg)
        Me.Controls.Add(Me.lkbPurchase)
        Me.Controls.Add(Me.cmdClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_050_Finish"
        Me.Text = "インストール完了"
        Me.Controls.SetChildIndex(Me.cmdClose, 0)
        Me.Controls.SetChildIndex(Me.lkbPurchase, 0)
        Me.Controls.SetChildIndex(Me.lblMainMsg, 0)
        Me.Controls.SetChildIndex(Me.cmdInstallData, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lkbPurchase As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMainMsg As System.Windows.Forms.Label
    Friend WithEvents cmdInstallData As System.Windows.Forms.Button
End Class
