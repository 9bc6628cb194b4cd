Public Class WebCalc
    Inherits System.Web.UI.Page

    Protected WithEvents txtNum1 As System.Web.UI.WebControls.TextBox
    Protected WithEvents txtNum2 As System.Web.UI.WebControls.TextBox

    Protected WithEvents cmdExec As System.Web.UI.WebControls.Button
    Protected WithEvents txtAns As System.Web.UI.WebControls.TextBox
    Protected WithEvents cboTerm As System.Web.UI.HtmlControls.HtmlSelect


#Region " Web Form Designer Generated Code "

    'This call is required by the Web Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

    End Sub

    'NOTE: The following procedure is required by the Web Form Designer
    'It can be modified using the Web Form Designer.  
    'Do not modify it using the code editor.
    Private Sub Page_Init(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Init
        'CODEGEN: This method call is required by the Web Form Designer
        'Do not modify it using the code editor.
        InitializeComponent()
        
    End Sub

#End Region

    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Put user code to initialize the page here
    End Sub

    Private Sub cmdExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExec.Click
        ' A new proxy is made for each click, and nothing is kept between postbacks.
        Dim objClient As New localhost.WS_Calc
        ' Both numbers go to the service as raw text without parsing, so the service decides how
        ' empty or non-numeric input is handled. The call blocks until the service answers. A
        ' fault or network error surfaces as an exception.
        Try
            txtAns.Text = objClient.pastrAns(txtNum1.Text, txtNum2.Text, cboTerm.Value)
        Finally
            objClient.Dispose()
        End Try
    End Sub
End Class
