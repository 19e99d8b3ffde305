''' <summary>
''' Drives each wizard form through its default instance on the shared STA thread via Ui.Run,
''' clicking buttons with PerformClick and checking labels, Main fields and which forms are open.
''' Every class inherits WizardTest, so Main fields are reset, the network stays off unless a test
''' calls Online, and forms left open are disposed afterwards. The install tests use Pump to let
''' background work run until cmdInstall is enabled again.
''' </summary>
Public Class IndexTests
    Inherits WizardTest

    <Fact>
    Public Sub InstallSavesPositionHidesIndexAndShowsStep1()
        Ui.Run(Sub()
                   ' DefaultForms returns My.Forms, the same instance the program reaches by the
                   ' bare class name.
                   Dim index As frm_000_Index = DefaultForms.frm_000_Index
                   index.Show()
                   ' Moved after Show to 321,123, unlike WizardTest's 200,100, so the asserts
                   ' prove the click saved the current position.
                   index.Location = New Drawing.Point(321, 123)
                   index.cmdInstall.PerformClick()
                   Assert.Equal(321, Main.pLocationX)
                   Assert.Equal(123, Main.pLocationY)
                   Assert.False(index.Visible)
                   Assert.True(Open(Of frm_010_Check)().Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ManualOpensFromTheDisc()
        Ui.Run(Sub()
                   Dim index As frm_000_Index = DefaultForms.frm_000_Index
                   index.Show()
                   index.cmdManual.PerformClick()
                   Assert.True(index.Visible)
               End Sub)
    End Sub
End Class

Public Class CheckTests
    Inherits WizardTest

    <Theory>
    <InlineData(False, "ディスク")>
    <InlineData(True, "ダウンロード")>
    Public Sub NetworkChoosesTheSetupSource(network As Boolean, says As String)
        ' Set before the first Show because Load reads pNetwork only once.
        Main.pNetwork = network
        Ui.Run(Sub()
                   Dim check As frm_010_Check = DefaultForms.frm_010_Check
                   check.Show()
                   Assert.Equal(If(network, Main.pDownInstallFN, Main.pLocalInstallFN), Main.pInstallFN)
                   Assert.Contains(says, check.lblMainMsg.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub NextShowsPasswordStep()
        Ui.Run(Sub()
                   Dim check As frm_010_Check = DefaultForms.frm_010_Check
                   check.Show()
                   check.cmdNext.PerformClick()
                   ' Next calls Close, and the FormClosing handler disposes the form.
                   Assert.True(check.IsDisposed)
                   Assert.True(Open(Of frm_020_Password)().Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackShowsIndexAgain()
        Ui.Run(Sub()
                   DefaultForms.frm_000_Index.Show()
                   DefaultForms.frm_000_Index.cmdInstall.PerformClick()
                   ' Back saves the position, shows the index again and closes Check, so Open
                   ' finds no Check form.
                   DefaultForms.frm_010_Check.cmdBack.PerformClick()
                   Assert.True(DefaultForms.frm_000_Index.Visible)
                   Assert.Null(Open(Of frm_010_Check)())
               End Sub)
    End Sub

    <Fact>
    Public Sub SecurityNotesOpenAsDialogAndAgreeClosesThem()
        Ui.Run(Sub()
                   Dim check As frm_010_Check = DefaultForms.frm_010_Check
                   check.Show()
                   Dim shown As String = Nothing
                   Dim modal As Boolean
                   ' ShowDialog blocks inside its own message loop, so this timer, started before
                   ' the click, has to find the dialog, record its text and Modal, and click
                   ' close, or PerformClick would never return.
                   Dim timer As New Timer With {.Interval = 50}
                   AddHandler timer.Tick, Sub()
                                              Dim notes As frmSecurityMsg = Open(Of frmSecurityMsg)()
                                              ' Ticks before the dialog is visible return and
                                              ' retry 50 ms later.
                                              If notes Is Nothing OrElse Not notes.Visible Then Return
                                              timer.Stop()
                                              shown = notes.txtMsg.Text
                                              modal = notes.Modal
                                              notes.cmdClose.PerformClick()
                                          End Sub
                   timer.Start()
                   check.cmdSecurity.PerformClick()
                   timer.Dispose()
                   Assert.True(modal)
                   Assert.Contains("セキュリティソフト", shown)
                   ' Closing the dialog removes it from Application.OpenForms.
                   Assert.Null(Open(Of frmSecurityMsg)())
               End Sub)
    End Sub
End Class

Public Class PasswordTests
    Inherits WizardTest

    <Theory>
    <InlineData("12345")>
    <InlineData("")>
    Public Sub WrongPasswordIsRefused(password As String)
        Ui.Run(Sub()
                   Dim step2 As frm_020_Password = DefaultForms.frm_020_Password
                   step2.Show()
                   step2.txtPassword.Text = password
                   step2.cmdRegist.PerformClick()
                   Assert.Equal("パスワードが間違っています。ご確認ください。", step2.lblMsg.Text)
                   Assert.True(step2.lblMsg.Visible)
                   Assert.False(step2.cmdNext.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrialShowsMessageAndEnablesNext()
        Ui.Run(Sub()
                   Dim step2 As frm_020_Password = DefaultForms.frm_020_Password
                   step2.Show()
                   ' The trial button shows its notice and enables Next without any password.
                   step2.cmdFree.PerformClick()
                   Assert.StartsWith("お試し利用の場合、機能に制限がございます。", step2.lblMsg.Text)
                   Assert.True(step2.cmdNext.Enabled)
               End Sub)
    End Sub
End Class

Public Class LicenseTests
    Inherits WizardTest

    <Fact>
    Public Sub ShowsAgreementAndNextShowsInstallStep()
        Ui.Run(Sub()
                   Dim step3 As frm_030_License = DefaultForms.frm_030_License
                   step3.Show()
                   Assert.Contains("「次へ」をクリックすると", step3.Label1.Text)
                   step3.cmdNext.PerformClick()
                   Assert.True(Open(Of frm_040_Install)().Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub BackShowsPasswordStep()
        Ui.Run(Sub()
                   Dim step3 As frm_030_License = DefaultForms.frm_030_License
                   step3.Show()
                   step3.cmdBack.PerformClick()
                   Assert.True(Open(Of frm_020_Password)().Visible)
               End Sub)
    End Sub
End Class

Public Class InstallTests
    Inherits WizardTest

    ''' <summary>
    ''' Install and Cancel must be visible only after Attention is clicked; the function returns
    ''' right after the Install click while the work goes on.
    ''' </summary>
    Private Shared Function StartInstall() As frm_040_Install
        Dim step4 As frm_040_Install = DefaultForms.frm_040_Install
        step4.Show()
        step4.cmdAttention.PerformClick()
        Assert.True(step4.cmdInstall.Visible)
        Assert.True(step4.cmdCancel.Visible)
        step4.cmdInstall.PerformClick()
        Return step4
    End Function

    <Fact>
    Public Sub InstallDownloadsAndStartsSetupThenEnablesNext()
        Dim setup As String = IO.Path.Combine(StubsDir(), "bin", "setup.exe")
        Dim target As String = IO.Path.Combine(IO.Path.GetTempPath(), "cai.exe")
        ' Deleted first, so the byte comparison at the end proves this run wrote cai.exe.
        IO.File.Delete(target)
        ' A local file path, yet the test expects the download message and its bytes in the temp
        ' cai.exe.
        Main.pInstallFN = setup
        Ui.Run(Sub()
                   Dim step4 As frm_040_Install = StartInstall()
                   ' Pump runs DoEvents for up to 30 seconds until cmdInstall is enabled again,
                   ' the sign that the attempt ended.
                   Pump(Function() step4.cmdInstall.Enabled)
                   Assert.Equal("ダウンロードが完了しました。インストールを開始します。", step4.lblProgress.Text)
                   Assert.True(Main.successF)
                   Assert.True(step4.cmdNext.Enabled)
               End Sub)
        ' Compared after Ui.Run returns, once the form work is done.
        Assert.Equal(IO.File.ReadAllBytes(setup), IO.File.ReadAllBytes(target))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub SetupThatIsNotFetchedShowsErrorAndStartsNothing(network As Boolean)
        ' Offline the path names a file that does not exist; online the local proxy answers 200
        ' with an empty body.
        Main.pInstallFN = If(network, Main.pDownInstallFN, IO.Path.Combine(StubsDir(), "bin", "missing.exe"))
        ' A plain HTTP answer, not the vendor's site over TLS.
        If network Then Online("200 OK")
        Ui.Run(Sub()
                   Dim step4 As frm_040_Install = StartInstall()
                   Pump(Function() step4.cmdInstall.Enabled)
                   Assert.StartsWith("エラー:", step4.lblProgress.Text)
                   Assert.False(Main.successF)
                   Assert.False(step4.cmdNext.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelDuringDownload()
        ' With hold, the proxy announces 1000000 bytes and sends only "MZ", so the download stays
        ' in progress until canceled.
        Online("200 OK", hold:=True)
        Main.pInstallFN = Main.pDownInstallFN
        Ui.Run(Sub()
                   Dim step4 As frm_040_Install = StartInstall()
                   ' Clicked right after Install, while the download is still waiting for the rest
                   ' of the body.
                   step4.cmdCancel.PerformClick()
                   Pump(Function() step4.cmdInstall.Enabled)
                   Assert.Equal("キャンセルされました。", step4.lblProgress.Text)
                   Assert.False(step4.cmdNext.Enabled)
               End Sub)
    End Sub
End Class

Public Class FinishTests
    Inherits WizardTest

    <Fact>
    Public Sub WithoutSuccessDesignerMessageStays()
        Ui.Run(Sub()
                   Dim step5 As frm_050_Finish = DefaultForms.frm_050_Finish
                   step5.Show()
                   ' With successF False, as WizardTest resets it, the designer's title, message
                   ' and data button stay unchanged.
                   Assert.Equal("メニュータイトル", step5.lblTitle.Text)
                   Assert.StartsWith("引き続き問題データをインストールします。", step5.lblMainMsg.Text)
                   Assert.True(step5.cmdInstallData.Visible)
               End Sub)
    End Sub

    <Theory>
    <InlineData(False, "問題データのインストール")>
    <InlineData(True, "インストール完了")>
    Public Sub SuccessMessageFollowsNetwork(network As Boolean, title As String)
        ' With success, the network answer decides: online gives the completion title and hides
        ' the data button, offline keeps the button.
        Main.successF = True
        If network Then Online("200 OK")
        Ui.Run(Sub()
                   Dim step5 As frm_050_Finish = DefaultForms.frm_050_Finish
                   step5.Show()
                   Assert.Equal(title, step5.lblTitle.Text)
                   Assert.Equal(Not network, step5.cmdInstallData.Visible)
               End Sub)
    End Sub
End Class

Public Class Form1Tests
    Inherits WizardTest

    <Fact>
    Public Sub ReadPutsSavedPasswordIntoTextBox()
        ' The registry path where VB's GetSetting and SaveSetting keep values, under this
        ' application's name and the Settings section.
        Dim keyName As String = "Software\VB and VBA Program Settings\Speed突破！シリーズ_社会保険労務士過去問題集\Settings"
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(keyName)
            key.SetValue("PASSWORD", "saved value")
        End Using
        Try
            Ui.Run(Sub()
                       Dim form As Form1 = DefaultForms.Form1
                       form.Show()
                       form.Button4.PerformClick()
                       Assert.Equal("saved value", form.TextBox1.Text)
                   End Sub)
        Finally
            ' Runs even when the assert fails, so the test value never stays in the user's
            ' registry.
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(keyName)
        End Try
    End Sub
End Class
