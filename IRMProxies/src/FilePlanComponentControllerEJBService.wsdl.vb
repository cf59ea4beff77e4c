' A synchronous SOAP RPC client that forwards each public method to a remote operation of the same
' name through the inherited Invoke call. Each method packs its arguments into an object array,
' converting every identifier passed as Object to a 64-bit Long with CLng first, then blocks until
' the reply arrives. Functions return element 0 of the reply either as a String or as a Long boxed
' in Object, while Subs discard the reply. All calls share two pieces of instance state: the
' endpoint Url set in the constructor and the headerValue field, which goes out as an inbound SOAP
' header on every request. A stream id returned as a Long by one of the open calls is the value
' that the write, read and close calls take back.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The client proxy class. It inherits SOAP serialization, HTTP transport and the Invoke dispatcher
''' from SoapHttpClientProtocol, and the binding attribute names the WSDL binding its methods belong
''' to. An instance holds its Url and headerValue between calls, so one instance is normally
''' configured once and then reused. Concurrent calls from several threads on one instance would all
''' see the same headerValue.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="FilePlanComponentControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/FilePlanComponentControllerEJBBinding/")>  _
Public Class FilePlanComponentControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every method carries a SoapHeaderAttribute naming this field with direction In, so whatever
    ''' object the field holds when a method is called is serialized into that request's SOAP
    ''' header. Nothing is ever read back into it. Assign it before the first call, and change it
    ''' between calls to change the header that later requests carry.
    ''' </summary>
    Public headerValue As SoapHeaderHandler
    
    ''' <summary>
    ''' Sets up the base protocol and points the proxy at a fixed endpoint on the local machine.
    ''' Callers that reach another server must overwrite Url after construction and before the first
    ''' call, because each Invoke posts to whatever Url holds at that moment.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Every operation in the class shares this single endpoint. Only the operation name and
        ' the namespace in the method attributes tell the calls apart on the wire.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    ''' <summary>
    ''' Takes no arguments and returns the server's reply as text. Its request and response
    ''' namespace differ from the namespace shared by every other method in this class, so the
    ''' server receives this call under that other namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is a zero-length array, so the RPC message carries the operation
        ' element with no parameter children.
        Dim results() As Object = Me.Invoke("getFilePlanComponentControllerAsString", New Object(-1) {})
        ' The reply's first element holds the return value. If the server sends a nil result, the
        ' CType to String yields Nothing rather than raising an error.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Asks the server to open a stream for writing named content on a component and host, and
    ''' returns the stream id as a boxed Long. Pass that value unchanged to writeContentStream and
    ''' closeContentStream: both run it back through CLng, which leaves a Long as it is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function openContentStreamForWrite(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal fpcId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostId As Object, ByVal contentName As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' fpcId and hostId arrive as Object so that COM callers can pass strings. CLng parses them
        ' before anything is sent, so "42" becomes 42L, while a non-numeric string throws
        ' InvalidCastException locally and no request goes out.
        Dim results() As Object = Me.Invoke("openContentStreamForWrite", New Object() {CLng(fpcId), CLng(hostId), contentName})
        ' The result is converted to Long and boxed back into Object for the declared return type.
        ' If the server sends nil, CType(Nothing, Long) gives 0 instead of failing.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Fetches one block of a component's target list within a view. blockStart and blockSize are
    ''' passed through unchanged as Integers, so paging rules such as the index base and the
    ''' behaviour past the end belong to the server, and the client does no range checking.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getTargetList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The view id goes first in the argument array, ahead of the component id. RPC encoding is
        ' positional by parameter, so the order of this array must match the method's parameter
        ' list.
        Dim results() As Object = Me.Invoke("getTargetList", New Object() {CLng(filePlanViewId), CLng(filePlanComponentId), blockStart, blockSize})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a permission list for one component and returns the server's numeric result as a boxed
    ''' Long. The list is sent verbatim as a string, so its format is whatever the server parses.
    ''' setPermissions, changePermissions and deletePermissions follow the same shape and differ
    ''' only in the operation name.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addPermissions(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, ByVal permissionList As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' Only the component id goes through CLng. A fractional input is rounded by VB's banker's
        ' rounding, so 2.5 becomes 2 and 3.5 becomes 4, which can silently address a different
        ' component.
        Dim results() As Object = Me.Invoke("addPermissions", New Object() {CLng(filePlanComponentID), permissionList})
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Sends a host record list string plus a record host id and returns the server's text reply.
    ''' It is one of the few methods where the string argument comes before the id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getAllowedHostActionList(ByVal hostRecordList As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal recordHostID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Argument order here is string then Long, matching the parameter list, which the RPC
        ' serializer depends on when it maps array positions to parameters.
        Dim results() As Object = Me.Invoke("getAllowedHostActionList", New Object() {hostRecordList, CLng(recordHostID)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Removes a source link for a component within a view. It is a Sub, so success is only
    ''' signalled by the absence of an exception: a SOAP fault from the server surfaces as a
    ''' SoapException raised from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub removeFromSource(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal sourceId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object)
        ' All three ids are converted with CLng. A Nothing argument converts to 0 instead of
        ' throwing, so a missing id reaches the server as zero.
        Me.Invoke("removeFromSource", New Object() {CLng(filePlanComponentId), CLng(sourceId), CLng(filePlanViewId)})
    End Sub
    
    ''' <summary>
    ''' Sends one piece of text content to a stream opened earlier. The content string is passed as
    ''' is, with no chunking here, so a large string travels in a single SOAP request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub writeContentStream(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal streamId As Object, ByVal content As String)
        ' streamId goes through CLng, so the boxed Long returned by openContentStreamForWrite can
        ' be passed straight back without the caller converting it.
        Me.Invoke("writeContentStream", New Object() {CLng(streamId), content})
    End Sub
    
    ''' <summary>
    ''' Sends a component id and a Boolean flag with no return value. The flag is serialized as an
    ''' XML boolean and passed unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub inheritFromParent(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, ByVal resetDescendentsFlg As Boolean)
        ' The Boolean is placed in the array as is. Only the Object-typed id needs CLng, because
        ' Integer, Boolean and String parameters already have fixed types.
        Me.Invoke("inheritFromParent", New Object() {CLng(filePlanComponentID), resetDescendentsFlg})
    End Sub
    
    ''' <summary>
    ''' Removes a target link for a component within a view. Its argument order of component, target
    ''' and then view matches removeFromSource, which differs from setTarget and setSource, where
    ''' the view id comes first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub removeTarget(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal targetId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object)
        ' Each of the three ids becomes a Long, so the wire types are fixed no matter whether the
        ' caller passed strings, Integers or Doubles.
        Me.Invoke("removeTarget", New Object() {CLng(filePlanComponentId), CLng(targetId), CLng(filePlanViewId)})
    End Sub
    
    ''' <summary>
    ''' Returns one Long for a component id, boxed as Object. Its result goes through the same
    ''' conversion path as the other Long-returning methods.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentPrimaryViewId(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' A single-element argument array: the component id after CLng.
        Dim results() As Object = Me.Invoke("getFilePlanComponentPrimaryViewId", New Object() {CLng(filePlanComponentId)})
        ' A nil reply yields 0, which a caller cannot tell apart from a genuine zero returned by
        ' the server.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Returns the server's text for a component's effective permissions. The string is not parsed
    ''' here, so any structure inside it must be interpreted by the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getEffectiveUserPermissionsList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The id conversion happens before the network call, so invalid input fails fast with a
        ' cast error rather than a SOAP fault.
        Dim results() As Object = Me.Invoke("getEffectiveUserPermissionsList", New Object() {CLng(filePlanComponentID)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a source list string for a component. It is the counterpart of addTarget, with the
    ''' same argument shape and no result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub addSource(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal sourceList As String)
        ' sourceList is not validated or split on the client. The server receives exactly the
        ' string given, including Nothing, which goes out as a nil element.
        Me.Invoke("addSource", New Object() {CLng(filePlanComponentId), sourceList})
    End Sub
    
    ''' <summary>
    ''' Sends only a component id and discards the reply. Any failure the server reports surfaces as
    ''' a SoapException from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub resetDescendents(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object)
        ' The results array that Invoke returns is ignored because this is a Sub.
        Me.Invoke("resetDescendents", New Object() {CLng(filePlanComponentID)})
    End Sub
    
    ''' <summary>
    ''' Creates a component from a definition id, an XML description and a parent id, and returns a
    ''' boxed Long. The XML travels as a plain string parameter, so it is escaped as text inside the
    ''' SOAP body rather than embedded as child elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function addFilePlanComponent(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object, ByVal filePlanXml As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal parentFilePlanCompID As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' Both ids are converted with CLng around the XML string, keeping parameter order
        ' definition, XML, parent.
        Dim results() As Object = Me.Invoke("addFilePlanComponent", New Object() {CLng(definitionId), filePlanXml, CLng(parentFilePlanCompID)})
        ' The Long result comes back boxed. Callers that need a numeric value must unbox it, for
        ' example with CLng on the returned Object.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Sends replacement XML for a component along with a forceUpdate flag. The flag is passed
    ''' unchanged, and the client does not compare or merge XML itself.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub updateFilePlanComponent(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal componentXML As String, ByVal forceUpdate As Boolean)
        ' Three arguments in declared order: Long id, XML string, Boolean.
        Me.Invoke("updateFilePlanComponent", New Object() {CLng(filePlanComponentId), componentXML, forceUpdate})
    End Sub
    
    ''' <summary>
    ''' Fetches one block of a listing keyed by a cursor id. The cursor id is converted with CLng,
    ''' and the block bounds are passed through, so repeated calls with advancing blockStart are how
    ''' a caller walks the full listing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentsWithChangedPermissions(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal permissionsCursorId As Object, ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' If blockSize is 0 or negative, the values are still sent unchanged. Whatever the server
        ' does with them comes back as the string result or as a SoapException.
        Dim results() As Object = Me.Invoke("getFilePlanComponentsWithChangedPermissions", New Object() {CLng(permissionsCursorId), blockStart, blockSize})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a component id, a block size, a start flag and a record host id, and returns text.
    ''' Unlike the blockStart/blockSize calls, position here is not passed, only a Boolean flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getRegisteredPermissionDescendants(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, ByVal blockSize As Integer, ByVal startFlg As Boolean, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal recordHostId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The mixed argument array holds Long, Integer, Boolean and Long, in parameter order.
        Dim results() As Object = Me.Invoke("getRegisteredPermissionDescendants", New Object() {CLng(filePlanComponentID), blockSize, startFlg, CLng(recordHostId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Returns the server's text listing for one component id. It takes no paging arguments, so the
    ''' whole reply arrives in one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getContentList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal fpcId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The fpcId parameter is converted the same way as in openContentStreamForWrite and
        ' openContentStreamForRead.
        Dim results() As Object = Me.Invoke("getContentList", New Object() {CLng(fpcId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Returns text for a component within a view. Its sibling getAllowedSourceList has the
    ''' identical shape: component id first, then view id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getAllowedTargetList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both Object ids are converted before the call. A value beyond the Long range, for
        ' example a Double of 1e20, throws OverflowException locally.
        Dim results() As Object = Me.Invoke("getAllowedTargetList", New Object() {CLng(filePlanComponentId), CLng(filePlanViewId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a component list string and a Date with no result. The Date is serialized as an XML
    ''' dateTime by the SOAP serializer, so its Kind affects how the time zone appears on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub supercede(ByVal filePlanComponentList As String, ByVal supercedeDate As Date)
        ' No CLng conversion is needed here, because neither parameter is declared as Object.
        Me.Invoke("supercede", New Object() {filePlanComponentList, supercedeDate})
    End Sub
    
    ''' <summary>
    ''' Sets one named field on a component. Field name and value both travel as strings, so numeric
    ''' or date fields must be formatted by the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub setFilePlanComponentField(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal fieldName As String, ByVal fieldValue As String)
        ' Argument order: Long id, field name, field value.
        Me.Invoke("setFilePlanComponentField", New Object() {CLng(filePlanComponentId), fieldName, fieldValue})
    End Sub
    
    ''' <summary>
    ''' Replaces one source link with another for a component in a view. All four ids are converted
    ''' with CLng, and the view id comes first.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub setSource(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal viewId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal oldSourceId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal newSourceId As Object)
        ' If any one of the four conversions fails, an exception is thrown before Invoke, so no
        ' partial change is sent.
        Me.Invoke("setSource", New Object() {CLng(viewId), CLng(filePlanComponentId), CLng(oldSourceId), CLng(newSourceId)})
    End Sub
    
    ''' <summary>
    ''' Sends a permission list for a component and returns a boxed Long, with the same client-side
    ''' handling as addPermissions, changePermissions and deletePermissions.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function setPermissions(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, ByVal permissionList As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The permission list is passed verbatim after the converted component id.
        Dim results() As Object = Me.Invoke("setPermissions", New Object() {CLng(filePlanComponentID), permissionList})
        ' A nil result converts to 0 through CType, in line with the other Long-returning methods.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Sends a stream id and ends use of that stream on the server, with no result. Call it with
    ''' the same id used for the preceding writeContentStream or readContentStream calls.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub closeContentStream(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal streamId As Object)
        ' Any stream id form that CLng accepts is valid here, including the boxed Long returned by
        ' either open call.
        Me.Invoke("closeContentStream", New Object() {CLng(streamId)})
    End Sub
    
    ''' <summary>
    ''' Reads one named field of a component as text. includeInherited is sent unchanged, so whether
    ''' inherited values appear depends on the server honouring that flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentField(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal fieldName As String, ByVal includeInherited As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The id is converted, while the name and flag keep their declared types.
        Dim results() As Object = Me.Invoke("getFilePlanComponentField", New Object() {CLng(filePlanComponentId), fieldName, includeInherited})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Replaces one target link with another within a view. The attribute list puts ComVisible
    ''' first here, which has no effect on the request.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub setTarget(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal viewId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal oldTargetId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal newTargetId As Object)
        ' The four ids go in the order view, component, old target, new target, matching the
        ' parameter list and setSource.
        Me.Invoke("setTarget", New Object() {CLng(viewId), CLng(filePlanComponentId), CLng(oldTargetId), CLng(newTargetId)})
    End Sub
    
    ''' <summary>
    ''' Sends two strings and returns text. No id conversion takes place, so this call cannot throw
    ''' a cast error on the client side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getAutoClassifyString(ByVal autoClassifyProg As String, ByVal objectToAutoClassify As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both strings go out as given, in declared order.
        Dim results() As Object = Me.Invoke("getAutoClassifyString", New Object() {autoClassifyProg, objectToAutoClassify})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Returns text for a definition id. It is the only method here whose argument is a definition
    ''' id alone.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentStructure(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The definition id goes through CLng like every other Object-typed id.
        Dim results() As Object = Me.Invoke("getFilePlanComponentStructure", New Object() {CLng(definitionId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Looks up a component by a full path string and returns a boxed Long.
    ''' getFilePlanComponentIdListByFullPath takes the same input but returns its reply as a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentIdByFullPath(ByVal fullPath As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The path string is sent verbatim: it is not normalized or checked on the client.
        Dim results() As Object = Me.Invoke("getFilePlanComponentIdByFullPath", New Object() {fullPath})
        ' A nil reply yields 0 here, so callers that treat 0 as "not found" are relying on that
        ' conversion.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Fetches one block of a component's source list in a view. It mirrors getTargetList in
    ''' argument order and in how the block bounds are passed.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getSourceList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' View id first, then component id, then the two Integers unchanged.
        Dim results() As Object = Me.Invoke("getSourceList", New Object() {CLng(filePlanViewId), CLng(filePlanComponentId), blockStart, blockSize})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Takes no arguments and returns text, sending an empty parameter list in the same way as
    ''' getFilePlanComponentControllerAsString.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Zero-length argument array, so the request carries only the operation element.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a target list string for a component, with no result. It is the counterpart of
    ''' addSource.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub addTarget(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal targetList As String)
        ' The target list is passed through exactly as given after the converted id.
        Me.Invoke("addTarget", New Object() {CLng(filePlanComponentId), targetList})
    End Sub
    
    ''' <summary>
    ''' Sends a component id, a reference date as a string and a phase id, and returns text. The
    ''' date is not a Date here: the caller must format it in whatever text form the server parses.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getNextEligiblePhase(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, ByVal referenceDate As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal phaseID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Only the two ids are converted with CLng. The date string is passed unchanged.
        Dim results() As Object = Me.Invoke("getNextEligiblePhase", New Object() {CLng(filePlanComponentID), referenceDate, CLng(phaseID)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends three ids (component, record host and definition) and returns text. All three are
    ''' converted with CLng, so each must be numeric or Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getPermissionList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal recordHostID As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanCompDefinitionID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' If an id is Nothing, it is sent as 0.
        Dim results() As Object = Me.Invoke("getPermissionList", New Object() {CLng(filePlanComponentID), CLng(recordHostID), CLng(filePlanCompDefinitionID)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Returns text for one component id. getFullPathById adds a view id to the same lookup.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFullPathListById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal fileComponentId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Single converted id in the argument array.
        Dim results() As Object = Me.Invoke("getFullPathListById", New Object() {CLng(fileComponentId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Opens a stream for reading a component's content and returns the stream id as a boxed Long.
    ''' Feed that value to readContentStream and then to closeContentStream.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function openContentStreamForRead(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal fpcId As Object, ByVal contentID As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' contentID is declared as String and is sent as the string given; only fpcId is
        ' converted with CLng.
        Dim results() As Object = Me.Invoke("openContentStreamForRead", New Object() {CLng(fpcId), contentID})
        ' Returns a boxed Long; 0 if the reply is nil.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Returns a boxed Long for a component within a view. The count arrives as a Long, so large
    ''' values beyond the Integer range are kept intact.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getDescendentsCount(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' Component id then view id, both converted with CLng.
        Dim results() As Object = Me.Invoke("getDescendentsCount", New Object() {CLng(filePlanComponentId), CLng(filePlanViewId)})
        ' The Long is boxed for the Object return. Unbox it, for example with CLng, before doing
        ' arithmetic on it.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Deletes a component, sending an Integer action code alongside the id. The code is passed
    ''' unchanged, so its allowed values are defined by the server alone.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Sub deleteFilePlanComponent(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, ByVal recordHostAction As Integer)
        ' No result is read. A server-side refusal surfaces only as a SoapException.
        Me.Invoke("deleteFilePlanComponent", New Object() {CLng(filePlanComponentId), recordHostAction})
    End Sub
    
    ''' <summary>
    ''' Fetches one block of a cursor-keyed listing, with the same argument shape as
    ''' getFilePlanComponentsWithChangedPermissions: a converted cursor id and two unchanged
    ''' Integers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getNewPermissionsForFilePlanComponents(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal permissionsCursorId As Object, ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The cursor id goes through CLng, so a cursor id obtained as a string can be passed
        ' directly.
        Dim results() As Object = Me.Invoke("getNewPermissionsForFilePlanComponents", New Object() {CLng(permissionsCursorId), blockStart, blockSize})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a permission list for a component and returns a boxed Long, with the same client-side
    ''' handling as setPermissions.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function changePermissions(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, ByVal permissionList As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The list string is not inspected here, so an empty or malformed list is caught only by
        ' the server.
        Dim results() As Object = Me.Invoke("changePermissions", New Object() {CLng(filePlanComponentID), permissionList})
        ' The Long result is boxed for the Object return type.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Returns the server's text for one component id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' A non-numeric id string throws InvalidCastException before any request is made.
        Dim results() As Object = Me.Invoke("getFilePlanComponentById", New Object() {CLng(filePlanComponentId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a permission list for removal on a component and returns a boxed Long, with the same
    ''' shape as addPermissions.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function deletePermissions(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentID As Object, ByVal permissionList As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' Converted id first, then the raw list string.
        Dim results() As Object = Me.Invoke("deletePermissions", New Object() {CLng(filePlanComponentID), permissionList})
        ' A nil reply converts to 0 through CType.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Returns text for a component within a view, with the same argument order and conversions as
    ''' getAllowedTargetList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getAllowedSourceList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanViewId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both ids are converted before Invoke. A failure in either one aborts the call locally.
        Dim results() As Object = Me.Invoke("getAllowedSourceList", New Object() {CLng(filePlanComponentId), CLng(filePlanViewId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Looks up by full path and returns the server's text reply instead of a single Long. It
    ''' shares its input with getFilePlanComponentIdByFullPath.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getFilePlanComponentIdListByFullPath(ByVal fullPath As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The path string is passed through unchanged.
        Dim results() As Object = Me.Invoke("getFilePlanComponentIdListByFullPath", New Object() {fullPath})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Returns text for a component id and a view id, which are sent in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFullPathById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal fileComponentId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal viewId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both converted Longs are placed in parameter order.
        Dim results() As Object = Me.Invoke("getFullPathById", New Object() {CLng(fileComponentId), CLng(viewId)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Looks up a component by a bar code string and returns text. The bar code is not converted
    ''' with CLng, so leading zeros in the code are preserved.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getFilePlanComponentByBarCode(ByVal barCode As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The bar code travels as a string element exactly as given.
        Dim results() As Object = Me.Invoke("getFilePlanComponentByBarCode", New Object() {barCode})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Reads the next piece of a stream as text. chunkSize is declared Object and converted with
    ''' CLng like the stream id, so a COM caller passing "4096" sends 4096L. Repeated calls are how
    ''' a caller consumes the stream before calling closeContentStream.
    ''' </summary>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function readContentStream(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal streamId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal chunkSize As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Stream id and chunk size are both Long on the wire.
        Dim results() As Object = Me.Invoke("readContentStream", New Object() {CLng(streamId), CLng(chunkSize)})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends a component list string and returns text. It is the local counterpart of
    ''' getAllowedHostActionList and takes no host id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanComponentControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Runtime.InteropServices.ComVisibleAttribute(true)>  _
    Public Function getAllowedLocalActionList(ByVal filePlanComponentList As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The list is passed unchanged, and the reply's first element is returned as a String, or
        ' Nothing when the server sends nil.
        Dim results() As Object = Me.Invoke("getAllowedLocalActionList", New Object() {filePlanComponentList})
        Return CType(results(0),String)
    End Function
End Class
