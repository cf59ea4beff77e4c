' Turns calls to a remote SOAP RPC service for users, groups, roles, locale and time zone into
' ordinary method calls. Each public method packs its arguments into an object array and passes
' it, with the operation name, to the inherited Invoke. Functions then convert the first element
' of the returned array to String or Long. Every operation sends the object held in headerValue as
' an inbound SOAP header, so that field is state shared by all calls on an instance and should be
' set before the first one. Identifiers are declared as Object and coerced to Long just before
' sending, so callers may pass either numbers or numeric strings.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding name and namespace attach every operation below to one WSDL binding.
''' DebuggerStepThrough makes the debugger step over these members instead of into them, so to watch
''' a request, break in the caller. DesignerCategory "code" makes Visual Studio open the class in
''' the code editor instead of a component designer.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="UserControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/UserControllerEJBBinding/")>  _
Public Class UserControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every method carries a SoapHeader attribute naming this field with direction In. The
    ''' serializer therefore reads the field's current value at call time and writes it into each
    ''' outgoing envelope, and nothing from a response is written back into it. Because the field is
    ''' public and read on every call, assigning a new value changes what all later requests on this
    ''' instance carry.
    ''' </summary>
    Public headerValue As SoapHeaderHandler
    
    ''' <summary>
    ''' Only the endpoint is configured here. Credentials, timeout and the header keep whatever
    ''' defaults the base class gives them until the caller sets them.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Invoke posts each request to whatever Url holds at that moment. To reach a different
        ' server, overwrite Url after construction and before the first call.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    ''' <summary>
    ''' The request and response elements of this operation are qualified with a namespace naming a
    ''' different controller from the one every other operation below uses, so the server must
    ''' accept this call under that namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is a zero-length array, because -1 is its upper bound, and that is how
        ' a parameterless operation is invoked. Invoke finds this method's serialization metadata
        ' by the name string, so renaming the Visual Basic method without changing the string
        ' breaks the call.
        Dim results() As Object = Me.Invoke("getUserControllerAsString", New Object(-1) {})
        ' results(0) is the element named "result" by the return attribute. If the server returns
        ' nil, CType yields Nothing, so callers must handle a missing string.
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getGroupByExternalGroupId(ByVal extGroupId As String, <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostId As Object, ByVal checkAccess As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' hostId is coerced with CType to Long before the array is built. An Integer 7 or the
        ' string "7" both become 7L, and Nothing becomes 0L. A non-numeric string such as "abc"
        ' raises InvalidCastException before any request is sent. The order extGroupId, hostId,
        ' checkAccess must match the signature, because Invoke serializes the array position by
        ' position against that parameter list.
        Dim results() As Object = Me.Invoke("getGroupByExternalGroupId", New Object() {extGroupId, CType(hostId,Long), checkAccess})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateUserPassword(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object, ByVal oldPassword As String, ByVal newPassword As String)
        ' The old and new passwords go as the second and third parameters after the coerced
        ' userId. Subs discard the array Invoke returns, so success shows only as the absence of
        ' an exception: a server fault surfaces as SoapException and a transport failure as
        ' WebException.
        Me.Invoke("updateUserPassword", New Object() {CType(userId,Long), oldPassword, newPassword})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getRoleByID(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal roleID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' roleID follows the same Object-to-Long coercion, and conversion from a fractional number
        ' rounds half to even instead of truncating. For example, 12.5 is sent as 12 and 13.5 as
        ' 14, while a value beyond the Long range raises OverflowException.
        Dim results() As Object = Me.Invoke("getRoleByID", New Object() {CType(roleID,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserId() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The element is converted to Long and then boxed into the declared Object return type, so
        ' callers receive a boxed Long. A non-numeric result raises InvalidCastException here,
        ' after the request has already completed.
        Dim results() As Object = Me.Invoke("getUserId", New Object(-1) {})
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addRole(ByVal roleXML As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The role description travels as one XML string that is not parsed or checked on this
        ' side. The serializer escapes its markup as text content. The returned value is converted
        ' to Long and boxed, as in getUserId.
        Dim results() As Object = Me.Invoke("addRole", New Object() {roleXML})
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getGroupListByUserId(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Only the user identifier is sent, coerced to Long. The list comes back as a single
        ' string that this class does not interpret.
        Dim results() As Object = Me.Invoke("getGroupListByUserId", New Object() {CType(userId,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addGroup(ByVal groupXML As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' Same shape as addRole: one XML string goes out, and a value converted to Long and boxed
        ' as Object comes back.
        Dim results() As Object = Me.Invoke("addGroup", New Object() {groupXML})
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getGroupByName(ByVal hostName As String, ByVal groupName As String, ByVal checkAccess As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Unlike the lookups by identifier, both keys here are strings sent without coercion, in
        ' the order hostName, groupName, checkAccess.
        Dim results() As Object = Me.Invoke("getGroupByName", New Object() {hostName, groupName, checkAccess})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getRolesList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This is a parameterless call, so the empty array matches an empty parameter list, and
        ' the whole role list returns as one string.
        Dim results() As Object = Me.Invoke("getRolesList", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserActionMask() As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The value comes back as a boxed Long. To test bits, convert it back first: with m
        ' holding 6, (CLng(m) And 4) <> 0 is True and (CLng(m) And 1) <> 0 is False.
        Dim results() As Object = Me.Invoke("getUserActionMask", New Object(-1) {})
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub deleteUserGroupMemberList(ByVal xml As String)
        ' The whole member list goes in one XML string and one request. Nothing is returned, so a
        ' partial failure can only show up as a fault raised by Invoke.
        Me.Invoke("deleteUserGroupMemberList", New Object() {xml})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getGroupList(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostId As Object, ByVal blockStart As Integer, ByVal blockSize As Integer, ByVal source As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Only hostId is coerced. blockStart, blockSize and source pass through unchanged as
        ' Integers, with no range check on this side, so zero or negative values reach the server
        ' as given.
        Dim results() As Object = Me.Invoke("getGroupList", New Object() {CType(hostId,Long), blockStart, blockSize, source})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getGroupById(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal groupId As Object, ByVal checkAccess As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' groupId is coerced to Long, and checkAccess travels as a Boolean in the second position.
        Dim results() As Object = Me.Invoke("getGroupById", New Object() {CType(groupId,Long), checkAccess})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getEffectiveUserTimeZone() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' No argument is sent, so which user the result concerns is decided on the server side and
        ' not by anything in the array.
        Dim results() As Object = Me.Invoke("getEffectiveUserTimeZone", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub addUserGroupMemberList(ByVal xml As String)
        ' This mirrors deleteUserGroupMemberList: one XML string, one request and no result.
        Me.Invoke("addUserGroupMemberList", New Object() {xml})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateGroup(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal groupId As Object, ByVal groupXML As String)
        ' The identifier comes first and the XML second. Swapping the arguments would make CType
        ' try to convert the XML to Long and throw InvalidCastException before sending.
        Me.Invoke("updateGroup", New Object() {CType(groupId,Long), groupXML})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserLocale() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getUserLocale", New Object(-1) {})
        ' The operation is parameterless. getEffectiveUserLocale below is a separate operation
        ' name and is invoked independently.
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserList(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostId As Object, ByVal blockStart As Integer, ByVal blockSize As Integer, ByVal source As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Same argument shape as getGroupList. For example, hostId "3" with blockStart 100,
        ' blockSize 50 and source 1 builds the array {3L, 100, 50, 1}.
        Dim results() As Object = Me.Invoke("getUserList", New Object() {CType(hostId,Long), blockStart, blockSize, source})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserById(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object, ByVal checkAccess As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' userId is coerced to Long, with Nothing sent as 0L, and checkAccess is passed through as
        ' given.
        Dim results() As Object = Me.Invoke("getUserById", New Object() {CType(userId,Long), checkAccess})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserByExternalUserId(ByVal extUserId As String, <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal hostId As Object, ByVal checkAccess As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This mirrors getGroupByExternalGroupId: a string key, a coerced host identifier and a
        ' Boolean, in that order.
        Dim results() As Object = Me.Invoke("getUserByExternalUserId", New Object() {extUserId, CType(hostId,Long), checkAccess})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub deleteGroup(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal groupId As Object)
        ' The call sends only the coerced identifier. A failed delete is reported through the
        ' exception from Invoke, not through a return value.
        Me.Invoke("deleteGroup", New Object() {CType(groupId,Long)})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserByName(ByVal hostName As String, ByVal userName As String, ByVal checkAccess As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both keys are strings with no coercion, mirroring getGroupByName.
        Dim results() As Object = Me.Invoke("getUserByName", New Object() {hostName, userName, checkAccess})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The operation is parameterless and returns the result element as a string.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub addUserList(ByVal userListXml As String, ByVal userFieldXml As String)
        ' Two XML strings are sent in the order userListXml, userFieldXml. Both go in one request,
        ' so they cannot be sent separately through this method.
        Me.Invoke("addUserList", New Object() {userListXml, userFieldXml})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub addGroupList(ByVal groupListXml As String, ByVal groupFieldXml As String)
        ' Same two-string shape as addUserList, ordered list first and fields second.
        Me.Invoke("addGroupList", New Object() {groupListXml, groupFieldXml})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateRole(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal roleID As Object, ByVal roleXML As String)
        ' roleID is coerced to Long before roleXML is added, so an unconvertible identifier fails
        ' before anything is sent.
        Me.Invoke("updateRole", New Object() {CType(roleID,Long), roleXML})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub deleteUser(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object)
        ' The call sends only the coerced userId, with Nothing becoming 0L, and returns nothing.
        Me.Invoke("deleteUser", New Object() {CType(userId,Long)})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getUserListByGroupId(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal groupId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' groupId is coerced to Long, and the member list returns as one uninterpreted string.
        Dim results() As Object = Me.Invoke("getUserListByGroupId", New Object() {CType(groupId,Long)})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub setUserTimeZone(ByVal timeZone As String)
        ' The time-zone string is sent as given. No format is checked on this side.
        Me.Invoke("setUserTimeZone", New Object() {timeZone})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addUser(ByVal userXML As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The user XML is sent unchanged, and the returned value is converted to Long and boxed,
        ' as in addRole and addGroup.
        Dim results() As Object = Me.Invoke("addUser", New Object() {userXML})
        Return CType(results(0),Long)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub setUserLocale(ByVal locale As String)
        ' The locale string is sent as given, with no validation before Invoke.
        Me.Invoke("setUserLocale", New Object() {locale})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub resetUserPassword(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object, ByVal password As String)
        ' Unlike updateUserPassword, only one password string follows the coerced userId.
        Me.Invoke("resetUserPassword", New Object() {CType(userId,Long), password})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub deleteRole(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal roleID As Object)
        ' The call sends only the coerced roleID, and any server refusal surfaces as a
        ' SoapException.
        Me.Invoke("deleteRole", New Object() {CType(roleID,Long)})
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getEffectiveUserLocale() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This is parameterless and distinct from getUserLocale. Each name is looked up separately
        ' by Invoke.
        Dim results() As Object = Me.Invoke("getEffectiveUserLocale", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.UserControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateUser(<System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object, ByVal userXML As String)
        ' The coerced userId goes first and the XML second, matching the signature order that
        ' Invoke serializes against.
        Me.Invoke("updateUser", New Object() {CType(userId,Long), userXML})
    End Sub
End Class
