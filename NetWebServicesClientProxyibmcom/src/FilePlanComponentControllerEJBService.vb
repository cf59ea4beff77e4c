' Acts as a client proxy for a remote SOAP service that manages file plan components. Every public
' call is turned by the base SoapHttpClientProtocol into an RPC-style SOAP request sent over HTTP
' to Url, and the first value of the reply is converted to the declared return type. Each remote
' operation appears three times: a blocking method, a Begin method that starts the same request
' and returns an IAsyncResult, and an End method that completes it. All operations share the
' headerValue field, which the framework copies into an inbound SOAP header on each request, so
' its value at call time is what the server receives. Begin methods name their operation by string
' and rely on the matching blocking method's attributes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Imports NetSoapHeaderHandler


''' <summary>
''' Stepping into any call skips these members under the debugger. The binding name and namespace
''' identify the WSDL binding that the operations below belong to. Inheriting SoapHttpClientProtocol
''' supplies Url, Timeout, Credentials, Invoke, BeginInvoke and EndInvoke, which are the only
''' machinery used here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="FilePlanComponentControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/FilePlanComponentControllerEJBBinding/")>  _
Public Class FilePlanComponentControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every operation's SoapHeaderAttribute names this field by the string "headerValue", and the
    ''' framework finds it through reflection. Renaming or removing it therefore breaks all
    ''' operations when they are first used, even though the code still compiles. An instance shared
    ''' across threads shares this one header, so concurrent calls with different header contents
    ''' need separate proxy instances.
    ''' </summary>
    Public headerValue As SoapHeaderHandler
    
    ''' <summary>
    ''' Each new proxy starts with a fixed local endpoint. To reach any other server, assign Url
    ''' after construction and before the first call, because Invoke reads Url on every request.
    ''' </summary>
    Public Sub New()
        ' The base constructor must run first so the protocol state exists before Url is assigned
        ' on the next line.
        MyBase.New
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    ''' <summary>
    ''' Every blocking method in this class has this shape. Invoke finds this method by its name
    ''' string and serializes the arguments by position, in RPC style, under RequestNamespace. It
    ''' sends them with an empty SOAPAction and the headerValue header, then returns the reply
    ''' values as an Object array whose first slot holds the element named "result". A SOAP fault
    ''' surfaces as a SoapException and a transport failure as a WebException, both thrown from
    ''' Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getTargetList(ByVal filePlanViewId As Long, ByVal filePlanComponentId As Long, ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Here filePlanViewId precedes filePlanComponentId, while several other operations put the
        ' component id first. Both are Long, so swapping them compiles and sends the wrong ids
        ' with no error. blockStart and blockSize are 32-bit: under Option Strict Off, a caller
        ' passing a Long above 2147483647 gets an OverflowException at the call site before any
        ' request is made.
        Dim results() As Object = Me.Invoke("getTargetList", New Object() {filePlanViewId, filePlanComponentId, blockStart, blockSize})
        ' CType unboxes the reply. If results(0) is Nothing the method returns Nothing rather than
        ' an empty string, so callers should test for both.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback, if supplied, runs when the reply
    ''' arrives, and asyncState is handed back unchanged as IAsyncResult.AsyncState. The string
    ''' "getTargetList" must stay identical to the blocking method's name, because the serializer
    ''' takes the parameter and header metadata from that method.
    ''' </summary>
    Public Function BegingetTargetList(ByVal filePlanViewId As Long, ByVal filePlanComponentId As Long, ByVal blockStart As Integer, ByVal blockSize As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getTargetList", New Object() {filePlanViewId, filePlanComponentId, blockStart, blockSize}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult returned by BegingetTargetList.
    ''' </summary>
    Public Function EndgetTargetList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' EndInvoke blocks until the request finishes if it has not already. Any fault or
        ' transport error is thrown here, not from the callback, so it must be called to observe
        ' failures.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a component id and a permission list and returns the service's Long reply. The proxy
    ''' never parses permissionList; its format and the handling of an empty string are decided by
    ''' the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function addPermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' Two arguments, id first and list second, matching the declared parameter order that
        ' Invoke relies on.
        Dim results() As Object = Me.Invoke("addPermissions", New Object() {filePlanComponentID, permissionList})
        ' A boxed Long converts directly. If results(0) is Nothing, CType yields 0, so an absent
        ' result cannot be told apart from a returned 0.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of addPermissions, with the same arguments and the same operation name
    ''' string.
    ''' </summary>
    Public Function BeginaddPermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("addPermissions", New Object() {filePlanComponentID, permissionList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the same Long as the blocking form, with 0 when the reply value is Nothing.
    ''' </summary>
    Public Function EndaddPermissions(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' The header attribute is listed before the RPC attribute here; attribute order has no effect,
    ''' and the same headerValue is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getAllowedHostActionList(ByVal hostRecordList As String, ByVal recordHostID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The string comes before the Long id, the reverse of most operations in this class. The
        ' array must keep the declared parameter order, or the serializer pairs values with the
        ' wrong parameters.
        Dim results() As Object = Me.Invoke("getAllowedHostActionList", New Object() {hostRecordList, recordHostID})
        ' The list comes back as one string, which this proxy does not interpret.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form; pass the result to EndgetAllowedHostActionList to get the string.
    ''' </summary>
    Public Function BegingetAllowedHostActionList(ByVal hostRecordList As String, ByVal recordHostID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getAllowedHostActionList", New Object() {hostRecordList, recordHostID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Yields the same string the blocking form would, or Nothing if the reply value is Nothing.
    ''' </summary>
    Public Function EndgetAllowedHostActionList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' A one-way-looking operation that still waits for a SOAP response, because Invoke is
    ''' request/response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub removeFromSource(ByVal filePlanComponentId As Long, ByVal sourceId As Long, ByVal filePlanViewId As Long)
        ' Nothing is returned, so the Object array from Invoke is discarded; finishing without an
        ' exception is the only sign of success.
        Me.Invoke("removeFromSource", New Object() {filePlanComponentId, sourceId, filePlanViewId})
    End Sub
    
    ''' <summary>
    ''' The three Long arguments go in the order component, source, view, matching the blocking
    ''' form.
    ''' </summary>
    Public Function BeginremoveFromSource(ByVal filePlanComponentId As Long, ByVal sourceId As Long, ByVal filePlanViewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("removeFromSource", New Object() {filePlanComponentId, sourceId, filePlanViewId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' There is no value to return, but the call is still needed to surface any fault from the
    ''' asynchronous request.
    ''' </summary>
    Public Sub EndremoveFromSource(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Takes a Boolean flag next to the component id; the proxy applies no logic to it and sends it
    ''' as a boolean parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Sub inheritFromParent(ByVal filePlanComponentID As Long, ByVal resetDescendentsFlg As Boolean)
        ' The Boolean is boxed into the argument array like the ids; False and True are both sent
        ' explicitly, never omitted.
        Me.Invoke("inheritFromParent", New Object() {filePlanComponentID, resetDescendentsFlg})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of inheritFromParent.
    ''' </summary>
    Public Function BegininheritFromParent(ByVal filePlanComponentID As Long, ByVal resetDescendentsFlg As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("inheritFromParent", New Object() {filePlanComponentID, resetDescendentsFlg}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndinheritFromParent(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Same argument layout as removeFromSource, with a target id in place of the source id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub removeTarget(ByVal filePlanComponentId As Long, ByVal targetId As Long, ByVal filePlanViewId As Long)
        ' The view id comes last here, whereas getTargetList takes it first. All three are Long,
        ' so a wrong order compiles silently.
        Me.Invoke("removeTarget", New Object() {filePlanComponentId, targetId, filePlanViewId})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of removeTarget with identical argument order.
    ''' </summary>
    Public Function BeginremoveTarget(ByVal filePlanComponentId As Long, ByVal targetId As Long, ByVal filePlanViewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("removeTarget", New Object() {filePlanComponentId, targetId, filePlanViewId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndremoveTarget(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Single-argument lookup that returns a Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getFilePlanComponentPrimaryViewId(ByVal filePlanComponentId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' A one-element argument array still has to be built, because Invoke always takes an
        ' Object array.
        Dim results() As Object = Me.Invoke("getFilePlanComponentPrimaryViewId", New Object() {filePlanComponentId})
        ' If results(0) is Nothing, CType gives 0, which a caller may need to treat as "no value".
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFilePlanComponentPrimaryViewId.
    ''' </summary>
    Public Function BegingetFilePlanComponentPrimaryViewId(ByVal filePlanComponentId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentPrimaryViewId", New Object() {filePlanComponentId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the same Long as the blocking form.
    ''' </summary>
    Public Function EndgetFilePlanComponentPrimaryViewId(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Sends only the component id; which user the result applies to is not passed as an argument
    ''' here, so anything that distinguishes users can reach the server only through headerValue or
    ''' the connection.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getEffectiveUserPermissionsList(ByVal filePlanComponentID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Single Long argument in a one-element array.
        Dim results() As Object = Me.Invoke("getEffectiveUserPermissionsList", New Object() {filePlanComponentID})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getEffectiveUserPermissionsList.
    ''' </summary>
    Public Function BegingetEffectiveUserPermissionsList(ByVal filePlanComponentID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getEffectiveUserPermissionsList", New Object() {filePlanComponentID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result or Nothing.
    ''' </summary>
    Public Function EndgetEffectiveUserPermissionsList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a component id with a list string and returns nothing; the list format is left
    ''' entirely to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub addSource(ByVal filePlanComponentId As Long, ByVal sourceList As String)
        ' The reply carries no value, so only an exception reports failure.
        Me.Invoke("addSource", New Object() {filePlanComponentId, sourceList})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of addSource.
    ''' </summary>
    Public Function BeginaddSource(ByVal filePlanComponentId As Long, ByVal sourceList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("addSource", New Object() {filePlanComponentId, sourceList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Call this to observe whether the asynchronous addSource failed.
    ''' </summary>
    Public Sub EndaddSource(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Takes only a component id and returns nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub resetDescendents(ByVal filePlanComponentID As Long)
        ' As with every void operation here, a successful return means only that the server sent a
        ' non-fault response.
        Me.Invoke("resetDescendents", New Object() {filePlanComponentID})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of resetDescendents.
    ''' </summary>
    Public Function BeginresetDescendents(ByVal filePlanComponentID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("resetDescendents", New Object() {filePlanComponentID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndresetDescendents(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Creates a component from a definition id, an XML string and a parent id, and returns a Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function addFilePlanComponent(ByVal definitionId As Long, ByVal filePlanXml As String, ByVal parentFilePlanCompID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' The XML is sent as an ordinary string parameter, so the serializer escapes its markup
        ' instead of embedding it as child elements. The parent id comes last.
        Dim results() As Object = Me.Invoke("addFilePlanComponent", New Object() {definitionId, filePlanXml, parentFilePlanCompID})
        ' If results(0) is Nothing, CType turns it into 0 rather than throwing.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Asynchronous form, with arguments in the same order as addFilePlanComponent.
    ''' </summary>
    Public Function BeginaddFilePlanComponent(ByVal definitionId As Long, ByVal filePlanXml As String, ByVal parentFilePlanCompID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("addFilePlanComponent", New Object() {definitionId, filePlanXml, parentFilePlanCompID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the Long from the completed request.
    ''' </summary>
    Public Function EndaddFilePlanComponent(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Updates a component from an XML string, with a Boolean forceUpdate flag sent unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub updateFilePlanComponent(ByVal filePlanComponentId As Long, ByVal componentXML As String, ByVal forceUpdate As Boolean)
        ' The argument order is id, XML, flag; the XML string is escaped on the wire just as in
        ' addFilePlanComponent.
        Me.Invoke("updateFilePlanComponent", New Object() {filePlanComponentId, componentXML, forceUpdate})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of updateFilePlanComponent.
    ''' </summary>
    Public Function BeginupdateFilePlanComponent(ByVal filePlanComponentId As Long, ByVal componentXML As String, ByVal forceUpdate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("updateFilePlanComponent", New Object() {filePlanComponentId, componentXML, forceUpdate}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndupdateFilePlanComponent(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Unlike getTargetList, this paging call has a blockSize but no blockStart; instead it has a
    ''' Boolean startFlg and a record host id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getRegisteredPermissionDescendants(ByVal filePlanComponentID As Long, ByVal blockSize As Integer, ByVal startFlg As Boolean, ByVal recordHostId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Four arguments of three types (Long, Integer, Boolean, Long). blockSize accepts only
        ' 32-bit values, so a larger Long from the caller overflows before sending.
        Dim results() As Object = Me.Invoke("getRegisteredPermissionDescendants", New Object() {filePlanComponentID, blockSize, startFlg, recordHostId})
        ' The page is returned as a single string; the proxy does no splitting.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getRegisteredPermissionDescendants.
    ''' </summary>
    Public Function BegingetRegisteredPermissionDescendants(ByVal filePlanComponentID As Long, ByVal blockSize As Integer, ByVal startFlg As Boolean, ByVal recordHostId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getRegisteredPermissionDescendants", New Object() {filePlanComponentID, blockSize, startFlg, recordHostId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string page, or Nothing.
    ''' </summary>
    Public Function EndgetRegisteredPermissionDescendants(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Two Long ids, component first and view second, the reverse of getTargetList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getAllowedTargetList(ByVal filePlanComponentId As Long, ByVal filePlanViewId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both values are Long, so swapping them still compiles and serializes without error.
        Dim results() As Object = Me.Invoke("getAllowedTargetList", New Object() {filePlanComponentId, filePlanViewId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getAllowedTargetList.
    ''' </summary>
    Public Function BegingetAllowedTargetList(ByVal filePlanComponentId As Long, ByVal filePlanViewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getAllowedTargetList", New Object() {filePlanComponentId, filePlanViewId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetAllowedTargetList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes a list string and a Date. The date is sent as a dateTime value, unlike
    ''' getNextEligiblePhase, which takes its reference date as a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Sub supercede(ByVal filePlanComponentList As String, ByVal supercedeDate As Date)
        ' The Date is boxed as a DateTime and serialized by the framework, so the Kind the caller
        ' gives it (local, UTC or unspecified) affects the text that is sent.
        Me.Invoke("supercede", New Object() {filePlanComponentList, supercedeDate})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of supercede, with the same Date handling.
    ''' </summary>
    Public Function Beginsupercede(ByVal filePlanComponentList As String, ByVal supercedeDate As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("supercede", New Object() {filePlanComponentList, supercedeDate}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub Endsupercede(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Writes one named field of a component. Both the field name and the value are strings, so no
    ''' typing or validation happens on this side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub setFilePlanComponentField(ByVal filePlanComponentId As Long, ByVal fieldName As String, ByVal fieldValue As String)
        ' The argument order is id, name, value; swapping name and value compiles, because both
        ' are String.
        Me.Invoke("setFilePlanComponentField", New Object() {filePlanComponentId, fieldName, fieldValue})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of setFilePlanComponentField.
    ''' </summary>
    Public Function BeginsetFilePlanComponentField(ByVal filePlanComponentId As Long, ByVal fieldName As String, ByVal fieldValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("setFilePlanComponentField", New Object() {filePlanComponentId, fieldName, fieldValue}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndsetFilePlanComponentField(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Four Long arguments: view, component, old source and new source, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Sub setSource(ByVal viewId As Long, ByVal filePlanComponentId As Long, ByVal oldSourceId As Long, ByVal newSourceId As Long)
        ' Every argument is Long, so exchanging oldSourceId and newSourceId compiles and is sent
        ' without complaint.
        Me.Invoke("setSource", New Object() {viewId, filePlanComponentId, oldSourceId, newSourceId})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of setSource.
    ''' </summary>
    Public Function BeginsetSource(ByVal viewId As Long, ByVal filePlanComponentId As Long, ByVal oldSourceId As Long, ByVal newSourceId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("setSource", New Object() {viewId, filePlanComponentId, oldSourceId, newSourceId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndsetSource(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Same signature as addPermissions, changePermissions and deletePermissions; only the
    ''' operation name string differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function setPermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' The operation name string is what selects this service operation, so a copy-and-paste
        ' slip in this string would call a different permission operation with the same arguments.
        Dim results() As Object = Me.Invoke("setPermissions", New Object() {filePlanComponentID, permissionList})
        ' If results(0) is Nothing, the result is 0.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of setPermissions.
    ''' </summary>
    Public Function BeginsetPermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("setPermissions", New Object() {filePlanComponentID, permissionList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the Long from the completed request.
    ''' </summary>
    Public Function EndsetPermissions(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Reads one named field. includeInherited is passed through as a Boolean and decides nothing
    ''' in this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getFilePlanComponentField(ByVal filePlanComponentId As Long, ByVal fieldName As String, ByVal includeInherited As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The argument order is id, field name, flag.
        Dim results() As Object = Me.Invoke("getFilePlanComponentField", New Object() {filePlanComponentId, fieldName, includeInherited})
        ' Returns the field value as a string, or Nothing when results(0) is Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFilePlanComponentField.
    ''' </summary>
    Public Function BegingetFilePlanComponentField(ByVal filePlanComponentId As Long, ByVal fieldName As String, ByVal includeInherited As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentField", New Object() {filePlanComponentId, fieldName, includeInherited}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the same string the blocking form would.
    ''' </summary>
    Public Function EndgetFilePlanComponentField(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Counterpart of setSource for targets, with the same four-Long layout.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Sub setTarget(ByVal viewId As Long, ByVal filePlanComponentId As Long, ByVal oldTargetId As Long, ByVal newTargetId As Long)
        ' The view id comes first, then component, old target and new target.
        Me.Invoke("setTarget", New Object() {viewId, filePlanComponentId, oldTargetId, newTargetId})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of setTarget.
    ''' </summary>
    Public Function BeginsetTarget(ByVal viewId As Long, ByVal filePlanComponentId As Long, ByVal oldTargetId As Long, ByVal newTargetId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("setTarget", New Object() {viewId, filePlanComponentId, oldTargetId, newTargetId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndsetTarget(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Both arguments are strings, passed through unparsed; the result is also a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getAutoClassifyString(ByVal autoClassifyProg As String, ByVal objectToAutoClassify As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The order is autoClassifyProg then objectToAutoClassify; both are String, so a swap
        ' would not be caught.
        Dim results() As Object = Me.Invoke("getAutoClassifyString", New Object() {autoClassifyProg, objectToAutoClassify})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getAutoClassifyString.
    ''' </summary>
    Public Function BegingetAutoClassifyString(ByVal autoClassifyProg As String, ByVal objectToAutoClassify As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getAutoClassifyString", New Object() {autoClassifyProg, objectToAutoClassify}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetAutoClassifyString(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Looks up by definition id rather than by component id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getFilePlanComponentStructure(ByVal definitionId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' One Long argument.
        Dim results() As Object = Me.Invoke("getFilePlanComponentStructure", New Object() {definitionId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFilePlanComponentStructure.
    ''' </summary>
    Public Function BegingetFilePlanComponentStructure(ByVal definitionId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentStructure", New Object() {definitionId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetFilePlanComponentStructure(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Resolves a path string to one Long id; getFilePlanComponentIdListByFullPath is the
    ''' string-returning variant for the same input.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getFilePlanComponentIdByFullPath(ByVal fullPath As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' The path is sent as-is; no trimming or separator handling happens here.
        Dim results() As Object = Me.Invoke("getFilePlanComponentIdByFullPath", New Object() {fullPath})
        ' A reply of Nothing becomes 0 through CType, so 0 may mean "not found" only if the server
        ' never uses 0 as a real id.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFilePlanComponentIdByFullPath.
    ''' </summary>
    Public Function BegingetFilePlanComponentIdByFullPath(ByVal fullPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentIdByFullPath", New Object() {fullPath}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the Long from the completed request.
    ''' </summary>
    Public Function EndgetFilePlanComponentIdByFullPath(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' The paging parameters and their order are the same as getTargetList: view, component,
    ''' blockStart, blockSize.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getSourceList(ByVal filePlanViewId As Long, ByVal filePlanComponentId As Long, ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' As in getTargetList, the Integer paging values limit blockStart and blockSize to 32-bit
        ' range.
        Dim results() As Object = Me.Invoke("getSourceList", New Object() {filePlanViewId, filePlanComponentId, blockStart, blockSize})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getSourceList.
    ''' </summary>
    Public Function BegingetSourceList(ByVal filePlanViewId As Long, ByVal filePlanComponentId As Long, ByVal blockStart As Integer, ByVal blockSize As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getSourceList", New Object() {filePlanViewId, filePlanComponentId, blockStart, blockSize}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string page, or Nothing.
    ''' </summary>
    Public Function EndgetSourceList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes no arguments; the request carries only the operation element and the headerValue
    ''' header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is a zero-length array, because an upper bound of -1 means no
        ' elements. Invoke still needs an array even when there are no parameters.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        ' Reads the single "result" value from the reply.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Only the callback and asyncState are needed, because the operation has no parameters.
    ''' </summary>
    Public Function BegingetBeanId(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same empty array as the blocking form.
        Return Me.BeginInvoke("getBeanId", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetBeanId(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Target counterpart of addSource: an id plus a list string, with no return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub addTarget(ByVal filePlanComponentId As Long, ByVal targetList As String)
        ' The list is sent unparsed, in the order id then list.
        Me.Invoke("addTarget", New Object() {filePlanComponentId, targetList})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of addTarget.
    ''' </summary>
    Public Function BeginaddTarget(ByVal filePlanComponentId As Long, ByVal targetList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("addTarget", New Object() {filePlanComponentId, targetList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EndaddTarget(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' referenceDate is a String here, so no date parsing or formatting happens on this side; the
    ''' caller must supply text in whatever form the server accepts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getNextEligiblePhase(ByVal filePlanComponentID As Long, ByVal referenceDate As String, ByVal phaseID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Arguments go in the order component id, date text, phase id.
        Dim results() As Object = Me.Invoke("getNextEligiblePhase", New Object() {filePlanComponentID, referenceDate, phaseID})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getNextEligiblePhase.
    ''' </summary>
    Public Function BegingetNextEligiblePhase(ByVal filePlanComponentID As Long, ByVal referenceDate As String, ByVal phaseID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getNextEligiblePhase", New Object() {filePlanComponentID, referenceDate, phaseID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetNextEligiblePhase(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Three Long ids: component, record host and definition, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getPermissionList(ByVal filePlanComponentID As Long, ByVal recordHostID As Long, ByVal filePlanCompDefinitionID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' All three are Long, so the compiler cannot detect a mix-up in their order.
        Dim results() As Object = Me.Invoke("getPermissionList", New Object() {filePlanComponentID, recordHostID, filePlanCompDefinitionID})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getPermissionList.
    ''' </summary>
    Public Function BegingetPermissionList(ByVal filePlanComponentID As Long, ByVal recordHostID As Long, ByVal filePlanCompDefinitionID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getPermissionList", New Object() {filePlanComponentID, recordHostID, filePlanCompDefinitionID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetPermissionList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes only an id and returns a string, while getFullPathById also takes a view id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getFullPathListById(ByVal fileComponentId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The parameter is named fileComponentId here, but it is sent positionally, so its name
        ' does not reach the wire in RPC encoding beyond the parameter element.
        Dim results() As Object = Me.Invoke("getFullPathListById", New Object() {fileComponentId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFullPathListById.
    ''' </summary>
    Public Function BegingetFullPathListById(ByVal fileComponentId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFullPathListById", New Object() {fileComponentId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetFullPathListById(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' recordHostAction is an Integer, not a Long, so values outside 32-bit range overflow at the
    ''' call site.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Sub deleteFilePlanComponent(ByVal filePlanComponentId As Long, ByVal recordHostAction As Integer)
        ' No result is read; a normal return means the server replied without a fault.
        Me.Invoke("deleteFilePlanComponent", New Object() {filePlanComponentId, recordHostAction})
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of deleteFilePlanComponent.
    ''' </summary>
    Public Function BegindeleteFilePlanComponent(ByVal filePlanComponentId As Long, ByVal recordHostAction As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("deleteFilePlanComponent", New Object() {filePlanComponentId, recordHostAction}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the request and throws any failure it produced.
    ''' </summary>
    Public Sub EnddeleteFilePlanComponent(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Same shape as setPermissions and addPermissions; only the operation name string sent
    ''' differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function changePermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' Id first, list second.
        Dim results() As Object = Me.Invoke("changePermissions", New Object() {filePlanComponentID, permissionList})
        ' If results(0) is Nothing, the result is 0.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of changePermissions.
    ''' </summary>
    Public Function BeginchangePermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("changePermissions", New Object() {filePlanComponentID, permissionList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the Long from the completed request.
    ''' </summary>
    Public Function EndchangePermissions(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Fetches a component by id; the returned string is not parsed here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getFilePlanComponentById(ByVal filePlanComponentId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' One Long argument.
        Dim results() As Object = Me.Invoke("getFilePlanComponentById", New Object() {filePlanComponentId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFilePlanComponentById.
    ''' </summary>
    Public Function BegingetFilePlanComponentById(ByVal filePlanComponentId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentById", New Object() {filePlanComponentId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetFilePlanComponentById(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Same signature as the other permission operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function deletePermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' Id first, list second, as with addPermissions.
        Dim results() As Object = Me.Invoke("deletePermissions", New Object() {filePlanComponentID, permissionList})
        ' If results(0) is Nothing, the result is 0.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of deletePermissions.
    ''' </summary>
    Public Function BegindeletePermissions(ByVal filePlanComponentID As Long, ByVal permissionList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("deletePermissions", New Object() {filePlanComponentID, permissionList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the Long from the completed request.
    ''' </summary>
    Public Function EnddeletePermissions(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Source counterpart of getAllowedTargetList, with the component id before the view id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB")>  _
    Public Function getAllowedSourceList(ByVal filePlanComponentId As Long, ByVal filePlanViewId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both ids are Long, so their order is checked only by matching it against the signature.
        Dim results() As Object = Me.Invoke("getAllowedSourceList", New Object() {filePlanComponentId, filePlanViewId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getAllowedSourceList.
    ''' </summary>
    Public Function BegingetAllowedSourceList(ByVal filePlanComponentId As Long, ByVal filePlanViewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getAllowedSourceList", New Object() {filePlanComponentId, filePlanViewId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetAllowedSourceList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Same input as getFilePlanComponentIdByFullPath, but the reply is kept as a string instead of
    ''' being converted to Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getFilePlanComponentIdListByFullPath(ByVal fullPath As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The path string is passed unchanged.
        Dim results() As Object = Me.Invoke("getFilePlanComponentIdListByFullPath", New Object() {fullPath})
        ' Because the result stays a String, a missing value comes back as Nothing rather than 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFilePlanComponentIdListByFullPath.
    ''' </summary>
    Public Function BegingetFilePlanComponentIdListByFullPath(ByVal fullPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentIdListByFullPath", New Object() {fullPath}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetFilePlanComponentIdListByFullPath(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes a view id in addition to the component id, unlike getFullPathListById.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getFullPathById(ByVal fileComponentId As Long, ByVal viewId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Component id first, view id second.
        Dim results() As Object = Me.Invoke("getFullPathById", New Object() {fileComponentId, viewId})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFullPathById.
    ''' </summary>
    Public Function BegingetFullPathById(ByVal fileComponentId As Long, ByVal viewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFullPathById", New Object() {fileComponentId, viewId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetFullPathById(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Looks a component up by a bar code string, which is sent without trimming or validation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getFilePlanComponentByBarCode(ByVal barCode As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' One String argument; passing Nothing sends a nil parameter rather than raising an error
        ' here.
        Dim results() As Object = Me.Invoke("getFilePlanComponentByBarCode", New Object() {barCode})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getFilePlanComponentByBarCode.
    ''' </summary>
    Public Function BegingetFilePlanComponentByBarCode(ByVal barCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentByBarCode", New Object() {barCode}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing.
    ''' </summary>
    Public Function EndgetFilePlanComponentByBarCode(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes a list of components as one string, unlike getAllowedHostActionList, which also takes
    ''' a record host id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=true)>  _
    Public Function getAllowedLocalActionList(ByVal filePlanComponentList As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The single list string is the only argument.
        Dim results() As Object = Me.Invoke("getAllowedLocalActionList", New Object() {filePlanComponentList})
        ' The allowed actions come back as one string for the caller to interpret.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of getAllowedLocalActionList, with the same operation name string.
    ''' </summary>
    Public Function BegingetAllowedLocalActionList(ByVal filePlanComponentList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getAllowedLocalActionList", New Object() {filePlanComponentList}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string result, or Nothing, and throws any fault from the asynchronous request.
    ''' </summary>
    Public Function EndgetAllowedLocalActionList(ByVal asyncResult As System.IAsyncResult) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
End Class
