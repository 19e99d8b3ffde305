<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_020_Password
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_020_Password))
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.cmdRegist = New System.Windows.Forms.Button()
        Me.cmdFree = New System.Windows.Forms.Button()
        Me.lblMainMsg = New System.Windows.Forms.Label()
        Me.lblMsg = New System.Windows.Forms.Label()
        Me.lkbPurchase = New System.Windows.Forms.LinkLabel()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SuspendLayout()
        '
        'cmdNext
        '
        Me.cmdNext.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdNext.Enabled = False
        Me.cmdNext.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdNext.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdNext.Location = New System.Drawing.Point(620, 500)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(150, 50)
        Me.cmdNext.TabIndex = 16
        Me.cmdNext.Text = "次へ"
        Me.cmdNext.UseVisualStyleBackColor = False
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Meiryo UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(229, 219)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(311, 35)
        Me.txtPassword.TabIndex = 17
        '
        'cmdRegist
        '
        Me.cmdRegist.BackColor = System.Drawing.Color.OrangeRed
        Me.cmdRegist.Font = New System.Drawing.Font("Meiryo UI", 14.0!)
        Me.cmdRegist.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdRegist.Location = New System.Drawing.Point(550, 211)
        Me.cmdRegist.Name = "cmdRegist"
        Me.cmdRegist.Size = New System.Drawing.Size(211, 50)
        Me.cmdRegist.TabIndex = 19
        Me.cmdRegist.Text = "パスワードを登録する"
        Me.cmdRegist.UseVisualStyleBackColor = False
        '
        'cmdFree
        '
        Me.cmdFree.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdFree.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFree.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdFree.Location = New System.Drawing.Point(225, 294)
        Me.cmdFree.Name = "cmdFree"
        Me.cmdFree.Size = New System.Drawing.Size(311, 50)
        Me.cmdFree.TabIndex = 20
        Me.cmdFree.Text = "お試し利用する(パスワードをお持ちでない方)"
        Me.cmdFree.UseVisualStyleBackColor = False
        '
        'lblMainMsg
        '
        Me.lblMainMsg.AutoSize = True
        Me.lblMainMsg.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMainMsg.Location = New System.Drawing.Point(225, 80)
        Me.lblMainMsg.Name = "lblMainMsg"
        Me.lblMainMsg.Size = New System.Drawing.Size(438, 85)
        Me.lblMainMsg.TabIndex = 21
        Me.lblMainMsg.Text = "パスワードをお持ちの方は入力後「パスワードを登録する」ボタンをクリックしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "パスワードは、ライセンス購入時のメールまた" & _
    "は製品同梱の登録カード記載の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「問題集本体パスワード」をご入力ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "お持ちで" & _
    "ない方はそのまま「お試し利用する」ボタンをクリックしてください。"
        '
        'lblMsg
        '
        Me.lblMsg.AutoSize = True
        Me.lblMsg.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.Red
        Me.lblMsg.Location = New System.Drawing.Point(226, 394)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(421, 76)
        Me.lblMsg.TabIndex = 23
        Me.lblMsg.Text = "お試し利用の場合、機能に制限がございます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全機能をご利用になりたい場合は、パスワードをご購入ください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "お試し利用後" & _
    "にパスワードをご購入いただき、登録することも可能です。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よろしければ、「次」をクリックしてインストール" & _
    "を行ってください。"
        Me.lblMsg.Visible = False
        '
        'lkbPurchase
        '
        Me.lkbPurchase.AutoSize = True
        Me.lkbPurchase.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lkbPurchase.Location = New System.Drawing.Point(226, 351)
        Me.lkbPurchase.Name = "lkbPurchase"
        Me.lkbPurchase.Size = New System.Drawing.Size(176, 20)
        Me.lkbPurchase.TabIndex = 24
        Me.lkbPurchase.TabStop = True
        Me.lkbPurchase.Text = "パスワードのご購入はこちら"
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.SystemColors.HotTrack
        Me.cmdBack.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdBack.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmdBack.Location = New System.Drawing.Point(225, 500)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(150, 50)
        Me.cmdBack.TabIndex = 25
        Me.cmdBack.Text = "前の画面に戻る"
        Me.cmdBack.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Meiryo UI", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(216, 188)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(559, 84)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "問題集本体パスワード"
        '
        'frm_020_Password
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.lkbPurchase)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.lblMainMsg)
        Me.Controls.Add(Me.cmdFree)
        Me.Controls.Add(Me.cmdRegist)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm_020_Password"
        Me.Text = "パスワードの入力"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.cmdNext, 0)
        Me.Controls.SetChildIndex(Me.txtPassword, 0)
        Me.Controls.SetChildIndex(Me.cmdRegist, 0)
        Me.Controls.SetChildIndex(Me.cmdFree, 0)
        Me.Controls.SetChildIndex(Me.lblMainMsg, 0)
        Me.Controls.SetChildIndex(Me.lblMsg, 0)
        Me.Controls.SetChildIndex(Me.lkbPurchase, 0)
        Me.Controls.SetChildIndex(Me.cmdBack, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents cmdRegist As System.Windows.Forms.Button
    Friend WithEvents cmdFree As System.Windows.Forms.Button
    Friend WithEvents lblMainMsg As System.Windows.Forms.Label
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents lkbPurchase As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
