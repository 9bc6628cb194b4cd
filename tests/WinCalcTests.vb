''' <summary>
''' The desktop program (004_WinCalc) on a display, against the service that ./start runs.
''' </summary>
Public Class WinCalcTests

    <Fact>
    Public Sub AddsThroughTheService()
        Using form As New WinCalc.frmWinCalc
            form.Show()
            form.Controls("txtNum1").Text = "12"
            form.Controls("txtNum2").Text = "3.5"
            CType(form.Controls("cmdExec"), Button).PerformClick()
            Assert.Equal("15.5", form.Controls("txtAns").Text)
        End Using
    End Sub
End Class
