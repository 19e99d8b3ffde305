Imports System.Net
Imports Microsoft.Win32

Public Class Form1

    Dim downloadClient As WebClient = Nothing
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fileName As String = "C:\tmp\cai.exe"
        Dim uri As Uri = New Uri("https://downloads.example/bin/cai840.exe")

        Button1.Enabled = False
        Button2.Enabled = True

        If downloadClient Is Nothing Then
            downloadClient = New WebClient

            AddHandler downloadClient.DownloadProgressChanged, AddressOf downloadClient_DownloadProgressChanged
            AddHandler downloadClient.DownloadFileCompleted, AddressOf downloadClient_DownloadFileCompleted
        End If
        downloadClient.DownloadFileAsync(uri, fileName)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not downloadClient Is Nothing Then
            downloadClient.CancelAsync()
        End If
    End Sub

    Private Sub downloadClient_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        Label1.Text = String.Format("{0}% ({1}byte 中 {2}byte) ダウンロードが終了しました。", e.ProgressPercentage, e.TotalBytesToReceive, e.BytesReceived)
    End Sub

    Private Sub downloadClient_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        If e.Cancelled Then
            Label2.Text = "キャンセルされました。"
        ElseIf Not e.Error Is Nothing Then
            Label2.Text = String.Format("エラー:{0}", e.Error.Message)
        Else
            Label2.Text = String.Format("ダウンロードが完了しました。")
            execInstall()
        End If

        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    Public Sub execInstall()
        System.Diagnostics.Process.Start("C:\tmp\cai.exe")
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        ' レジストリ値を読み込みたいレジストリのキーURL(レジストリへの　パス)とキーの値(キー)を指定
        Dim _USER_KEY As String = "Software\VB and VBA Program Settings\Speed突破！シリーズ_社会保険労務士過去問題集\Settings"
        Dim _USER_KEY_VALUE As String = "PASSWORD"


        Dim password As String                                          'パスワードをロード

        ' レジストリの値の読み込み
        Try
            Dim _USER_REGKEY As RegistryKey = Registry.CurrentUser.OpenSubKey(_USER_KEY)

            ' キーの値の読み込み
            password = CStr(_USER_REGKEY.GetValue(_USER_KEY_VALUE))

            ' キーを閉じる
            _USER_REGKEY.Close()

            TextBox1.Text = password
        Catch errNullRef As NullReferenceException
            Console.WriteLine("レジストリ［" + _USER_KEY + "］の［" + _USER_KEY_VALUE + "］がありません！")
        End Try


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim plate As String                                                 'プレート
        Dim id As String                                                             'id  
        Dim subKey As String
        Dim AccessID As String

        id = TextBox1.Text.Trim()
        AccessID = Mid(id, 1, 5)
        plate = Mid(id, 10, 1)
        subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_社会保険労務士過去問題集\Settings"

        If ID_Check(id) = False Then
            TextBox1.Text = ""
            Label2.Text = "番号が違います！"
        Else
            Select Case plate
                Case "1"                                                                            '1:社会保険労務士2:宅建3:行政書士

                    subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_社会保険労務士過去問題集\Settings"
                Case "2", "7"
                    subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_宅建過去問題集Premium\Settings"
                Case "3"
                    subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_行政書士過去問題集\Settings"
            End Select

            Try
                Dim _USER_REGKEY As RegistryKey = Registry.CurrentUser.OpenSubKey(subKey, True)
                _USER_REGKEY.SetValue("PASSWORD", id)
                _USER_REGKEY.SetValue("USERID", AccessID)

                _USER_REGKEY.Close()
                Console.WriteLine(Location)
            Catch exp As Exception
                Console.WriteLine(exp.Message)
            End Try


        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim RegKey As RegistryKey                                ' レジストリキー（マシン名プロダクト名バージョン設定）       
        Dim plate As String                                                 'プレート
        Dim id As String                                                             'id
        Dim subKey As String
        Dim AccessID As String

        id = TextBox1.Text.Trim()
        AccessID = Mid(id, 1, 5)
        plate = Mid(id, 10, 1)

        If ID_Check(id) = False Then
            TextBox1.Text = ""
            Label2.Text = "番号が違います！"
            Exit Sub
        End If


        '新科目の設定
        Select Case plate
            Case "1"                                                                            '1:社会保険労務士2:宅建3:行政書士

                subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_社会保険労務士過去問題集\Settings"
            Case "2", "7"
                subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_宅建過去問題集Premium\Settings"
            Case "3"
                subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_行政書士過去問題集\Settings"
        End Select

        RegKey = Registry.CurrentUser.CreateSubKey(subKey)      '書き込み用レジストリキーを作成

        ' キーの書き込み
        RegKey.SetValue("PASSWORD", id)             'キーの追加
        RegKey.SetValue("USERID", AccessID)

        'オプションキー
        subKey = "Software\VB and VBA Program Settings\Speed突破！シリーズ_オプションパック\Settings"
        RegKey = Registry.CurrentUser.CreateSubKey(subKey)      '書き込み用レジストリキーを作成
        RegKey.SetValue("OP_PASSWORD", "004675009055") 'キーの追加

        RegKey.Close()

    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim INSTALL_File As String

        INSTALL_File = pCurrentDir & "\html\install.html"
        wb1.Navigate(INSTALL_File)
    End Sub

End Class
