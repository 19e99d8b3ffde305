''' <summary>
''' Start-up menu window: on load it centres itself and runs a network check, and its buttons either
''' open web pages and PDF manuals through the shell, move on to the check form, or end the program.
''' Before showing frm_010_Check it records its own screen position in the shared pLocationX and
''' pLocationY.
''' </summary>
Public Class frm_000_Index

    Private Sub frmIndex_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.StartPosition = FormStartPosition.CenterScreen

        FunctionAS.chkNetwork()

    End Sub

    Private Sub cmdInstall_Click(sender As System.Object, e As System.EventArgs) Handles cmdInstall.Click

        ' Saved before Hide, so the values are where the user last left this window.
        pLocationX = Me.Left
        pLocationY = Me.Top

        frm_010_Check.Show()
        ' Hide rather than Close keeps this form alive; closing it would run the FormClosing
        ' handler, which disposes it.
        Me.Hide()

    End Sub

    Private Sub cmdPurchase_Click(sender As System.Object, e As System.EventArgs) Handles cmdPurchase.Click
        System.Diagnostics.Process.Start("http://www.vendor-site.example/onlineshop/")

    End Sub

    Private Sub cmdManual_Click(sender As System.Object, e As System.EventArgs) Handles cmdManual.Click

        ' Process.Start with a file path opens the PDF in whatever program is associated with that
        ' file type.
        Dim fName As String = pCurrentDir & "\マニュアル(一般編).pdf"

        System.Diagnostics.Process.Start(fName)

    End Sub

    Private Sub cmdManual2_Click(sender As System.Object, e As System.EventArgs) Handles cmdManual2.Click

        Dim fName As String = pCurrentDir & "\マニュアル(利用法編).pdf"

        System.Diagnostics.Process.Start(fName)

    End Sub

    Private Sub cmdTrouble_Click(sender As System.Object, e As System.EventArgs) Handles cmdTrouble.Click
        System.Diagnostics.Process.Start("http://www.vendor-site.example/support/faq/")

    End Sub

    Private Sub cmdHp_Click(sender As System.Object, e As System.EventArgs) Handles cmdHp.Click
        System.Diagnostics.Process.Start("http://www.vendor-site.example/")

    End Sub

    Private Sub lkbAdobe_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkbAdobe.LinkClicked
        System.Diagnostics.Process.Start("https://get.adobe.com/jp/reader/")
    End Sub

    Private Sub frmIndex_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    Private Sub cmdInstallManual_Click(sender As System.Object, e As System.EventArgs) Handles cmdInstallManual.Click

        Dim fName As String = pCurrentDir & "\マニュアル(インストール編).pdf"

        System.Diagnostics.Process.Start(fName)

    End Sub

    ''' <summary>
    ''' End stops the program at once, without raising closing events on any open form.
    ''' </summary>
    Private Sub cmdEnd_Click(sender As System.Object, e As System.EventArgs) Handles cmdEnd.Click
        End
    End Sub

End Class
