' SOAP client proxy for a calculator web service, built on SoapHttpClientProtocol. Each operation
' has a blocking form and a Begin/End pair for asynchronous use, where the IAsyncResult from Begin
' must be passed to the matching End. Arguments travel as an object array in declared parameter
' order, and the first element of the reply array holds the result.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WS_CalcSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class WS_Calc
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint is fixed here, but callers can set Url after construction to target
            ' another server before invoking.
            Me.Url = "http://localhost/dnm0307/ws_calc/ws_calc.asmx"
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pastrAns", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pastrAns(ByVal vstrNum1 As String, ByVal vstrNum2 As String, ByVal vstrTerm As String) As String
            ' Invoke finds the operation by this name, so the string must stay equal to the
            ' method's own name; it blocks and throws on a SOAP fault or transport error.
            Dim results() As Object = Me.Invoke("pastrAns", New Object() {vstrNum1, vstrNum2, vstrTerm})
            ' results(0) is the single return value; a reply with no value converts to Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function BeginpastrAns(ByVal vstrNum1 As String, ByVal vstrNum2 As String, ByVal vstrTerm As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("pastrAns", New Object() {vstrNum1, vstrNum2, vstrTerm}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndpastrAns(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits for the call started by BeginpastrAns to finish and rethrows any
            ' error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/pastrTerm", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function pastrTerm() As String()
            ' New Object(-1) {} is an empty array because pastrTerm takes no arguments.
            Dim results() As Object = Me.Invoke("pastrTerm", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Function BeginpastrTerm(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("pastrTerm", New Object(-1) {}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndpastrTerm(ByVal asyncResult As System.IAsyncResult) As String()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String())
        End Function
    End Class
End Namespace
