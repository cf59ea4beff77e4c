' Client-side SOAP RPC proxy for a remote service that manages component and attribute
' definitions. Each public method packs its arguments into an object array in the order the server
' expects. It then calls the inherited Invoke with the operation name and casts the first element
' of the returned array. The headerValue field is attached as an inbound SOAP header to every
' call, so callers should set it before invoking any operation. The constructor sets a fixed local
' endpoint, which callers can replace through Url.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="DefinitionControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/DefinitionControllerEJBBinding/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DefinitionControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    ''' <summary>
    ''' The SOAP header attribute on every method refers to this field by its name, so renaming it
    ''' silently detaches the header from all calls. It is only sent to the server, never read back
    ''' from responses.
    ''' </summary>
    Public headerValue As SoapHeaderHandler

    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Sub New()
        MyBase.New
        ' Default endpoint used until a caller assigns a different Url after construction.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB")>  _
    Public Function getDefinitionControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is an empty array, so the operation is called with no parameters;
        ' results(0) holds the element serialized as "result".
        Dim results() As Object = Me.Invoke("getDefinitionControllerAsString", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addComponentDefinition(ByVal compDefName As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal compDefType As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal prmViewID As Object) As <System.Xml.Serialization.SoapElementAttribute("result"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' The Object parameters are converted before sending so the encoded request carries an
        ' Integer and a Long rather than a variant. A value such as "7" converts to 7, while a
        ' non-numeric string throws InvalidCastException before any request is made.
        Dim results() As Object = Me.Invoke("addComponentDefinition", New Object() {compDefName, CType(compDefType, Integer), CType(prmViewID, Long)})
        ' The returned value is converted to Long and then boxed back into the Object return type;
        ' a Nothing result converts to 0.
        Return CType(results(0), Long)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateComponentDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object, ByVal definitionName As String)
        ' Sends the ID as a Long followed by the name; for RPC encoding the array order must match
        ' the server's parameter order. No result is read back.
        Me.Invoke("updateComponentDefinition", New Object() {CType(definitionId, Long), definitionName})
    End Sub

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function getAttributeDefinitionList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Takes no parameters and returns the serialized list exactly as the server sends it.
        Dim results() As Object = Me.Invoke("getAttributeDefinitionList", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function addAttributeDefinition(ByVal str As String) As <System.Xml.Serialization.SoapElementAttribute("result"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' The single string argument is sent unchanged as the only parameter.
        Dim results() As Object = Me.Invoke("addAttributeDefinition", New Object() {str})
        ' As with addComponentDefinition, the result is coerced to Long and boxed, so a Nothing
        ' result gives 0.
        Return CType(results(0), Long)
    End Function

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function getComponentDefinitionList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Zero-argument call; the result string is passed through without parsing.
        Dim results() As Object = Me.Invoke("getComponentDefinitionList", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function getAttributeDefinitionByCompDefID(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal compDefDefID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' A fractional input such as the Double 4.6 is rounded to 5 by the Long conversion, so the
        ' request carries a whole-number ID.
        Dim results() As Object = Me.Invoke("getAttributeDefinitionByCompDefID", New Object() {CType(compDefDefID, Long)})
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Returns whatever string the server reports, unparsed.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Sub updateAttributeDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal attrDefID As Object, ByVal strXML As String)
        ' Converts the ID to Long first and then sends the XML string as the second parameter,
        ' matching the server's parameter order.
        Me.Invoke("updateAttributeDefinition", New Object() {CType(attrDefID, Long), strXML})
    End Sub

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Sub deleteAttributeDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal attrDefID As Object)
        ' The operation is fire-and-forget from the caller's view: nothing is returned, and server
        ' faults surface as exceptions raised from Invoke.
        Me.Invoke("deleteAttributeDefinition", New Object() {CType(attrDefID, Long)})
    End Sub

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function getComponentDefinitionByName(ByVal definitionName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The name is sent as is; a Nothing name is passed through to the server rather than
        ' checked here.
        Dim results() As Object = Me.Invoke("getComponentDefinitionByName", New Object() {definitionName})
        ' If the response element is empty or nil, the cast yields Nothing instead of throwing.
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function getComponentDefinitionById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanCompDefId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The caller's value is converted to Long here, so an unconvertible value fails locally
        ' before any network traffic.
        Dim results() As Object = Me.Invoke("getComponentDefinitionById", New Object() {CType(filePlanCompDefId, Long)})
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Sub deleteComponentDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object)
        ' Uses the same Long conversion of the ID as updateComponentDefinition; no result is read
        ' back.
        Me.Invoke("deleteComponentDefinition", New Object() {CType(definitionId, Long)})
    End Sub

    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In), _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.DefinitionControllerEJB")>  _
    Public Function getAttributeDefinitionByID(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal attributeDefID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Same pattern as the other lookup-by-ID calls: the ID is converted to Long, and the first
        ' result element is returned as a string.
        Dim results() As Object = Me.Invoke("getAttributeDefinitionByID", New Object() {CType(attributeDefID, Long)})
        Return CType(results(0), String)
    End Function
End Class
