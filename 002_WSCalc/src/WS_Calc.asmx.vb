Imports System.Web.Services

<System.Web.Services.WebService(Namespace:="http://tempuri.org/")> _
Public Class WS_Calc
    Inherits System.Web.Services.WebService

#Region " Web サービス デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'This call is required by the Web Services Designer.
        InitializeComponent()

    End Sub

    'This call is required by the Web Services Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        'CODEGEN: This procedure is required by the Web Services Designer
        'Do not modify it using the code editor.
        components = New System.ComponentModel.Container()
    End Sub

    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        'CODEGEN: This procedure is required by the Web Services Designer
        'Do not modify it using the code editor.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

    <WebMethod()> _
     Public Function pastrAns(ByVal vstrNum1 As String, ByVal vstrNum2 As String, ByVal vstrTerm As String) As String

        Dim Ans As Double
        Ans = 0

        If Not IsNumeric(vstrNum1) Then
            vstrNum1 = "0"
        End If
        If Not IsNumeric(vstrNum2) Then
            vstrNum2 = "0"
        End If

        ' Only the full-width symbols returned by pastrTerm match; any other operator leaves Ans
        ' at 0, so the result is "0".
        Select Case vstrTerm
            Case "＋"
                Ans = CDbl(vstrNum1) + CDbl(vstrNum2)
            Case "－"
                ' Relies on implicit String-to-Double conversion, which works only because both
                ' values passed IsNumeric above.
                Ans = vstrNum1 - vstrNum2
            Case "×"
                Ans = vstrNum1 * vstrNum2
            Case "÷"
                ' Without this check a Double division would yield Infinity or NaN rather than
                ' failing; "5" ÷ "0" returns "0".
                If vstrNum2 <> 0 Then
                    Ans = vstrNum1 / vstrNum2
                Else
                    Ans = 0
                End If
        End Select

        Return Ans
    End Function

    <WebMethod()> _
    Public Function pastrTerm() As String()
        Dim strTerm(3) As String

        strTerm(0) = "＋"
        strTerm(1) = "－"
        strTerm(2) = "×"
        strTerm(3) = "÷"

        Return strTerm
    End Function

End Class
