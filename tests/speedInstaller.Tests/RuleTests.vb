''' <summary>
''' Checks that FunctionAS.ID_Check refuses malformed passwords, and that FunctionAS.chkNetwork
''' returns False behind WizardTest's closed-port proxy but follows the HTTP status once Online
''' answers, with Main.pNetwork always set to the same result.
''' </summary>
Public Class IdCheckTests

    ''' <summary>
    ''' Built on the doc comment's example: calc 98, decimals 0995, key 10006.
    ''' </summary>
    <Theory>
    <InlineData("abcdefghijklmnopqrstu")>
    <InlineData("0009809951000000010006")>
    <InlineData("000980995100000000000")>
    <InlineData("000000995100000010006")>
    <InlineData("000980995000000010006")>
    <InlineData("000990995100000010006")>
    <InlineData("000980996100000010006")>
    <InlineData("000980995100000010006")>
    Public Sub RejectsEveryBrokenRule(password As String)
        Assert.False(FunctionAS.ID_Check(password))
    End Sub
End Class

Public Class NetworkTests
    Inherits WizardTest

    <Fact>
    Public Sub NoNetworkGivesFalse()
        Assert.False(FunctionAS.chkNetwork())
        Assert.False(Main.pNetwork)
    End Sub

    <Theory>
    <InlineData("200 OK", True)>
    <InlineData("404 Not Found", False)>
    Public Sub AnswerDecides(status As String, expected As Boolean)
        ' Through the local proxy, 200 gives True and 404 gives False.
        Online(status)
        Assert.Equal(expected, FunctionAS.chkNetwork())
        Assert.Equal(expected, Main.pNetwork)
    End Sub
End Class
