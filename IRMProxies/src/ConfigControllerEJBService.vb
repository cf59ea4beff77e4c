' Client proxy that calls a remote configuration service with SOAP RPC messages. It covers
' engine-level and per-user configuration values, host records and a few service queries. Each
' public method packs its arguments into an object array in declared order and passes that array,
' with its own name, to the inherited Invoke. It then converts the first element of the response
' array to its declared result type. Every method sends the shared headerValue field as an inbound
' SOAP header, so callers set that field, and Url if needed, before calling.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding name and namespace in this attribute tie the methods to one WSDL binding. Invoke
''' combines this metadata with each method's own attributes to build the request envelope, so
''' renaming, moving or editing these attributes changes the messages put on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="ConfigurationControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/ConfigurationControllerEJBBinding/")>  _
Public Class ConfigControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every method's SoapHeader attribute names this field by string, so renaming it means
    ''' changing each of those attribute arguments too. Its current value is read on each call.
    ''' Because the direction is In, it is sent to the server but not updated from responses.
    ''' </summary>
    Public headerValue As SoapHeaderHandler
    
    Public Sub New()
        MyBase.New
        ' This is only a default endpoint; a caller targeting any other server must assign Url
        ' after construction and before the first call.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    ''' <summary>
    ''' Only this method carries ComVisible. Its request and response namespaces also use a
    ''' different facade name from every other method in the class, so its envelope elements are
    ''' qualified differently from the rest.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getConfigurationControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' An array declared with upper bound -1 has zero elements, so the request carries no
        ' parameters. The name passed to Invoke must match this method's name, because Invoke
        ' looks up that method's attributes and parameters by name.
        Dim results() As Object = Me.Invoke("getConfigurationControllerAsString", New Object(-1) {})
        ' Invoke returns the return value as element 0, followed by any out values. A null result
        ' stays Nothing after the conversion to String.
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Sub deleteEngineConfigValue(ByVal key As String, ByVal type As Integer)
        ' A Sub discards Invoke's return, so the only sign of failure is an exception such as a
        ' SoapException for a server fault. Invoke pairs array values with this method's
        ' parameters by position, so the key, type order must stay in step with the signature.
        Me.Invoke("deleteEngineConfigValue", New Object() {key, type})
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getUserConfigValue(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userID As Object, ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' userID is typed Object and marshalled as a BSTR for COM callers, so a numeric string
        ' such as "42" becomes 42L here. A non-numeric string throws InvalidCastException before
        ' any request is sent, and Nothing becomes 0.
        Dim results() As Object = Me.Invoke("getUserConfigValue", New Object() {CType(userID,Long), key})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getUserConfigListByUser(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userID As Object, ByVal pattern As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' userID goes through the same Object-to-Long conversion as in getUserConfigValue. The
        ' pattern string is passed unchanged, and how it matches is decided by the server.
        Dim results() As Object = Me.Invoke("getUserConfigListByUser", New Object() {CType(userID,Long), pattern})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getHostList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The host list comes back as a single string; this proxy does no parsing, so any
        ' splitting is the caller's job.
        Dim results() As Object = Me.Invoke("getHostList", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Sub deleteUserConfigValue(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userID As Object, ByVal key As String)
        ' The Long conversion runs before Invoke, so a bad userID fails locally and no delete
        ' request reaches the server.
        Me.Invoke("deleteUserConfigValue", New Object() {CType(userID,Long), key})
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getHostIDByHostName(ByVal hostName As String) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' hostName is passed unchanged, including Nothing.
        Dim results() As Object = Me.Invoke("getHostIDByHostName", New Object() {hostName})
        ' The result is converted to Long and boxed back into Object to fit the declared return
        ' type, which is marshalled as IDispatch for COM callers. A null result converts to 0, so
        ' 0 cannot be told apart from a missing value here.
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Sub setEngineConfigValue(ByVal key As String, ByVal type As Integer, ByVal value As String)
        ' value always travels as a string whatever type says; the integer type goes separately as
        ' the second argument.
        Me.Invoke("setEngineConfigValue", New Object() {key, type, value})
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Sub setFullPathDelimiters(ByVal strLevelDelimiter As String, ByVal strFullPathDelimiter As String, ByVal strPrefixDelimiter As String)
        ' All three delimiters are strings and are matched by position, so swapping two entries in
        ' this array would silently swap them on the server with no type error.
        Me.Invoke("setFullPathDelimiters", New Object() {strLevelDelimiter, strFullPathDelimiter, strPrefixDelimiter})
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getHostByID(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' hostID follows the same Object-to-Long path as userID: for example "7" becomes 7L, and a
        ' non-numeric string throws before the call.
        Dim results() As Object = Me.Invoke("getHostByID", New Object() {CType(hostID,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getEngineConfigValue(ByVal key As String, ByVal type As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Takes the same key and type pair, in the same order, as setEngineConfigValue and
        ' deleteEngineConfigValue.
        Dim results() As Object = Me.Invoke("getEngineConfigValue", New Object() {key, type})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getEffectiveUserConfigValue(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userID As Object, ByVal key As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Takes the same arguments as getUserConfigValue and differs only in the remote operation
        ' named; what counts as effective is decided by the server.
        Dim results() As Object = Me.Invoke("getEffectiveUserConfigValue", New Object() {CType(userID,Long), key})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function setUserConfigValue(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userID As Object, ByVal key As String, ByVal value As String) As <System.Xml.Serialization.SoapElementAttribute("result"),System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' Unlike the other setters, this one returns a value: the first response element,
        ' converted to Long and boxed as Object, or 0 when the server returns null.
        Dim results() As Object = Me.Invoke("setUserConfigValue", New Object() {CType(userID,Long), key, value})
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Each call sends its own request; this proxy caches no result, so repeated calls go to
        ' the server every time.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getNextBarCode() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' No arguments are sent; whatever string the server returns is handed back unchanged.
        Dim results() As Object = Me.Invoke("getNextBarCode", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getPartialEngineConfigValueList(ByVal xmlString As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' xmlString goes out as one string parameter; this proxy neither builds nor checks the XML
        ' inside it.
        Dim results() As Object = Me.Invoke("getPartialEngineConfigValueList", New Object() {xmlString})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function getEngineConfigValueList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Sends no arguments, unlike getPartialEngineConfigValueList, so no selection is made on
        ' the client side.
        Dim results() As Object = Me.Invoke("getEngineConfigValueList", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Function addHost(ByVal host As String) As <System.Xml.Serialization.SoapElementAttribute("result"),System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' The host description is sent as one string, and the Long result is boxed like that of
        ' getHostIDByHostName, with null becoming 0.
        Dim results() As Object = Me.Invoke("addHost", New Object() {host})
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Sub updateHostPassword(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostID As Object, ByVal currentPassword As String, ByVal newPassword As String)
        ' hostID is converted first, so non-numeric input throws before sending. Both passwords
        ' then follow as ordinary positional string parameters in the request body.
        Me.Invoke("updateHostPassword", New Object() {CType(hostID,Long), currentPassword, newPassword})
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Sub updateHost(ByVal host As String)
        ' Takes the same single host string as addHost but returns nothing, so failures surface
        ' only as exceptions from Invoke.
        Me.Invoke("updateHost", New Object() {host})
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ConfigurationControllerEJB")>  _
    Public Sub deleteHost(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostID As Object)
        ' hostID is converted to Long before the call, so a non-numeric value throws locally and
        ' no delete request is sent.
        Me.Invoke("deleteHost", New Object() {CType(hostID,Long)})
    End Sub
End Class
