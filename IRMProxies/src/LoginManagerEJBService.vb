' Wraps the login service's remote operations as synchronous SOAP RPC calls over HTTP. Each
' function packs its arguments, in declared order, into an object array and passes it with the
' operation name to the inherited Invoke. It then casts the first element of the returned array to
' the declared type. The only state is the endpoint Url set in the constructor, so the calls can
' be made in any order. A SOAP fault from the server surfaces as an exception thrown by Invoke.
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

<WebServiceBindingAttribute(Name:="LoginManagerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/LoginManagerEJBBinding/"), DebuggerStepThrough(), _
DesignerCategoryAttribute("code")> _
Public Class LoginManagerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    Public Sub New()
        MyBase.New()
        ' Every call posts to this Url. To reach another server, assign Url after construction and
        ' before the first call.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub

    ''' <summary>
    ''' An empty SOAPAction with RPC encoding means the operation and parameter element names come
    ''' from the method and its parameters, qualified by this namespace, and the reply is read from
    ''' the element named result.
    ''' </summary>
    <SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB")> _
    Public Function integrationHostLoginByName(ByVal extUserId As String, ByVal hostName As String, ByVal password As String, ByVal database As String, ByVal groupListXML As String, ByVal languageCode As String) As <SoapElementAttribute("result")> String
        ' Arguments travel by position, so the array must follow the parameter order exactly;
        ' results(0) holds the result element.
        Dim results() As Object = Me.Invoke("integrationHostLoginByName", New Object() {extUserId, hostName, password, database, groupListXML, languageCode})
        ' A Nothing result passes through CType as Nothing instead of raising an error.
        Return CType(results(0), String)
    End Function

    <SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB")> _
    Public Function getDataSourceList() As <SoapElementAttribute("result")> String
        ' New Object(-1) {} is an empty array, so the operation goes out with no parameter
        ' elements.
        Dim results() As Object = Me.Invoke("getDataSourceList", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    <SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB")> _
    Public Function integrationLogin(ByVal username As String, ByVal password As String, ByVal datasource As String, ByVal host As String, ByVal languageCode As String) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("integrationLogin", New Object() {username, password, datasource, host, languageCode})
        Return CType(results(0), String)
    End Function

    <SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB")> _
    Public Function getEngineVersion() As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getEngineVersion", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' CType on hostId turns Nothing into 0 and a numeric string such as "17" into 17. A
    ''' non-numeric string throws InvalidCastException while the argument array is built, before any
    ''' request is sent.
    ''' </summary>
    <SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManagerEJB")> _
    Public Function integrationHostLogin(ByVal extUserId As String, ByVal hostId As Object, ByVal password As String, ByVal database As String, ByVal groupListXML As String, ByVal languageCode As String) As <SoapElementAttribute("result")> String
        ' hostId is converted to Long, whatever the caller passes. The ByName variant sends the
        ' host's name as a string instead.
        Dim results() As Object = Me.Invoke("integrationHostLogin", New Object() {extUserId, CType(hostId, Long), password, database, groupListXML, languageCode})
        Return CType(results(0), String)
    End Function

End Class
