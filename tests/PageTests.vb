''' <summary>
''' The pages on the host that ./start runs, used as a browser uses them: get the page, post the
''' form back with its hidden fields, read txtAns.
''' </summary>
Public Class PageTests
    Private Const Site As String = "http://localhost/dnm0307/"

    Private Shared Function Post(page As String, num1 As String, term As String, num2 As String) As String
        Using web As New WebClient
            Dim form As New NameValueCollection
            ' Copies each hidden field whose name starts with two underscores from a fresh GET, so
            ' the post looks like the page's own postback; the pattern expects name, id and value
            ' in that order.
            For Each hidden As Match In Regex.Matches(web.DownloadString(Site & page), "name=""(__\w+)"" id=""\w+"" value=""([^""]*)""")
                form(hidden.Groups(1).Value) = hidden.Groups(2).Value
            Next
            form("txtNum1") = num1
            form("cboTerm") = term
            form("txtNum2") = num2
            ' Posting the button's name with its value makes the page treat the post as a click on
            ' that button.
            form("cmdExec") = "＝"
            Dim html As String = Encoding.UTF8.GetString(web.UploadValues(Site & page, form))
            ' Expects value before name in the txtAns tag; if nothing matches, the result is an
            ' empty string.
            Return Regex.Match(html, "<input[^>]* value=""([^""]*)""[^>]* name=""txtAns""").Groups(1).Value
        End Using
    End Function

    <Fact>
    Public Sub WebCalcShowsTheServiceAnswer()
        Assert.Equal("35", Post("webcalc/WebCalc.aspx", "7", "×", "5"))
    End Sub

    ''' <summary>
    ''' The expected answers show a non-numeric first number taken as zero, and division by zero
    ''' giving 0.
    ''' </summary>
    <Theory>
    <InlineData("7", "×", "5", "35")>
    <InlineData("abc", "－", "4", "-4")>
    <InlineData("5", "÷", "0", "0")>
    Public Sub SSCalcComputesOnThePage(num1 As String, term As String, num2 As String, expected As String)
        Assert.Equal(expected, Post("sscalc/SS_Calc.aspx", num1, term, num2))
    End Sub

    ''' <summary>
    ''' Checks only that the page comes back with a form, not any calculation.
    ''' </summary>
    <Fact>
    Public Sub CSCalcOpens()
        Using web As New WebClient
            Assert.Contains("<form", web.DownloadString(Site & "cs_calc/CS_Calc.aspx"))
        End Using
    End Sub
End Class
