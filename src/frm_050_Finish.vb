''' <summary>
''' Shows the closing step at the shared Main.pLocationX/pLocationY position with lblMenu5 in red.
''' The title and message are set only when Main.successF is True. If chkNetwork returns True, the
''' install is reported done and cmdInstallData is hidden. Otherwise the user is told to install the
''' question data, and that button is shown; it starts dat\install_files.exe under pCurrentDir. When
''' successF is False the labels are left as they were. cmdClose closes the form, then End stops the
''' whole application. Closing also closes frm_000_Index before this form is disposed. The link
''' label opens a purchase web page.
''' </summary>
Public Class frm_050_Finish

    Private Sub frmFinish_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(Main.pLocationX, Main.pLocationY)
        lblMenu5.ForeColor = Color.Red

        If Main.successF = True Then
            If chkNetwork() = True Then
                ' インターネット接続できる
                Me.lblTitle.Text = "インストール完了"
                Me.lblMainMsg.Text = ""
                Me.lblMainMsg.Text = "スタートメニューよりソフトを起動してご利用ください"
                cmdInstallData.Visible = False
            Else
                ' インターネット接続できない
                Me.lblTitle.Text = "問題データのインストール"
                Me.lblMainMsg.Text = ""
                Me.lblMainMsg.Text += "引き続き問題データをインストールします。" + vbCrLf
                Me.lblMainMsg.Text += "「問題データのインストール」ボタンをクリックしてください。"
                Me.lblMainMsg.Text += vbCrLf
                Me.lblMainMsg.Text += "「問題データインストールプログラム」が自動起動しますので、" + vbCrLf
                Me.lblMainMsg.Text += "画面の指示に従ってインストールをお願いいたします。" + vbCrLf
                Me.lblMainMsg.Text += vbCrLf
                Me.lblMainMsg.Text += "問題データのインストールが完了したら全て完了です。" + vbCrLf
                Me.lblMainMsg.Text += "スタートメニューよりソフトを起動してご利用ください" + vbCrLf
                cmdInstallData.Visible = True
            End If
        Else
            ' 異常終了
        End If

    End Sub


    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' 終了
        Me.Close()
        End
    End Sub


    Private Sub cmdInstallData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInstallData.Click
        ' 問題データをインストール
        Process.Start(pCurrentDir + "\dat\install_files.exe")
    End Sub

    Private Sub lkbPurchase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkbPurchase.LinkClicked
        ' 購入ページへ
        Process.Start("http://www.shop.example/onlineshop/")
    End Sub

    Private Sub frm_050_Finish_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frm_000_Index.Close()
        Me.Dispose()
    End Sub
End Class
