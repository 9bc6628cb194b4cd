' A four-operation calculator page: the button click reads two operand text boxes and an operator
' selection, turns any non-numeric operand into zero, and writes the Double result as text into
' the answer box. Option Strict On is why every conversion is an explicit CDbl or CStr.
Option Explicit On 
Option Strict On

Public Class SS_Calc
    Inherits System.Web.UI.Page

    Protected WithEvents txtNum2 As System.Web.UI.WebControls.TextBox
    Protected WithEvents cmdExec As System.Web.UI.WebControls.Button
    Protected WithEvents txtNum1 As System.Web.UI.WebControls.TextBox

#Region " Web フォーム デザイナで生成されたコード "

    '非常に重要: この宣言は、Web フォーム デザイナで必要です。
    Protected WithEvents cboTerm As System.Web.UI.HtmlControls.HtmlSelect

    Protected WithEvents txtAns As System.Web.UI.WebControls.TextBox

    'メモ: 次のプレース ホルダの宣言は、Web フォーム デザイナで必要です。
    'これらを削除したり移動したりしないでください。
    Private Sub InitializeComponent()

    End Sub

    ''' <summary>
    ''' この呼び出しは、Web フォーム デザイナで必要です。
    ''' </summary>
    ''' <remarks>
    ''' コードを手動で編集しないでください。
    ''' </remarks>
    Private Sub Page_Init(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Init
        'CODEGEN: この方法呼び出しは、Web Form デザイナで必要です。
        'この中のコードをコード エディタを使って編集しないでください。
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' ページの読み込み
    ''' </summary>
    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' ボタンクリック時
    ''' </summary>
    Private Sub cmdExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExec.Click
        Dim Term As String
        Dim Num1 As String
        Dim Num2 As String

        ' The value must exactly equal one of the full-width symbols in the Case list; any other
        ' value matches no Case, so txtAns keeps its previous text.
        Term = cboTerm.Value
        Num1 = txtNum1.Text
        Num2 = txtNum2.Text

        ' A blank or non-numeric entry becomes zero, so with "abc" and "5" under ＋ the answer is
        ' 5.
        If IsNumeric(Num1) = False Then Num1 = "0"
        If IsNumeric(Num2) = False Then Num2 = "0"

        Select Case Term
            Case ("＋")
                txtAns.Text = CStr(CDbl(Num1) + CDbl(Num2))
            Case ("－")
                txtAns.Text = CStr(CDbl(Num1) - CDbl(Num2))
            Case ("×")
                txtAns.Text = CStr(CDbl(Num1) * CDbl(Num2))
            Case ("÷")
                ' Double division by zero yields Infinity or NaN rather than an error, so this
                ' branch shows 0 instead.
                If CDbl(Num2) <> 0 Then
                    txtAns.Text = CStr(CDbl(Num1) / CDbl(Num2))
                Else
                    txtAns.Text = "0"
                End If
        End Select

    End Sub

End Class
