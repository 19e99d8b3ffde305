''' <summary>
''' Places the menu form at Main.pLocationX and Main.pLocationY when it loads, and disposes of it
''' whenever its MaximumSize changes.
''' </summary>
Public Class frmMenu

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = Main.pLocationX
        Me.Top = Main.pLocationY
    End Sub

    Private Sub frmMenu_MaximumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MaximumSizeChanged
        Me.Dispose()
    End Sub
End Class
