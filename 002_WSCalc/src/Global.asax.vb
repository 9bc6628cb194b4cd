Public Class [Global]
    Inherits System.Web.HttpApplication

#Region " Web Form Designer Generated Code "

    ''' <summary>
    ''' InitializeComponent must run in the constructor so components is set before any event
    ''' handler runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Web Form Designer.
        InitializeComponent()

    End Sub

    'Required by the Web Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Web Form Designer
    'It can be modified using the Web Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub
#End Region

    ''' <summary>
    ''' ASP.NET binds these handlers by their names, so renaming one stops it from being called
    ''' without any error.
    ''' </summary>
    Sub Application_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' アプリケーションのスタートアップで発生
    End Sub

    Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        ' セッションのスタートアップで発生
    End Sub

    Sub Application_BeginRequest(ByVal sender As Object, ByVal e As EventArgs)
        ' 各リクエストの開始時に発生
    End Sub

    Sub Application_AuthenticateRequest(ByVal sender As Object, ByVal e As EventArgs)
        ' セキュリティが使われようとしている場合
        ' 使用を許可する前に発生
    End Sub

    Sub Application_Error(ByVal sender As Object, ByVal e As EventArgs)
        ' エラーの発生時に発生
    End Sub

    Sub Session_End(ByVal sender As Object, ByVal e As EventArgs)
        ' セッションの終了時に発生
    End Sub

    Sub Application_End(ByVal sender As Object, ByVal e As EventArgs)
        ' アプリケーションの終了時に発生
    End Sub

End Class
