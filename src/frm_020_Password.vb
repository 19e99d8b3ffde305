''' <summary>
''' Password screen of a setup wizard, where the user either registers a password or chooses trial
''' use before moving on. Registering checks the password with ID_Check, then writes it and a
''' five-character user ID under a current-user registry key chosen by the password's tenth
''' character, plus a fixed value under a second key. Next and Back store the window position in the
''' shared pLocationX and pLocationY, show another screen, then close this one, which disposes it.
''' </summary>
Public Class frm_020_Password

    'Load
    Private Sub frmPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '初期処理
        lblTitle.Text = "問題集本体パスワードの入力"
        lblMenu2.ForeColor = Color.Red
        ' Next stays disabled until a registration succeeds or trial use is chosen; cmdRegist and
        ' cmdFree are the only handlers that enable it.
        cmdNext.Enabled = False
        lblMsg.Text = ""
    End Sub

    '[次へ]
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' The position is copied before Me.Close, because closing disposes this form.
        pLocationX = Me.Left 'X軸ロケーション保存
        pLocationY = Me.Top 'Y軸ロケーション保存
        Call frm_030_License.Show()
        Me.Close()
    End Sub

    '[前の画面に戻る]
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        pLocationX = Me.Left 'X軸ロケーション保存
        pLocationY = Me.Top 'Y軸ロケーション保存
        Call frm_010_Check.Show()
        Me.Close()
    End Sub

    '[パスワードを登録する]
    Private Sub cmdRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegist.Click

        Dim rkPassword As Microsoft.Win32.RegistryKey '作成するレジストリ
        Dim sKeyName As String = Nothing 'レジストリのキー名
        Dim sUserId As String '登録する製品のユーザーID

        ' Trimming keeps stray spaces around a typed or pasted password from reaching ID_Check or
        ' the registry.
        Dim sPassword As String = txtPassword.Text.Trim

        ' Every attempt starts from a hidden message and disabled Next, so a failed retry cannot
        ' keep an earlier success state.
        lblMsg.Visible = False
        cmdNext.Enabled = False

        'ID_Check関数においてパスワードが正しいか確認する
        If ID_Check(sPassword) = False Then

            lblMsg.Text = "パスワードが間違っています。ご確認ください。"
            lblMsg.Visible = True
        Else
            'パスワードを登録する
            'ユーザーIDをパスワードから取り出す
            sUserId = sPassword.Substring(0, 5)

            '取得したユーザーIDと第9,10桁目に割り当てられている製品コード
            'と一致するソフトがあった場合、セットアップを実行
            Select Case Mid(sPassword, 10, 1)
                ' Mid is 1-based, so this tests the tenth character; a tenth character of "7"
                ' selects the same key as "2".
                Case "1" '社労士過去問題集
                    sKeyName = "Software\VB and VBA Program Settings\" + _
                        "Speed突破！シリーズ_社会保険労務士過去問題集\Settings"
                    '宅建過去問題集
                Case "2", "7"
                    sKeyName = "Software\VB and VBA Program Settings\" + _
                        "Speed突破！シリーズ_宅建過去問題集Premium\Settings"
                    '行政書士過去問題集
                Case "3"
                    sKeyName = "Software\VB and VBA Program Settings\" + _
                        "Speed突破！シリーズ_行政書士過去問題集\Settings"

            End Select

            'レジストリをカレントユーザーの直下に作成
            rkPassword = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(sKeyName)
            'レジストリに値を設定する
            rkPassword.SetValue("PASSWORD", sPassword)
            ' USERID is the first five characters of the password, taken with Substring(0, 5).
            rkPassword.SetValue("USERID", sUserId)


            ''オプション版購入者はパスワードを登録しておく
            sKeyName = "Software\VB and VBA Program Settings\" + _
                        "Speed突破！シリーズ_オプションパック\Settings"
            ' This second key is written on every successful registration, whatever the product
            ' character was.
            rkPassword = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(sKeyName)
            rkPassword.SetValue("OP_PASSWORD", "OPTION_PASSWORD_PLACEHOLDER")

            lblMsg.Text = "登録を完了しました。" + vbCrLf + _
                "「次」をクリックしてインストールを行ってください。"
            lblMsg.Visible = True
            cmdNext.Enabled = True
            ' Once a password is stored, trial use can no longer be chosen.
            cmdFree.Enabled = False

            rkPassword.Close()

        End If


    End Sub

    '[お試し利用する]
    Private Sub cmdFree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFree.Click
        lblMsg.Text = ""
        lblMsg.Text += "お試し利用の場合、機能に制限がございます。" + vbCrLf
        lblMsg.Text += "全機能をご利用になりたい場合は、パスワードをご購入ください。" + vbCrLf
        lblMsg.Text += "お試し利用後にパスワードをご購入いただき、登録することも可能です。" + vbCrLf
        lblMsg.Text += "よろしければ、「次」をクリックしてインストールを行ってください。"
        lblMsg.Visible = True
        cmdNext.Enabled = True

    End Sub

    '[パスワードのご購入はこちら]
    Private Sub lkbPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkbPurchase.LinkClicked
        ' Process.Start hands the address to the shell, which opens the shop page in the default
        ' browser.
        System.Diagnostics.Process.Start("http://www.shop.example/onlineshop/") '宅建ショップページを開く

    End Sub

    'FormClosing
    Private Sub frmPassword_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Disposing here frees each screen as the wizard replaces it with another form.
        Me.Dispose() '開放
    End Sub
End Class
