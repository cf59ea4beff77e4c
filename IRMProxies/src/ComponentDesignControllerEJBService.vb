' Exposes a remote component-design service as synchronous SOAP RPC calls over HTTP, one public
' method per remote operation, all routed through the Invoke method of SoapHttpClientProtocol.
' Each method builds an object array of its arguments in declared order, converts id arguments
' that COM callers pass as Object to Long, sends the array, and takes the first element of the
' returned array as its result. Profiles, defaults, pick lists, pick-list entries and user-group
' links travel as plain strings that this class never parses. The shared state is Url, set by the
' constructor, and headerValue, which every method sends as an In header, so callers assign both
' before the calls that depend on them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.Web.Services.WebServiceBindingAttribute(Name:="ComponentDesignControllerEJBBinding",  [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/ComponentDesignControllerEJBBinding/")>  _
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ComponentDesignControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public headerValue As SoapHeaderHandler

    ''' <summary>
    ''' Every method in this class carries an In SOAP header bound to headerValue. Each request
    ''' sends what the field holds at that moment, and no response updates it.
    ''' </summary>
    Public Sub New()
        ' The base constructor reflects over this class's attributed methods to build its request
        ' and response maps. Each string passed to Invoke below must therefore name a real method
        ' here, and every SoapHeader attribute must name an existing member, or the call fails at
        ' run time.
        MyBase.New
        ' Every call goes to this local servlet endpoint unless a caller assigns a different Url
        ' after construction and before the first request.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB")>  _
    Public Function getComponentDesignControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is an empty array, so the request carries no parameters. Invoke blocks
        ' until the reply arrives and throws SoapException on a SOAP fault or WebException on a
        ' transport failure. Unlike the other operations, its request and response elements use
        ' the ClientControllerEJB namespace from its attribute.
        Dim results() As Object = Me.Invoke("getComponentDesignControllerAsString", New Object(-1) {})
        ' The results array holds the deserialized return value at index 0, because this operation
        ' has no out parameters. The string is returned exactly as received, or Nothing if the
        ' reply had no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateProfileImage(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object, ByVal profileImage As String)
        ' CType(profileId, Long) converts at run time. A COM string "42" becomes 42 and Nothing
        ' becomes 0, while non-numeric text throws InvalidCastException before any request is
        ' sent. Sending Long rather than the caller's string fixes the value's wire type. No
        ' result is read, so the only failure signal is an exception.
        Me.Invoke("updateProfileImage", New Object() {CType(profileId,Long), profileImage})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function addDefaultOld(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object, ByVal defaultName As String, ByVal defaultImage As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' Invoke matches array elements to parameters by position, so this array must keep the
        ' order definitionId, defaultName, defaultImage. Reordering the method's parameters
        ' without reordering this array would send each value under the wrong element.
        Dim results() As Object = Me.Invoke("addDefaultOld", New Object() {CType(definitionId,Long), defaultName, defaultImage})
        ' The reply value is converted to Long and then boxed into the Object return that COM
        ' callers receive through IDispatch. A missing value becomes 0, and a value that cannot be
        ' read as a number throws InvalidCastException.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function getUserGroupListByProfileId(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The id conversion rounds fractional numbers to even rather than truncating them. A
        ' Double 6.5 becomes 6 and 7.5 becomes 8, so a caller passing a non-integral id silently
        ' addresses a different profile.
        Dim results() As Object = Me.Invoke("getUserGroupListByProfileId", New Object() {CType(profileId,Long)})
        ' The group list comes back as one string, and any structure inside it is left for the
        ' caller to interpret.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDefaultByName(ByVal definitionName As String, ByVal defaultName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both names are sent unchanged: no trimming, case folding or null check happens on this
        ' side, so matching is entirely up to the server.
        Dim results() As Object = Me.Invoke("getDefaultByName", New Object() {definitionName, defaultName})
        ' The return value is cast straight from slot 0, and an empty reply yields Nothing rather
        ' than an exception.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub deleteProfile(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object)
        ' The conversion runs first, so a bad id throws before anything is sent. A normal return
        ' only means the server reported no fault, because the operation has no return value to
        ' confirm what was removed.
        Me.Invoke("deleteProfile", New Object() {CType(profileId,Long)})
    End Sub
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDefaultListByDefinitionId(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The same Long conversion applies, so an id of Nothing queries definition 0 instead of
        ' failing.
        Dim results() As Object = Me.Invoke("getDefaultListByDefinitionId", New Object() {CType(definitionId,Long)})
        ' The list string is passed through whole, and any paging or filtering depends on the
        ' server, because this method takes no block arguments.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDefaultListForUserGroup(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The array initializer evaluates left to right. A userId that cannot be converted throws
        ' before definitionId is examined, and both must convert for the call to proceed.
        Dim results() As Object = Me.Invoke("getDefaultListForUserGroup", New Object() {CType(userId,Long), CType(definitionId,Long)})
        ' The result comes back as a single string, even though the request carried two numeric
        ' keys.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub deleteProfileListForUserGroup(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object, ByVal xml As String)
        ' The xml argument is forwarded verbatim as the second parameter. This class does not
        ' check that it is well-formed, so malformed text is only caught if the server returns a
        ' fault.
        Me.Invoke("deleteProfileListForUserGroup", New Object() {CType(profileId,Long), xml})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub addProfileListForUserGroup(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object, ByVal xml As String)
        ' This call has the same argument shape as deleteProfileListForUserGroup, and only the
        ' operation name differs. Swapping the two name strings would silently reverse the effect
        ' of each method.
        Me.Invoke("addProfileListForUserGroup", New Object() {CType(profileId,Long), xml})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getProfileImageByName(ByVal definitionName As String, ByVal profileName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This is a lookup by two strings, with no numeric conversion, so neither argument can
        ' cause a client-side cast error.
        Dim results() As Object = Me.Invoke("getProfileImageByName", New Object() {definitionName, profileName})
        ' The image is returned in whatever string form the server encodes it, and this method
        ' does no decoding.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDefaultById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' defaultId goes through the same runtime Long conversion. A value beyond the Long range,
        ' such as a huge numeric string, throws OverflowException here.
        Dim results() As Object = Me.Invoke("getDefaultById", New Object() {CType(defaultId,Long)})
        ' Slot 0 holds the only returned value, because the operation defines no out parameters.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub deleteDefaultListForUserGroup(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object, ByVal xml As String)
        ' This sends the converted default id together with the xml text describing which group
        ' links to remove. The order is id first, then xml, matching the declaration.
        Me.Invoke("deleteDefaultListForUserGroup", New Object() {CType(defaultId,Long), xml})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub addDefaultListForUserGroup(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object, ByVal xml As String)
        ' This mirrors deleteDefaultListForUserGroup with an identical argument layout, so only
        ' the operation name decides whether the links are added or removed.
        Me.Invoke("addDefaultListForUserGroup", New Object() {CType(defaultId,Long), xml})
    End Sub
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDefaultImageById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' A COM caller passing the id as a BStr string gets it parsed here, so "15" and 15 produce
        ' the same request.
        Dim results() As Object = Me.Invoke("getDefaultImageById", New Object() {CType(defaultId,Long)})
        ' The default's image is returned as a string without any transformation on the client.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getProfileByName(ByVal definitionName As String, ByVal profileName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The name pair is sent as-is, and an unknown name pair is reported only in whatever the
        ' server returns or faults with.
        Dim results() As Object = Me.Invoke("getProfileByName", New Object() {definitionName, profileName})
        ' The cast is direct: a Nothing reply becomes Nothing for the caller rather than an empty
        ' string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDefaultList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' With an empty argument array, the only inputs the server sees are the headerValue header
        ' and the endpoint in Url.
        Dim results() As Object = Me.Invoke("getDefaultList", New Object(-1) {})
        ' The full default list is one string, so its size depends entirely on the server's data,
        ' with no block arguments to limit it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function getProfileById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The same conversion rules apply: Nothing becomes id 0 and non-numeric text throws before
        ' the request.
        Dim results() As Object = Me.Invoke("getProfileById", New Object() {CType(profileId,Long)})
        ' The profile is returned as a single string for the caller to read.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function addPickListEntry(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal pickListId As Object, ByVal value As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' pickListId is converted to Long and value is sent as text, in declared order.
        Dim results() As Object = Me.Invoke("addPickListEntry", New Object() {CType(pickListId,Long), value})
        ' The new entry's key is returned as a boxed Long so COM callers can receive it through
        ' IDispatch. An empty reply produces 0 rather than an error, so a 0 here does not prove an
        ' entry was created.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub deletePickListEntry(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal entryId As Object)
        ' Only the converted entry id is sent, and with no return value, success is the absence of
        ' an exception.
        Me.Invoke("deletePickListEntry", New Object() {CType(entryId,Long)})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function getPickListById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal pickListId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The id conversion can fail before the network call, so callers see InvalidCastException
        ' for bad input and SoapException for server-side problems.
        Dim results() As Object = Me.Invoke("getPickListById", New Object() {CType(pickListId,Long)})
        ' The pick list comes back as one string with no client-side parsing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub updateProfile(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object, ByVal profile As String)
        ' The profile text replaces whatever the server stores for that id, and this class does
        ' not merge or compare it with a previous read.
        Me.Invoke("updateProfile", New Object() {CType(profileId,Long), profile})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getProfileImageById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal profileId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The same conversion applies, and a fractional id is rounded to even before sending.
        Dim results() As Object = Me.Invoke("getProfileImageById", New Object() {CType(profileId,Long)})
        ' The image string is returned unchanged, and Nothing means the reply held no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This takes no arguments, so the reply can differ between calls only through server
        ' state, the header, or the endpoint.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        ' The bean id is returned as a string, not as a number, so no numeric conversion is
        ' applied.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getProfileListForUserGroup(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both ids go through independent Long conversions, with userId first and definitionId
        ' second, matching the parameter order the server expects.
        Dim results() As Object = Me.Invoke("getProfileListForUserGroup", New Object() {CType(userId,Long), CType(definitionId,Long)})
        ' The profile list for the given user and definition is returned as one string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function getProfileList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' No parameters are sent, so the whole profile list is requested, with no paging.
        Dim results() As Object = Me.Invoke("getProfileList", New Object(-1) {})
        ' The result is passed through exactly as the server produced it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub addPickListEntryListForUser(ByVal xml As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object)
        ' Here xml comes first and userId second, unlike the profile and default list methods,
        ' which put the id first. Keeping this order in the array matters because Invoke maps by
        ' position.
        Me.Invoke("addPickListEntryListForUser", New Object() {xml, CType(userId,Long)})
    End Sub
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getProfileListByComponentDefinitionId(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitonId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The parameter name definitonId is used as written, and its value is converted to Long
        ' like every other Object id.
        Dim results() As Object = Me.Invoke("getProfileListByComponentDefinitionId", New Object() {CType(definitonId,Long)})
        ' The profile list for that component definition is returned as a single string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub updateDefault(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object, ByVal xml As String)
        ' The xml text is sent after the converted id, and it reaches the server unchanged because
        ' nothing here inspects it.
        Me.Invoke("updateDefault", New Object() {CType(defaultId,Long), xml})
    End Sub
    
    '''<remarks/>
    <System.Runtime.InteropServices.ComVisibleAttribute(true),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getPickListEntryById(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal entryId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The same runtime conversion applies: "9" becomes 9 and Nothing becomes 0.
        Dim results() As Object = Me.Invoke("getPickListEntryById", New Object() {CType(entryId,Long)})
        ' The entry is returned as one string, with no interpretation on this side.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub updatePickListEntry(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal entryId As Object, ByVal value As String)
        ' entryId is converted to Long and value is sent as raw text, so an empty or Nothing value
        ' is passed through rather than rejected here.
        Me.Invoke("updatePickListEntry", New Object() {CType(entryId,Long), value})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function addProfile(ByVal xml As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' This call takes only the xml string, with no separate id, so any identifying data must
        ' be inside that text.
        Dim results() As Object = Me.Invoke("addProfile", New Object() {xml})
        ' The server's reply is converted to Long and boxed. A caller can use the returned key
        ' with methods such as getProfileById or updateProfile.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function addProfileOld(ByVal name As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal definitionId As Object, ByVal profile As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' The array order is name, converted definitionId, profile, which differs from
        ' addDefaultOld, where the id comes first. Each array must follow its own method's
        ' declaration.
        Dim results() As Object = Me.Invoke("addProfileOld", New Object() {name, CType(definitionId,Long), profile})
        ' Like the other add methods, a missing reply value becomes 0 after the Long conversion
        ' instead of raising an error.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addPickList(ByVal name As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal dataType As Object) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' dataType is converted to Integer, not Long. A string "3000000000" exceeds the Integer
        ' range and throws OverflowException, while "3" becomes 3.
        Dim results() As Object = Me.Invoke("addPickList", New Object() {name, CType(dataType,Integer)})
        ' The created list's key comes back as a boxed Long, wider than the Integer used for
        ' dataType.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub updateDefaultImage(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object, ByVal defaultImage As String)
        ' This call sends the converted default id and the image text. It returns nothing, so
        ' callers that need the stored image read it back with getDefaultImageById.
        Me.Invoke("updateDefaultImage", New Object() {CType(defaultId,Long), defaultImage})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function addDefault(ByVal xml As String) As <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch), System.Xml.Serialization.SoapElementAttribute("result")> Object
        ' As with addProfile, only the xml text is sent, and any identifying fields live inside
        ' it.
        Dim results() As Object = Me.Invoke("addDefault", New Object() {xml})
        ' The returned key is a boxed Long, and 0 comes back if the reply carried no value.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getDefaultImageByName(ByVal definitionName As String, ByVal defaultName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Both strings are sent without conversion, so this lookup cannot fail on a client-side
        ' cast.
        Dim results() As Object = Me.Invoke("getDefaultImageByName", New Object() {definitionName, defaultName})
        ' The image is returned as received from the server.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub updatePickList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal pickListId As Object, ByVal name As String)
        ' Only the name is updated through this call. The id is converted first, and a conversion
        ' failure stops the call before anything is sent.
        Me.Invoke("updatePickList", New Object() {CType(pickListId,Long), name})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getPickListEntryList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal pickListId As Object, ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' blockStart and blockSize are already Integer and go out unconverted. No range check runs
        ' here, so negative or zero values reach the server as given.
        Dim results() As Object = Me.Invoke("getPickListEntryList", New Object() {CType(pickListId,Long), blockStart, blockSize})
        ' Each block of entries is returned as one string, so a caller pages by calling again with
        ' a later blockStart.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getPickListList(ByVal blockStart As Integer, ByVal blockSize As Integer) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' This uses the same paging pair as getPickListEntryList but has no list id, so it pages
        ' over pick lists themselves.
        Dim results() As Object = Me.Invoke("getPickListList", New Object() {blockStart, blockSize})
        ' The current block of pick lists is returned as a single string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Function getEmptyProfile(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal filePlanCompDefID As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' filePlanCompDefID is converted to Long like the other ids, so Nothing asks for
        ' definition 0.
        Dim results() As Object = Me.Invoke("getEmptyProfile", New Object() {CType(filePlanCompDefID,Long)})
        ' The empty profile is returned as a string template, with no client-side parsing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function getPickListEntryListForUser(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal pickListId As Object, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Two conversions run in order, pickListId then userId, and either can throw before the
        ' request is built.
        Dim results() As Object = Me.Invoke("getPickListEntryListForUser", New Object() {CType(pickListId,Long), CType(userId,Long)})
        ' The entries visible to that user come back as one string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In)>  _
    Public Sub deletePickListEntryListForUser(ByVal xml As String, <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal userId As Object)
        ' This mirrors addPickListEntryListForUser, with xml first and userId second. Only the
        ' operation name decides whether the listed entries are added or removed.
        Me.Invoke("deletePickListEntryListForUser", New Object() {xml, CType(userId,Long)})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Function getUserGroupListByDefaultId(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The default id is converted to Long, and an OverflowException or InvalidCastException
        ' here means no request was sent.
        Dim results() As Object = Me.Invoke("getUserGroupListByDefaultId", New Object() {CType(defaultId,Long)})
        ' The user-group list for the default is returned as a single string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub deleteDefault(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal defaultId As Object)
        ' Only the converted id is sent, and success is signalled solely by Invoke returning
        ' without throwing.
        Me.Invoke("deleteDefault", New Object() {CType(defaultId,Long)})
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In),  _
     System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ComponentDesignControllerEJB")>  _
    Public Sub deletePickList(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)> ByVal pickListId As Object)
        ' This follows the same pattern as the other deletes: the converted id is the only
        ' argument and no result is read.
        Me.Invoke("deletePickList", New Object() {CType(pickListId,Long)})
    End Sub
End Class
