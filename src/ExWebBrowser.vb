Imports Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms

Public Class ExWebBrowser
    Inherits WebBrowser
    ''' <summary>
    ''' Raised when the body element of the HTML document receives a MouseDown event
    ''' </summary>
    Public Event MouseDown(e As MouseEventArgs)

    ''' <summary>
    ''' Raised when the body element of the HTML document receives a MouseUp event
    ''' </summary>
    Public Event MouseUp(e As MouseEventArgs)

    ''' <summary>
    ''' Raised when the body element of the HTML document receives a MouseEnter event
    ''' </summary>
    Public Event MouseEnter(e As MouseEventArgs)

    ''' <summary>
    ''' Raised when the body element of the HTML document receives a MouseLeave event
    ''' </summary>
    Public Event MouseLeave(e As MouseEventArgs)

    ''' <summary>
    ''' Raised when the body element of the HTML document receives a MouseMove event
    ''' </summary>
    Public Event MouseMove(e As MouseEventArgs)

    ''' <summary>
    ''' Raised when the body element of the HTML document receives a MouseOver event
    ''' </summary>
    Public Event MouseOver(e As MouseEventArgs)

    ''' <summary>
    ''' WithEvents rebinds the Handles clauses below on each assignment, so only the current
    ''' page's body raises events and the previous body is detached.
    ''' </summary>
    Private WithEvents Body As HtmlElement

    Protected Overrides Sub OnDocumentCompleted(e As WebBrowserDocumentCompletedEventArgs)
        ' Assigned before the base call so handlers are wired when DocumentCompleted reaches
        ' subscribers. If Document.Body is Nothing, no body handlers are attached.
        Body = Document.Body
        MyBase.OnDocumentCompleted(e)
    End Sub

    Private Sub Body_MouseDown(sender As Object, e As HtmlElementEventArgs) Handles Body.MouseDown
        ' The click count is always 1 and the wheel delta 0. Positions come from
        ' ClientMousePosition, so they are relative to the document's client area.
        RaiseEvent MouseDown(New MouseEventArgs(e.MouseButtonsPressed, 1, e.ClientMousePosition.X, e.ClientMousePosition.Y, 0))
    End Sub

    Private Sub Body_MouseUp(sender As Object, e As HtmlElementEventArgs) Handles Body.MouseUp
        RaiseEvent MouseUp(New MouseEventArgs(e.MouseButtonsPressed, 1, e.ClientMousePosition.X, e.ClientMousePosition.Y, 0))
    End Sub

    Private Sub Body_MouseEnter(sender As Object, e As HtmlElementEventArgs) Handles Body.MouseEnter
        RaiseEvent MouseEnter(New MouseEventArgs(MouseButtons.None, 0, e.ClientMousePosition.X, e.ClientMousePosition.Y, 0))
    End Sub

    Private Sub Body_MouseLeave(sender As Object, e As HtmlElementEventArgs) Handles Body.MouseLeave
        RaiseEvent MouseLeave(New MouseEventArgs(MouseButtons.None, 0, e.ClientMousePosition.X, e.ClientMousePosition.Y, 0))
    End Sub

    Private Sub Body_MouseMove(sender As Object, e As HtmlElementEventArgs) Handles Body.MouseMove
        ' Reports MouseButtons.None even while a button is held, so drags cannot be detected
        ' from this event.
        RaiseEvent MouseMove(New MouseEventArgs(MouseButtons.None, 0, e.ClientMousePosition.X, e.ClientMousePosition.Y, 0))
    End Sub

    Private Sub Body_MouseOver(sender As Object, e As HtmlElementEventArgs) Handles Body.MouseOver
        RaiseEvent MouseOver(New MouseEventArgs(MouseButtons.None, 0, e.ClientMousePosition.X, e.ClientMousePosition.Y, 0))
    End Sub
End Class
