Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServicoWebRemoto1
    
    '''<remarks/>
    <System.Web.Services.WebServiceBindingAttribute(Name:="Servico2Soap", [Namespace]:="http://tempuri.org/ServicoSelleRioNetNovo/Servico2"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Servico2
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' Url is set here, before any call, because every Invoke below posts to it; it comes
            ' from ClasseFuncoesGerais.LeDadoArquivoIni given section Webservice, key URL, a
            ' localhost Servico2.asmx address and an ini file path.
            MyBase.New
            Dim urlSetting As String
            Dim ClasseFuncoesGerais As New ClassesSelleRioNet.ClasseFuncoesGerais
            urlSetting = System.Configuration.ConfigurationSettings.AppSettings("ClassesSelleRioNet.ServicoWebRemoto1.Servico2")
            ' The app setting read above only picks a branch, and both branches pass identical
            ' arguments, so the final Url does not depend on whether that setting exists.
            If (Not (urlSetting) Is Nothing) Then
                Me.Url = ClasseFuncoesGerais.LeDadoArquivoIni("Webservice", "URL", "http://localhost/WSSellerionet/Servico2.asmx", "C:\Ms\SelleRioNet\sellerionet.ini")
            Else
                Me.Url = ClasseFuncoesGerais.LeDadoArquivoIni("Webservice", "URL", "http://localhost/WSSellerionet/Servico2.asmx", "C:\Ms\SelleRioNet\sellerionet.ini")
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServicoSelleRioNetNovo/Servico2/Retorna_Selecao", RequestNamespace:="http://tempuri.org/ServicoSelleRioNetNovo/Servico2", ResponseNamespace:="http://tempuri.org/ServicoSelleRioNetNovo/Servico2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Retorna_Selecao(ByVal Usuario As String, ByVal Password As String, ByVal ComandoSQL As String) As System.Data.DataSet
            ' Invoke posts a synchronous SOAP request for the operation named in the attribute
            ' above, sending the arguments in parameter order, and blocks until the reply or a
            ' fault arrives; element 0 of the returned array is the operation's return value.
            Dim results() As Object = Me.Invoke("Retorna_Selecao", New Object() {Usuario, Password, ComandoSQL})
            ' CType passes Nothing through unchanged but throws InvalidCastException if the reply
            ' holds something other than a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginRetorna_Selecao(ByVal Usuario As String, ByVal Password As String, ByVal ComandoSQL As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking; the returned IAsyncResult must later be
            ' handed to EndRetorna_Selecao to obtain the DataSet.
            Return Me.BeginInvoke("Retorna_Selecao", New Object() {Usuario, Password, ComandoSQL}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRetorna_Selecao(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running and rethrows any exception the request
            ' raised, so errors only surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServicoSelleRioNetNovo/Servico2/Retorna_Selecao_1_18", RequestNamespace:="http://tempuri.org/ServicoSelleRioNetNovo/Servico2", ResponseNamespace:="http://tempuri.org/ServicoSelleRioNetNovo/Servico2", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Retorna_Selecao_1_18(ByVal Usuario As String, ByVal Password As String, ByVal ComandoSQL As String, ByVal Loja As String) As System.Data.DataSet
            ' Same flow as Retorna_Selecao, but the Loja value is sent as the fourth argument to a
            ' differently named server operation.
            Dim results() As Object = Me.Invoke("Retorna_Selecao_1_18", New Object() {Usuario, Password, ComandoSQL, Loja})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginRetorna_Selecao_1_18(ByVal Usuario As String, ByVal Password As String, ByVal ComandoSQL As String, ByVal Loja As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pair with EndRetorna_Selecao_1_18, not EndRetorna_Selecao, so the result is read for
            ' the matching operation.
            Return Me.BeginInvoke("Retorna_Selecao_1_18", New Object() {Usuario, Password, ComandoSQL, Loja}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRetorna_Selecao_1_18(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until completion; faults from the asynchronous request are rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
    End Class
    
End Namespace
