' Windows form that sends the two entered operands and the selected operator to the calculation
' web service and shows the string it returns.
Option Strict On
Option Explicit On

Public Class frmWinCalc

	Public Sub New()
		MyBase.New()

		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()

		'InitializeComponent() 呼び出しの後で初期化を追加してください

	End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmWinCalc())
    End Sub

    Private Sub frmWinCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'演算子を初期化
		cboTerm.SelectedIndex = 0
	End Sub

	Private Sub cmdExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExec.Click
        Dim wsCalc As WinCalc.localhost.WS_Calc = New WinCalc.localhost.WS_Calc()
        Try
            txtAns.Text = wsCalc.pastrAns(txtNum1.Text, txtNum2.Text, CStr(cboTerm.SelectedItem))
        Finally
            ' Dispose runs in Finally so the proxy is released even when the call throws; the
            ' exception is not caught here.
            wsCalc.Dispose()
        End Try
    End Sub
End Class
