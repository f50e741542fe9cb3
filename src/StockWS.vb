Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace StockWS

    ''' <summary>Client of the log web service at the product's site.</summary>
    <WebServiceBinding(Name:="StockInfoSoap", [Namespace]:="http://tempuri.org/")> _
    Public Class StockInfo
        Inherits SoapHttpClientProtocol

        ''' <summary>
        ''' The service address is the site base in strUrl plus the .asmx path. It is read once, at
        ''' construction.
        ''' </summary>
        Public Sub New()
            Me.Url = strUrl & "/StockWS/StockInfo.asmx"
        End Sub

        <SoapDocumentMethod("http://tempuri.org/SetLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=Description.SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)> _
        Public Sub SetLog(ByVal codes As String, ByVal userName As String, ByVal machine As String, ByVal serialNo As String)
            ' Invoke sends the four values as SOAP parameters in exactly this order. The Wrapped
            ' style puts them inside a SetLog element in the tempuri.org namespace, so the names
            ' and order must match the service's SetLog.
            Me.Invoke("SetLog", New Object() {codes, userName, machine, serialNo})
        End Sub
    End Class

End Namespace
