''' <summary>
''' Shows the license-confirmation step of a wizard at the window position stored in Main and
''' highlights its step label in red. Next and Back each save the current position back to Main,
''' open the following or previous step form, then close this one, which disposes it.
''' </summary>
Public Class frm_030_License

    Private Sub frmLicense_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Location = New Point(Main.pLocationX, Main.pLocationY)
        lblTitle.Text = "使用許諾の確認"
        lblMenu3.ForeColor = Color.Red

    End Sub

    Private Sub cmdNext_Click(sender As Object, e As EventArgs) Handles cmdNext.Click

        Main.pLocationX = Me.Left
        Main.pLocationY = Me.Top

        frm_040_Install.Show()

        Me.Close()
    End Sub

    Private Sub cmdBack_Click(sender As Object, e As EventArgs) Handles cmdBack.Click
        Main.pLocationX = Me.Left
        Main.pLocationY = Me.Top

        frm_020_Password.Show()
        Me.Close()
    End Sub

    Private Sub frmLicense_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
