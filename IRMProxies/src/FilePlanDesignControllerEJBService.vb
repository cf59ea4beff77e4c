' A client-side SOAP proxy for a remote file plan design service. Each public method packs its
' arguments into an object array and passes them, with the operation name, to the inherited
' Invoke. It then returns the first element of the reply, converted to the declared type. The
' operations share one piece of state: the headerValue field, which the framework reads on every
' call and sends as an input SOAP header, so callers set it before invoking anything. Identifiers
' arrive as Object and are converted to Long on the client before the request is built.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding name and namespace tie this proxy to a WSDL binding. DesignerCategory("code") stops
''' the designer from opening the class as a component, and DebuggerStepThrough makes the debugger
''' step over these wrapper methods.
''' </summary>
<System.Web.Services.WebServiceBindingAttribute(Name:="FilePlanDesignControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.co"& _ 
    "m.wsdl/FilePlanDesignControllerEJBBinding/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FilePlanDesignControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every operation's SoapHeaderAttribute names this field by a string, so renaming it breaks
    ''' the calls at run time rather than at compile time. The same instance goes out with each
    ''' request made through this proxy object, so changing it affects all later calls.
    ''' </summary>
    Public headerValue As SoapHeaderHandler
    
    Public Sub New()
        MyBase.New
        ' The default endpoint is a local host and port. To reach another server, assign Url after
        ' construction and before the first call.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    ''' <summary>
    ''' The request and response elements of this operation use the ClientControllerEJB namespace,
    ''' while the other operations here use FilePlanDesignControllerEJB. The empty first argument
    ''' sends an empty SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getFilePlanDesignControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is a zero-length array, matching an operation with no parameters.
        ' Invoke finds the method's SOAP metadata by this name string, so the string must stay
        ' equal to the method name.
        Dim results() As Object = Me.Invoke("getFilePlanDesignControllerAsString", New Object(-1) {})
        ' Invoke returns the reply values with the return value at index 0. An error reply from
        ' the service is raised as SoapException before this line runs.
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB")>  _
    Public Function getFilePlanViewByID(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' CType converts the Object ID to Long before sending. A numeric string such as "42"
        ' becomes 42, and Nothing becomes 0. A non-numeric string throws InvalidCastException
        ' before any request goes out. The BStr marshal hint only matters to COM callers.
        Dim results() As Object = Me.Invoke("getFilePlanViewByID", New Object() {CType(filePlanViewID,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getRelationshipDefinitionByID(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal relationshipDefinitionID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The ID goes through the same Long conversion as in getFilePlanViewByID, so a Nothing ID
        ' asks for definition 0.
        Dim results() As Object = Me.Invoke("getRelationshipDefinitionByID", New Object() {CType(relationshipDefinitionID,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB")>  _
    Public Sub deleteRelationshipDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal relationshipDefinitionID As Object)
        ' The service returns no value, so finishing without an exception is the only sign that
        ' the delete went through.
        Me.Invoke("deleteRelationshipDefinition", New Object() {CType(relationshipDefinitionID,Long)})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getAllowedComponentDefinitionSourceList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal viewId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The array order must match the parameter order: definitionId first, then viewId. For
        ' example, ("7", 3) sends 7 and 3 as two Longs.
        Dim results() As Object = Me.Invoke("getAllowedComponentDefinitionSourceList", New Object() {CType(definitionId,Long), CType(viewId,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB")>  _
    Public Function getFilePlanViewList(ByVal onlyRootNavigation As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The Boolean is passed unchanged; unlike the ID parameters, it needs no conversion.
        Dim results() As Object = Me.Invoke("getFilePlanViewList", New Object() {onlyRootNavigation})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB")>  _
    Public Function getFilePlanViewByName(ByVal filePlanViewName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The name is sent exactly as given; the client does no trimming or checking.
        Dim results() As Object = Me.Invoke("getFilePlanViewByName", New Object() {filePlanViewName})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addRelationshipDefinition(ByVal relationshipDefinitionXML As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The XML text is forwarded as an opaque string. Its structure is only checked by the
        ' service, if at all.
        Dim results() As Object = Me.Invoke("addRelationshipDefinition", New Object() {relationshipDefinitionXML})
        ' The reply element is converted to Long and boxed back into Object for the declared
        ' return type. If that conversion throws, the service has already completed the add.
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB")>  _
    Public Function getAllowedComponentDefinitionTargetList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal viewId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This works the same way as getAllowedComponentDefinitionSourceList: definitionId first,
        ' then viewId, both converted to Long.
        Dim results() As Object = Me.Invoke("getAllowedComponentDefinitionTargetList", New Object() {CType(definitionId,Long), CType(viewId,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateFilePlanView(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object, ByVal filePlanViewXML As String)
        ' The ID is converted to Long and the XML is passed through unchanged. The array keeps the
        ' ID before the XML, in parameter order.
        Me.Invoke("updateFilePlanView", New Object() {CType(filePlanViewId,Long), filePlanViewXML})
    End Sub
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB")>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This call has no parameters, so it sends an empty argument array, and the result comes
        ' back as a string.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB")>  _
    Public Function getRelationshipDefinitionListByFPViewID(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The view ID is converted to Long as elsewhere, and the reply string is returned
        ' unchanged.
        Dim results() As Object = Me.Invoke("getRelationshipDefinitionListByFPViewID", New Object() {CType(filePlanViewID,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateRelationshipDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal relationshipDefinitionID As Object, ByVal relationshipDefinitionXML As String)
        ' This follows updateFilePlanView: the ID is converted to Long, the XML is passed
        ' unchanged, and the ID comes first.
        Me.Invoke("updateRelationshipDefinition", New Object() {CType(relationshipDefinitionID,Long), relationshipDefinitionXML})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getRelationshipDefinitionList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The argument array is empty because the operation takes no parameters.
        Dim results() As Object = Me.Invoke("getRelationshipDefinitionList", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub deleteFilePlanView(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object)
        ' The ID converts as in the other calls, so Nothing is sent as view 0 rather than being
        ' rejected on the client.
        Me.Invoke("deleteFilePlanView", New Object() {CType(filePlanViewId,Long)})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addFilePlanView(ByVal filePlanViewXML As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The XML is forwarded unchanged, as in addRelationshipDefinition.
        Dim results() As Object = Me.Invoke("addFilePlanView", New Object() {filePlanViewXML})
        ' Unlike addRelationshipDefinition, the reply element is returned without conversion. Its
        ' runtime type is whatever the deserializer produced for the result element.
        Return results(0)
    End Function
End Class
