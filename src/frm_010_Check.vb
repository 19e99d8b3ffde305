''' <summary>
''' Second wizard step: on load it picks the setup source from Main.pNetwork, stores the download or
''' local setup path in Main.pInstallFN for later steps and shows a matching message. Next and Back
''' save the window position in Main.pLocationX/Y, show the next or previous form there and close
''' this one, and closing disposes the form.
''' </summary>
Public Class frm_010_Check

    Private Sub frmCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Puts the window where the previous step left its own, so the steps appear to stay in one
        ' place.
        Me.Location = New Point(Main.pLocationX, Main.pLocationY)
        lblTitle.Text = "動作環境の確認"
        lblMenu1.ForeColor = Color.Red

        ' インターネット接続可能ならダウンロード、不可ならディスクからインストール
        If Main.pNetwork = True Then
            Main.pInstallFN = Main.pDownInstallFN
            lblMainMsg.Text = "インターネットに接続されています。" + vbCrLf + _
                "最新のセットアップをダウンロードしてインストールします。"
        Else
            Main.pInstallFN = Main.pLocalInstallFN
            lblMainMsg.Text = "インターネットに接続されていません。" + vbCrLf + _
                "ディスクのセットアップからインストールします。"
        End If

    End Sub

    Private Sub cmdSecurity_Click(sender As Object, e As EventArgs) Handles cmdSecurity.Click
        ' 閉じると破棄されるので毎回新しく作る
        Dim frm As New frmSecurityMsg
        frm.ShowDialog()
    End Sub

    Private Sub cmdNext_Click(sender As Object, e As EventArgs) Handles cmdNext.Click

        Main.pLocationX = Me.Left
        Main.pLocationY = Me.Top

        frm_020_Password.Show()
        Me.Close()
    End Sub

    Private Sub cmdBack_Click(sender As Object, e As EventArgs) Handles cmdBack.Click
        Main.pLocationX = Me.Left
        Main.pLocationY = Me.Top

        frm_000_Index.Show()
        Me.Close()
    End Sub

    Private Sub frmCheck_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' After disposal, the next use of the default instance gets a fresh form, so Load runs
        ' again.
        Me.Dispose()
    End Sub
End Class
