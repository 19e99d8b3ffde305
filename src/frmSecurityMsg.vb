''' <summary>
''' A message dialog whose button closes it and whose link opens a support FAQ page with the
''' system's default handler. The form disposes itself while closing.
''' </summary>
Public Class frmSecurityMsg
    Private Sub frmSecurityMsg_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Disposing here frees the form's resources on every close, whether by the button or the
        ' window frame.
        Me.Dispose()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmSecurityMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub lkbHp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkbHp.LinkClicked
        Process.Start("http://www.vendor.example/support/faq/")
    End Sub
End Class
