''' <summary>
''' The calculation service (002_WSCalc): called over SOAP at the clients' URL through a client's
''' proxy, and pastrAns's rules.
''' </summary>
Public Class ServiceTests

    <Fact>
    Public Sub AnswersOverSoapThroughTheProxy()
        Using client As New WebCalc.localhost.WS_Calc
            Assert.Equal("3.5", client.pastrAns("7", "2", "÷"))
            Assert.Equal(New String() {"＋", "－", "×", "÷"}, client.pastrTerm())
        End Using
    End Sub

    <Theory>
    <InlineData("7", "2", "＋", "9")>
    <InlineData("7", "2", "－", "5")>
    <InlineData("7", "2", "×", "14")>
    <InlineData("7", "2", "÷", "3.5")>
    <InlineData("x", "4", "－", "-4")>
    <InlineData("5", "0", "÷", "0")>
    <InlineData("7", "2", "+", "0")>
    Public Sub PastrAnsRules(num1 As String, num2 As String, term As String, expected As String)
        Assert.Equal(expected, New WS_Calc.WS_Calc().pastrAns(num1, num2, term))
    End Sub
End Class
