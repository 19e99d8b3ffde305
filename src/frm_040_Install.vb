Imports System.Net

Public Class frm_040_Install

    ''' <summary>
    ''' Created on the first Install click and reused for later attempts, so the two event handlers
    ''' are attached only once.
    ''' </summary>
    Dim downloadClient As WebClient = Nothing


    Private Sub frmInstall_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '初期処理
        Me.Location = New Point(Main.pLocationX, Main.pLocationY)
        lblTitle.Text = "インストール"
        lblMenu4.ForeColor = Color.Red

        ' Next stays disabled and successF stays False until a download completes without error or
        ' cancellation.
        cmdCancel.Enabled = False
        cmdInstall.Enabled = True
        cmdNext.Enabled = False

        lblProgress.Text = ""

        Main.successF = False

    End Sub

    Private Sub cmdNext_Click(sender As Object, e As EventArgs) Handles cmdNext.Click

        ' The saved position lets the next form open where this one stood.
        Main.pLocationX = Me.Left
        Main.pLocationY = Me.Top

        frm_050_Finish.Show()

        Me.Close()
    End Sub
    Private Sub cmdBack_Click(sender As Object, e As EventArgs) Handles cmdBack.Click
        Main.pLocationX = Me.Left
        Main.pLocationY = Me.Top

        frm_030_License.Show()
        Me.Close()
    End Sub

    Private Sub cmdInstall_Click(sender As Object, e As EventArgs) Handles cmdInstall.Click
        cmdCancel.Enabled = True
        cmdInstall.Enabled = False


        ' execInstall launches this same path, so the two must stay in step.
        Dim localFile As String = Main.pTempDir + "\cai.exe"

        Dim webFile As New System.Uri(Main.pInstallFN)
        If downloadClient Is Nothing Then

            downloadClient = New WebClient
            AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted

        End If
        ' Returns at once; progress and the outcome arrive through the two handlers attached
        ' above.
        downloadClient.DownloadFileAsync(webFile, localFile)
    End Sub

    Private Sub downloadClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)

        ' Sizes are bytes divided by 1024 twice, so 5,242,880 bytes shows as 5.0 Mbyte.
        lblProgress.Text = String.Format("{0}% ({1}Mbyte 中 {2}Mbyte) ダウンロードが終了しました。" _
                                         , e.ProgressPercentage, Format(e.TotalBytesToReceive / 1024 / 1024, "0.0") _
                                         , Format(e.BytesReceived / 1024 / 1024, "0.0"))
    End Sub

    ''' <summary>
    ''' Runs once per download attempt, whether it finished, failed or was cancelled. Only the
    ''' success branch launches the installer and enables Next, while Install is re-enabled in every
    ''' case so the user can retry.
    ''' </summary>
    Private Sub downloadClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        '処理を通知する。

        If e.Cancelled Then
            lblProgress.Text = "キャンセルされました。"
        ElseIf Not e.Error Is Nothing Then
            lblProgress.Text = String.Format("エラー:{0}", e.Error.Message)
        Else
            lblProgress.Text = String.Format("ダウンロードが完了しました。インストールを開始します。")
            execInstall()
            Main.successF = True
            cmdNext.Enabled = True
        End If

        cmdInstall.Enabled = True
        cmdCancel.Enabled = False
    End Sub

    'ダウンロードのキャンセル
    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' The cancellation then reaches the completion handler, which takes its Cancelled branch.
        If Not downloadClient Is Nothing Then downloadClient.CancelAsync()

    End Sub

    Public Sub execInstall()
        ' Starts the downloaded installer as a separate process without waiting for it, so
        ' successF is set as soon as the launch call returns.
        System.Diagnostics.Process.Start(Main.pTempDir + "\cai.exe")

    End Sub


    Private Sub frmInstall_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not downloadClient Is Nothing Then
            RemoveHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            RemoveHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
            ' Handlers are removed before cancelling, so the resulting completion event no longer
            ' calls this form's methods once it is disposed.
            downloadClient.CancelAsync()
        End If
        Me.Dispose()

    End Sub

    Private Sub cmdAttention_Click(sender As Object, e As EventArgs) Handles cmdAttention.Click
        Dim path As String = Main.pCurrentDir + "\html\install.html"
        ' Opens the local install notes page with its associated program, then makes the Install
        ' and Cancel buttons visible.
        System.Diagnostics.Process.Start(path)

        cmdInstall.Visible = True
        cmdCancel.Visible = True

    End Sub

    Private Sub ToolTip1_Popup(sender As Object, e As PopupEventArgs) Handles ToolTip1.Popup

    End Sub
End Class
