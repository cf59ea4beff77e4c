' Client proxy that turns ordinary method calls into SOAP RPC requests for a remote controller
' that manages disposal authorities, life cycle management codes with their phases and phase
' permission lists, phase definitions, and life cycle suspensions with their attached components.
' Each public method packs its arguments into an object array and passes it to the inherited
' Invoke. Invoke builds the envelope from that method's SOAP attributes, posts it to Url and
' returns the decoded result values. Identifiers come in as COM-friendly Object values and are
' converted to Long before sending, and records travel as plain strings in both directions without
' being parsed here. Url and the shared headerValue field are instance state that every call
' reads, so assign them before invoking any operation.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' No operation below sets a Binding argument, so every one of them uses the binding named here.
''' DebuggerStepThrough makes the debugger step over these thin wrappers; to trace a call, break
''' inside Invoke or on the server. SoapHttpClientProtocol supplies Url, Invoke, timeouts and
''' credentials. A SOAP fault from the server surfaces as a SoapException thrown by Invoke, and a
''' transport failure surfaces as a WebException.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="LifeCycleDesignControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/LifeCycleDesignControllerEJBBinding/")>  _
Public Class LifeCycleDesignControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every operation declares this field as an In header, so it is sent with each request and
    ''' never read from responses. It must stay a public member with exactly this name, because
    ''' the header attributes refer to it by that string.
    ''' </summary>
    Public headerValue As SoapHeaderHandler
    
    ''' <summary>
    ''' This is the only constructor, and the endpoint it sets is a local default. Callers that talk
    ''' to any other host must assign Url after construction and before the first operation.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Every Invoke posts to whatever Url holds at that moment. Changing it later redirects all
        ' subsequent calls made on the same instance.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    ''' <summary>
    ''' The empty first argument sends an empty SOAPAction. The request and response elements are
    ''' qualified with the namespace given in this operation's own attribute, not the one shared by
    ''' the rest of the class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB")>  _
    Public Function getLifeCycleDesignControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The string must equal this method's own name, because Invoke uses it to find the
        ' attributes that shape the message; renaming the method without the string breaks the
        ' call. New Object(-1) {} is a zero-length array, so no parameters are sent.
        Dim results() As Object = Me.Invoke("getLifeCycleDesignControllerAsString", New Object(-1) {})
        ' results holds the decoded return values in order, and the single result element sits at
        ' index 0. A nil result reaches the caller as Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The identifier is typed Object and marshalled as BStr so COM callers can pass it as a
    ''' string. The conversion to Long happens in the body, not at the COM boundary.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub deleteDisposalAuthority(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal disposalAuthorityId As Object)
        ' CType applies VB numeric conversion before any network traffic. For example, "42"
        ' becomes 42L and Nothing becomes 0. A non-numeric string throws InvalidCastException, so
        ' no request is sent. The converted Long, not the original Object, is what gets
        ' serialized.
        Me.Invoke("deleteDisposalAuthority", New Object() {CType(disposalAuthorityId,Long)})
    End Sub
    
    ''' <summary>
    ''' The attributes appear in a different order here than on the other operations, which has no
    ''' effect. This operation still sends headerValue and uses the shared namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDisposalAuthorityList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' No parameters are sent, so any filtering or ordering of the returned list is decided
        ' entirely by the server.
        Dim results() As Object = Me.Invoke("getDisposalAuthorityList", New Object(-1) {})
        ' The returned text is handed back untouched, and callers parse it themselves.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The identifier and the replacement text are sent as two positional parameters. RPC encoding
    ''' writes them in array order under the declared parameter names, so the array order must match
    ''' the signature.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub updateLifeCycleManagementCode(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleManagementCodeID As Object, ByVal lifeCycleManagementCodeXML As String)
        ' The XML string is passed as an ordinary string value. This proxy does not validate or
        ' reshape its content.
        Me.Invoke("updateLifeCycleManagementCode", New Object() {CType(lifeCycleManagementCodeID,Long), lifeCycleManagementCodeXML})
    End Sub
    
    ''' <summary>
    ''' Both arguments are identifiers, and each is marshalled as BStr for COM and converted on its
    ''' own.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub addComponentToLifeCycleSuspension(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleSuspensionID As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object)
        ' Array elements are converted left to right, so an invalid lifeCycleSuspensionID throws
        ' before filePlanComponentID is examined. Both values must convert for anything to be
        ' sent.
        Me.Invoke("addComponentToLifeCycleSuspension", New Object() {CType(lifeCycleSuspensionID,Long), CType(filePlanComponentID,Long)})
    End Sub
    
    ''' <summary>
    ''' The return type is declared Object with IDispatch marshalling for COM callers, but the body
    ''' always places a boxed Long in it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function addDisposalAuthority(ByVal disposalAuthorityXML As String) As <System.Xml.Serialization.SoapElementAttribute("result"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' The single string goes out unchanged, and results(0) carries the one value the server
        ' returns for this operation.
        Dim results() As Object = Me.Invoke("addDisposalAuthority", New Object() {disposalAuthorityXML})
        ' CType converts the returned value to Long. If that value cannot convert,
        ' InvalidCastException is thrown after the request has already completed on the server.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' A phase identifier is paired with a permission list string. The delete and change
    ''' permission-list operations use the same argument shape and differ only in the operation name
    ''' sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub addLifeCycleManagementCodePhasePermissionList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleCodePhaseID As Object, ByVal phasePermissionListXML As String)
        ' The return array is discarded, so completing without an exception is the only success
        ' signal.
        Me.Invoke("addLifeCycleManagementCodePhasePermissionList", New Object() {CType(lifeCycleCodePhaseID,Long), phasePermissionListXML})
    End Sub
    
    ''' <summary>
    ''' Same pattern as addDisposalAuthority: one string goes in, and a Long boxed as Object comes
    ''' out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function addLifeCycleManagementCode(ByVal xmlString As String) As <System.Xml.Serialization.SoapElementAttribute("result"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' The parameter element is named xmlString on the wire because RPC encoding takes element
        ' names from the declared parameter names. This name differs from the ones used by the
        ' other add operations.
        Dim results() As Object = Me.Invoke("addLifeCycleManagementCode", New Object() {xmlString})
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Removes a suspension by identifier only; nothing in this call touches the components
    ''' attached to it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub deleteLifeCycleSuspension(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleSuspensionID As Object)
        ' A numeric string beyond the Long range, such as "1e30", makes CType throw
        ' OverflowException before anything is sent.
        Me.Invoke("deleteLifeCycleSuspension", New Object() {CType(lifeCycleSuspensionID,Long)})
    End Sub
    
    ''' <summary>
    ''' blockStart and blockSize are plain Integers, so they need no conversion and are sent exactly
    ''' as given. Their meaning and any limits on them are enforced only by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCyclePhaseDefinitionList(ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Start is sent first and size second. Swapping them in the array would request a
        ' different block without raising any error.
        Dim results() As Object = Me.Invoke("getLifeCyclePhaseDefinitionList", New Object() {blockStart, blockSize})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Reads back the permission list for the phase identified by lifeCycleCodePhaseId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleManagementCodePhasePermissionList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleCodePhaseId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The declared name ends in Id here but in ID on the write operations. VB ignores the
        ' difference, but each parameter element is serialized with its name exactly as declared.
        Dim results() As Object = Me.Invoke("getLifeCycleManagementCodePhasePermissionList", New Object() {CType(lifeCycleCodePhaseId,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Replaces a management code phase by identifier, using the same identifier-plus-string shape
    ''' as the other update operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub updateLifeCycleManagementCodePhase(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleCodePhaseID As Object, ByVal lifeCyclePhaseXML As String)
        ' The converted identifier comes first and the phase text second, matching the declared
        ' parameter order.
        Me.Invoke("updateLifeCycleManagementCodePhase", New Object() {CType(lifeCycleCodePhaseID,Long), lifeCyclePhaseXML})
    End Sub
    
    ''' <summary>
    ''' Removes a phase definition by identifier, and nothing is returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub deleteLifeCyclePhaseDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCyclePhaseDefinitionID As Object)
        ' The same Long conversion rules apply: non-numeric text throws, and Nothing is sent as 0.
        Me.Invoke("deleteLifeCyclePhaseDefinition", New Object() {CType(lifeCyclePhaseDefinitionID,Long)})
    End Sub
    
    ''' <summary>
    ''' Looks up suspensions starting from a file plan component, the reverse of
    ''' getComponentListForLifeCycleSuspension.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleSuspensionListForComponentId(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Only the converted component identifier is sent, and the matching suspensions come back
        ' as one string.
        Dim results() As Object = Me.Invoke("getLifeCycleSuspensionListForComponentId", New Object() {CType(filePlanComponentID,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Fetches a single phase definition by identifier; the name-based lookup is
    ''' getLifeCyclePhaseDefinitionByName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCyclePhaseDefinitionById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCyclePhaseDefinitionID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' A conversion failure throws here before any request is made, just as it does in the
        ' delete operations.
        Dim results() As Object = Me.Invoke("getLifeCyclePhaseDefinitionById", New Object() {CType(lifeCyclePhaseDefinitionID,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Mirror of addComponentToLifeCycleSuspension, taking the same two identifiers in the same
    ''' order under a different operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub removeComponentFromLifeCycleSuspension(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleSuspensionID As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object)
        ' The suspension identifier must stay first, because the server receives the parameters
        ' positionally under these declared names.
        Me.Invoke("removeComponentFromLifeCycleSuspension", New Object() {CType(lifeCycleSuspensionID,Long), CType(filePlanComponentID,Long)})
    End Sub
    
    ''' <summary>
    ''' This is a zero-argument list call, like getDisposalAuthorityList. It takes none of the
    ''' paging arguments used by the phase definition and management code lists.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleSuspensionList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The empty argument array means the request body holds only the operation element, while
        ' headerValue still travels in the header.
        Dim results() As Object = Me.Invoke("getLifeCycleSuspensionList", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The permission list text is sent along with the phase identifier, not the identifier alone.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub deleteLifeCycleManagementCodePhasePermissionList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleCodePhaseID As Object, ByVal phasePermissionListXML As String)
        ' Argument order matches the add and change permission-list operations, so callers can
        ' reuse the same values.
        Me.Invoke("deleteLifeCycleManagementCodePhasePermissionList", New Object() {CType(lifeCycleCodePhaseID,Long), phasePermissionListXML})
    End Sub
    
    ''' <summary>
    ''' Fetches a single management code by identifier; the name-based lookup is
    ''' getLifeCycleManagementCodeByName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleManagementCodeById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleManagementCodeID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The converted Long is the only parameter, and the record text is returned as is.
        Dim results() As Object = Me.Invoke("getLifeCycleManagementCodeById", New Object() {CType(lifeCycleManagementCodeID,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Replaces a suspension's content, keyed by its identifier.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub updateLifeCycleSuspension(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleSuspensionID As Object, ByVal lifeCycleSuspensionXML As String)
        ' The identifier is converted before the text is added to the array, so a bad identifier
        ' stops the call before anything is sent.
        Me.Invoke("updateLifeCycleSuspension", New Object() {CType(lifeCycleSuspensionID,Long), lifeCycleSuspensionXML})
    End Sub
    
    ''' <summary>
    ''' Lists the components attached to one suspension, the counterpart of the add and remove
    ''' component operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getComponentListForLifeCycleSuspension(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleSuspensionID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Only the converted suspension identifier is sent.
        Dim results() As Object = Me.Invoke("getComponentListForLifeCycleSuspension", New Object() {CType(lifeCycleSuspensionID,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes no arguments but still sends headerValue, like every other operation in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The result is returned as the string the server produced; nothing here interprets it.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The parameter is declared LifeCycleCodePhaseID with a capital L. VB ignores that case, but
    ''' the serialized parameter element uses the name as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleManagementCodePhaseForId(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal LifeCycleCodePhaseID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' A single converted phase identifier goes out, and one string comes back.
        Dim results() As Object = Me.Invoke("getLifeCycleManagementCodePhaseForId", New Object() {CType(LifeCycleCodePhaseID,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Third operation with the phase-identifier-plus-permission-list shape; only the operation
    ''' name distinguishes it from the add and delete variants.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub changeLifeCycleManagementCodePhasePermissionList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleCodePhaseID As Object, ByVal phasePermissionListXML As String)
        ' No value is returned, so server-side rejection is visible only as a SoapException from
        ' Invoke.
        Me.Invoke("changeLifeCycleManagementCodePhasePermissionList", New Object() {CType(lifeCycleCodePhaseID,Long), phasePermissionListXML})
    End Sub
    
    ''' <summary>
    ''' Deletes a management code by identifier; its phases are not addressed separately by this
    ''' call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub deleteLifeCycleManagementCode(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleManagementCodeID As Object)
        ' Nothing is accepted by the conversion and sent as 0, so callers should pass a real
        ' identifier.
        Me.Invoke("deleteLifeCycleManagementCode", New Object() {CType(lifeCycleManagementCodeID,Long)})
    End Sub
    
    ''' <summary>
    ''' Lookup by name. The string is sent unchanged, so any trimming or case handling happens on
    ''' the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleSuspensionByName(ByVal lifeCycleSuspensionName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' No conversion is applied because the parameter is already a String.
        Dim results() As Object = Me.Invoke("getLifeCycleSuspensionByName", New Object() {lifeCycleSuspensionName})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Fetches one disposal authority by identifier; the full set comes from
    ''' getDisposalAuthorityList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getDisposalAuthorityById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal disposalAuthorityId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The identifier is converted to Long here, exactly as in deleteDisposalAuthority and
        ' updateDisposalAuthority.
        Dim results() As Object = Me.Invoke("getDisposalAuthorityById", New Object() {CType(disposalAuthorityId,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Paged like getLifeCyclePhaseDefinitionList, with the same Integer pair passed straight
    ''' through.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleManagementCodeList(ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The order is again start then size, matching the declared parameters.
        Dim results() As Object = Me.Invoke("getLifeCycleManagementCodeList", New Object() {blockStart, blockSize})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Adds a phase definition from a string and returns the server's value as a Long boxed in
    ''' Object, the same shape as the other add operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function addLifeCyclePhaseDefinition(ByVal lifeCyclePhaseDefinitionXML As String) As <System.Xml.Serialization.SoapElementAttribute("result"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' The text is the only parameter, sent under the name lifeCyclePhaseDefinitionXML.
        Dim results() As Object = Me.Invoke("addLifeCyclePhaseDefinition", New Object() {lifeCyclePhaseDefinitionXML})
        ' The returned value is converted to Long and then boxed again by the Object return type.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Adds a suspension from a string, returning a Long boxed as Object like the other add
    ''' operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function addLifeCycleSuspension(ByVal lifeCycleSuspensionXML As String) As <System.Xml.Serialization.SoapElementAttribute("result"), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)> Object
        ' The string goes out untouched, and the single result is read from index 0.
        Dim results() As Object = Me.Invoke("addLifeCycleSuspension", New Object() {lifeCycleSuspensionXML})
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Name-based lookup for phase definitions, parallel to getLifeCycleSuspensionByName and
    ''' getLifeCycleManagementCodeByName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCyclePhaseDefinitionByName(ByVal lifeCyclePhaseDefName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The name is sent under the declared parameter name lifeCyclePhaseDefName.
        Dim results() As Object = Me.Invoke("getLifeCyclePhaseDefinitionByName", New Object() {lifeCyclePhaseDefName})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Fetches one suspension by identifier; getLifeCycleSuspensionByName is the string-keyed
    ''' alternative.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleSuspensionById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleSuspensionID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Conversion happens before the request, so an unconvertible identifier never reaches the
        ' server.
        Dim results() As Object = Me.Invoke("getLifeCycleSuspensionById", New Object() {CType(lifeCycleSuspensionID,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Unlike the other phase-level operations, this one takes a management code identifier rather
    ''' than a phase identifier.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleManagementCodePhaseList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCycleCodeID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The converted code identifier is the only argument, and the phases come back as one
        ' string.
        Dim results() As Object = Me.Invoke("getLifeCycleManagementCodePhaseList", New Object() {CType(lifeCycleCodeID,Long)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Looks up a management code by name and returns the server's text unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Function getLifeCycleManagementCodeByName(ByVal lifeCycleManagementCodeName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The name is sent as an ordinary string, and no conversion applies.
        Dim results() As Object = Me.Invoke("getLifeCycleManagementCodeByName", New Object() {lifeCycleManagementCodeName})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Replaces a disposal authority by identifier, using the same identifier-plus-string shape as
    ''' the other update operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub updateDisposalAuthority(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal disposalAuthorityId As Object, ByVal disposalAuthorityXML As String)
        ' The identifier is converted and placed first, and the record text follows in the second
        ' position.
        Me.Invoke("updateDisposalAuthority", New Object() {CType(disposalAuthorityId,Long), disposalAuthorityXML})
    End Sub
    
    ''' <summary>
    ''' Replaces a phase definition by identifier, and nothing is returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LifeCycleDesignControllerEJB")>  _
    Public Sub updateLifeCyclePhaseDefinition(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal lifeCyclePhaseDefinitionID As Object, ByVal lifeCyclePhaseDefinitionXML As String)
        ' Like every operation here, this call blocks until the server responds or Invoke throws.
        Me.Invoke("updateLifeCyclePhaseDefinition", New Object() {CType(lifeCyclePhaseDefinitionID,Long), lifeCyclePhaseDefinitionXML})
    End Sub
    
End Class
