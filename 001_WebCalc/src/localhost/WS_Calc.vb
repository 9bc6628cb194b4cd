' Acts as a SOAP client proxy for a remote calculation service with two operations: one sends two
' number strings and a term string and returns a string answer, and the other takes no arguments
' and returns an array of term strings. Each operation has a blocking form and a Begin/End pair,
' and each End call needs the IAsyncResult returned by its matching Begin call. Every call goes
' through the base class's Invoke, BeginInvoke or EndInvoke. Those methods send the arguments by
' position and return the reply's values as an object array whose first element holds the result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WS_CalcSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class WS_Calc
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            ' Every new instance targets this endpoint, so change Url after construction to call
            ' another server.
            Me.Url = "http://localhost/dnm0307/ws_calc/ws_calc.asmx"
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pastrAns", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pastrAns(ByVal vstrNum1 As String, ByVal vstrNum2 As String, ByVal vstrTerm As String) As String
            ' The array order must match the parameter order of the service method, since Invoke
            ' maps the values by position.
            Dim results() As Object = Me.Invoke("pastrAns", New Object() {vstrNum1, vstrNum2, vstrTerm})
            ' If the reply's first value is Nothing, the caller receives Nothing rather than an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginpastrAns(ByVal vstrNum1 As String, ByVal vstrNum2 As String, ByVal vstrTerm As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("pastrAns", New Object() {vstrNum1, vstrNum2, vstrTerm}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' asyncResult must come from BeginpastrAns on this same instance.
        ''' </summary>
        Public Function EndpastrAns(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pastrTerm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pastrTerm() As String()
            ' An empty array (upper bound -1) is passed because this operation takes no arguments.
            Dim results() As Object = Me.Invoke("pastrTerm", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        Public Function BeginpastrTerm(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("pastrTerm", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndpastrTerm(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
    End Class
End Namespace
