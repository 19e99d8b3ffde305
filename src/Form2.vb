Public Class Form2

    Private WithEvents WebBrowser As New ExWebBrowser

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' WebBrowser を作成
        WebBrowser.Dock = DockStyle.Fill
        Me.Controls.Add(WebBrowser)

        ' ホーム画面を表示
        WebBrowser.GoHome()
    End Sub

    Private Sub WebBrowser_MouseDown(ByVal e As MouseEventArgs) Handles WebBrowser.MouseDown
        MsgBox("MouseDown!")
    End Sub

    Private Sub WebBrowser_MouseUp(ByVal e As MouseEventArgs) Handles WebBrowser.MouseUp
        MsgBox("MouseUp!")
    End Sub

End Class
