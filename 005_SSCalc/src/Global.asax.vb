' ASP.NET application class whose handlers the runtime wires up by name for application, session
' and request events. Every handler here has an empty body, so the class only builds an empty
' component container at construction and adds no behavior to the request pipeline.
Option Explicit On 
Option Strict Off

Public Class [Global]
    Inherits System.Web.HttpApplication

#Region " コンポーネント デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'Global.asax によって必要とされます。
    Private components As System.ComponentModel.IContainer

    'メモ: 次のプロシージャは、コンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使用して内容を変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

#End Region

    Sub Application_Start(ByVal sender As Object, ByVal e As System.EventArgs)
        ' アプリケーションが起動したときに発生します

    End Sub

    Sub Session_Start(ByVal sender As Object, ByVal e As System.EventArgs)
        ' セッションが開始されたときに発生します

    End Sub

    Sub Application_BeginRequest(ByVal sender As Object, ByVal e As System.EventArgs)
        ' 各要求の先頭で発生します

    End Sub

    Sub Application_AuthenticateRequest(ByVal sender As Object, ByVal e As System.EventArgs)
        ' セキュリティが使用される場合に、アプリケーションでユーザーの識別情報が必要なときに発生します

    End Sub

    ''' <summary>
    ''' With an empty body and no Server.ClearError call, unhandled exceptions fall through to the
    ''' default ASP.NET error handling.
    ''' </summary>
    Sub Application_Error(ByVal sender As Object, ByVal e As System.EventArgs)
        ' エラーが発生したときに発生します

    End Sub

    Sub Session_End(ByVal sender As Object, ByVal e As System.EventArgs)
        ' セッションが終了したときに発生します

    End Sub

    Sub Application_End(ByVal sender As Object, ByVal e As System.EventArgs)
        ' アプリケーションが終了したときに発生します

    End Sub

End Class
