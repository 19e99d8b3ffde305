<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlMenu = New System.Windows.Forms.Panel()
        Me.lblMenu5 = New System.Windows.Forms.Label()
        Me.lblMenu4 = New System.Windows.Forms.Label()
        Me.lblMenu3 = New System.Windows.Forms.Label()
        Me.lblMenu2 = New System.Windows.Forms.Label()
        Me.lblMenu1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.pnlMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMenu
        '
        Me.pnlMenu.BackColor = System.Drawing.SystemColors.Window
        Me.pnlMenu.Controls.Add(Me.lblMenu5)
        Me.pnlMenu.Controls.Add(Me.lblMenu4)
        Me.pnlMenu.Controls.Add(Me.lblMenu3)
        Me.pnlMenu.Controls.Add(Me.lblMenu2)
        Me.pnlMenu.Controls.Add(Me.lblMenu1)
        Me.pnlMenu.Location = New System.Drawing.Point(0, 0)
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Size = New System.Drawing.Size(210, 565)
        Me.pnlMenu.TabIndex = 10
        '
        'lblMenu5
        '
        Me.lblMenu5.AutoSize = True
        Me.lblMenu5.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMenu5.Location = New System.Drawing.Point(2, 324)
        Me.lblMenu5.Name = "lblMenu5"
        Me.lblMenu5.Size = New System.Drawing.Size(73, 20)
        Me.lblMenu5.TabIndex = 4
        Me.lblMenu5.Text = "５）完了"
        '
        'lblMenu4
        '
        Me.lblMenu4.AutoSize = True
        Me.lblMenu4.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMenu4.Location = New System.Drawing.Point(2, 262)
        Me.lblMenu4.Name = "lblMenu4"
        Me.lblMenu4.Size = New System.Drawing.Size(114, 20)
        Me.lblMenu4.TabIndex = 3
        Me.lblMenu4.Text = "４）インストール"
        '
        'lblMenu3
        '
        Me.lblMenu3.AutoSize = True
        Me.lblMenu3.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMenu3.Location = New System.Drawing.Point(2, 200)
        Me.lblMenu3.Name = "lblMenu3"
        Me.lblMenu3.Size = New System.Drawing.Size(150, 20)
        Me.lblMenu3.TabIndex = 2
        Me.lblMenu3.Text = "３）使用許諾の確認"
        '
        'lblMenu2
        '
        Me.lblMenu2.AutoSize = True
        Me.lblMenu2.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMenu2.Location = New System.Drawing.Point(2, 138)
        Me.lblMenu2.Name = "lblMenu2"
        Me.lblMenu2.Size = New System.Drawing.Size(148, 20)
        Me.lblMenu2.TabIndex = 1
        Me.lblMenu2.Text = "２）パスワードの入力"
        '
        'lblMenu1
        '
        Me.lblMenu1.AutoSize = True
        Me.lblMenu1.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMenu1.Location = New System.Drawing.Point(2, 76)
        Me.lblMenu1.Name = "lblMenu1"
        Me.lblMenu1.Size = New System.Drawing.Size(150, 20)
        Me.lblMenu1.TabIndex = 0
        Me.lblMenu1.Text = "１）動作環境の確認"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Location = New System.Drawing.Point(530, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(242, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Speed突破！過去問題集シリーズ"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Meiryo UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.lblTitle.Location = New System.Drawing.Point(220, 40)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(166, 30)
        Me.lblTitle.TabIndex = 12
        Me.lblTitle.Text = "メニュータイトル"
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pnlMenu)
        Me.Name = "frmMenu"
        Me.Text = "frmMenu"
        Me.pnlMenu.ResumeLayout(False)
        Me.pnlMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlMenu As System.Windows.Forms.Panel
    Friend WithEvents lblMenu5 As System.Windows.Forms.Label
    Friend WithEvents lblMenu4 As System.Windows.Forms.Label
    Friend WithEvents lblMenu3 As System.Windows.Forms.Label
    Friend WithEvents lblMenu2 As System.Windows.Forms.Label
    Friend WithEvents lblMenu1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
End Class
