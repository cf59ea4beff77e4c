' Client proxies for two remote SOAP RPC services over HTTP. The first handles login and returns a
' data source list and an engine version string. The second reads, adds, updates and deletes file
' plan views and relationship definitions, passing XML strings, Long IDs and one Boolean. Every
' remote operation has three entry points: a blocking method that packs its arguments into an
' object array for Invoke, and a Begin/End pair that does the same through BeginInvoke and
' EndInvoke. The framework looks up the SOAP attributes of the method whose name is passed as a
' string, and uses them to encode the request and read the response. Every operation of the second
' service needs a header held in a public field, so that field must be set before its calls run.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Binds the proxy to one WSDL binding by name and namespace. DebuggerStepThrough makes the
''' debugger step over these methods. The "code" designer category keeps design tools from opening
''' the class as a visual component.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="LoginManagerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/LoginManagerEJBBinding/")> _
Public Class LoginManagerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    Public soapHeaderHandler As NetSoapHeaderHandler.SoapHeaderHandler

    ''' <summary>
    ''' Sets the default endpoint for every call on this instance. To reach another server,
    ''' overwrite Url after construction and before the first call, because each Invoke reads Url at
    ''' call time.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub

    ''' <summary>
    ''' An empty first argument sends an empty SOAPAction. RPC style wraps the parameters in an
    ''' element named after the operation, in the given request namespace. The response is read from
    ''' the matching namespace, with its return element named "result" as the SoapElementAttribute
    ''' on the return type says.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManag" & _
        "erEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManag" & _
        "erEJB")> _
    Public Function integrationLogin(ByVal username As String, ByVal password As String, ByVal datasource As String, ByVal host As String, ByVal languageCode As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Invoke finds this method's attributes by the name string, so the string must match the
        ' method name exactly. The array entries map by position to username, password,
        ' datasource, host and languageCode. Since all five are strings, reordering them still
        ' compiles but sends values under the wrong parameter names.
        Dim results() As Object = Me.Invoke("integrationLogin", New Object() {username, password, datasource, host, languageCode})
        ' Invoke returns the response values with the return value first, so index 0 is the login
        ' result. A SOAP fault from the server raises an exception inside Invoke and never reaches
        ' this line.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Starts the same login request and returns at once. The IAsyncResult must be passed to
    ''' EndintegrationLogin to get the string. If a callback is given, it runs when the response
    ''' arrives, and asyncState is available on the result it receives.
    ''' </summary>
    Public Function BeginintegrationLogin(ByVal username As String, ByVal password As String, ByVal datasource As String, ByVal host As String, ByVal languageCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("integrationLogin", New Object() {username, password, datasource, host, languageCode}, callback, asyncState)
    End Function

    ''' <summary>
    ''' Waits until the request started by BeginintegrationLogin has finished, then unpacks index 0
    ''' as the blocking form does. Server faults from the asynchronous call show up here, not at
    ''' Begin.
    ''' </summary>
    Public Function EndintegrationLogin(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManag" & _
        "erEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManag" & _
        "erEJB")> _
    Public Function getDataSourceList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is an empty array, so the request carries only the operation element
        ' with no parameter children. Its length must stay zero to match the empty parameter list.
        Dim results() As Object = Me.Invoke("getDataSourceList", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Only the callback and state are needed, because the operation has no parameters. Pair the
    ''' returned IAsyncResult with EndgetDataSourceList.
    ''' </summary>
    Public Function BegingetDataSourceList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getDataSourceList", New Object(-1) {}, callback, asyncState)
    End Function

    Public Function EndgetDataSourceList(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke gives back the same kind of array Invoke would, so the string result is again
        ' at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManag" & _
        "erEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.LoginManag" & _
        "erEJB")> _
    Public Function getEngineVersion() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Same empty-argument pattern as getDataSourceList. Only the operation name differs, and
        ' the response is still read from the "result" element.
        Dim results() As Object = Me.Invoke("getEngineVersion", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    Public Function BegingetEngineVersion(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name string must match getEngineVersion, or BeginInvoke cannot find the
        ' attributes that describe the message.
        Return Me.BeginInvoke("getEngineVersion", New Object(-1) {}, callback, asyncState)
    End Function

    Public Function EndgetEngineVersion(ByVal asyncResult As System.IAsyncResult) As String
        ' Completes the call begun by BegingetEngineVersion and returns the string at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function
End Class

''' <summary>
''' Proxy for the second binding. Unlike the login proxy, every operation here declares a required
''' inbound SOAP header. Set headerValue on an instance before calling any method on it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="FilePlanDesignControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/FilePlanDesignControllerEJBBinding/")> _
Public Class FilePlanDesignControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Every SoapHeaderAttribute in this class refers to this field by name, and the framework
    ''' reads it through reflection as each request is built. Renaming the field without updating
    ''' those strings leaves the attributes pointing at no member. Because the direction is In, the
    ''' field's value goes out with requests and is never filled from responses.
    ''' </summary>
    Public headerValue As NetSoapHeaderHandler.SoapHeaderHandler

    Public Sub New()
        MyBase.New()
        ' Same default endpoint as the login proxy. The two instances keep separate Url values, so
        ' redirecting one does not redirect the other.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub

    ''' <summary>
    ''' Direction In sends headerValue only with the request, and Required:=True marks the header as
    ''' mandatory for this operation. The Begin form of this call uses the same metadata, because
    ''' BeginInvoke looks it up by the same operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getFilePlanViewByID(ByVal filePlanViewID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The Long ID is boxed into a one-item array and serialized as the single parameter of the
        ' RPC request.
        Dim results() As Object = Me.Invoke("getFilePlanViewByID", New Object() {filePlanViewID})
        Return CType(results(0), String)
    End Function

    Public Function BegingetFilePlanViewByID(ByVal filePlanViewID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the view lookup without blocking. The header is sent the same way as in the
        ' synchronous call.
        Return Me.BeginInvoke("getFilePlanViewByID", New Object() {filePlanViewID}, callback, asyncState)
    End Function

    Public Function EndgetFilePlanViewByID(ByVal asyncResult As System.IAsyncResult) As String
        ' The view comes back as one string at index 0, and the proxy does no parsing. Callers
        ' interpret its contents themselves.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getRelationshipDefinitionByID(ByVal relationshipDefinitionID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Same single-Long pattern as getFilePlanViewByID, but it targets the relationship
        ' definition operation.
        Dim results() As Object = Me.Invoke("getRelationshipDefinitionByID", New Object() {relationshipDefinitionID})
        Return CType(results(0), String)
    End Function

    Public Function BegingetRelationshipDefinitionByID(ByVal relationshipDefinitionID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair this with EndgetRelationshipDefinitionByID, passing the returned IAsyncResult.
        Return Me.BeginInvoke("getRelationshipDefinitionByID", New Object() {relationshipDefinitionID}, callback, asyncState)
    End Function

    Public Function EndgetRelationshipDefinitionByID(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Sub deleteRelationshipDefinition(ByVal relationshipDefinitionID As Long)
        ' A Sub with no return value, so the array returned by Invoke is ignored. Success is known
        ' only because no exception was thrown.
        Me.Invoke("deleteRelationshipDefinition", New Object() {relationshipDefinitionID})
    End Sub

    Public Function BegindeleteRelationshipDefinition(ByVal relationshipDefinitionID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the delete without waiting. Completion or failure is learned only by calling
        ' EnddeleteRelationshipDefinition.
        Return Me.BeginInvoke("deleteRelationshipDefinition", New Object() {relationshipDefinitionID}, callback, asyncState)
    End Function

    Public Sub EnddeleteRelationshipDefinition(ByVal asyncResult As System.IAsyncResult)
        ' Still needed after BegindeleteRelationshipDefinition even though nothing is returned. It
        ' waits for the delete to finish, and it is where a server fault for the asynchronous
        ' delete is raised.
        Me.EndInvoke(asyncResult)
    End Sub

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getAllowedComponentDefinitionSourceList(ByVal definitionId As Long, ByVal viewId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' definitionId goes first and viewId second. Both are Long, so swapping the arguments
        ' compiles but sends each value under the other parameter's name.
        Dim results() As Object = Me.Invoke("getAllowedComponentDefinitionSourceList", New Object() {definitionId, viewId})
        Return CType(results(0), String)
    End Function

    Public Function BegingetAllowedComponentDefinitionSourceList(ByVal definitionId As Long, ByVal viewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match the blocking form, because the array maps by position to
        ' the parameter list of getAllowedComponentDefinitionSourceList.
        Return Me.BeginInvoke("getAllowedComponentDefinitionSourceList", New Object() {definitionId, viewId}, callback, asyncState)
    End Function

    Public Function EndgetAllowedComponentDefinitionSourceList(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getFilePlanViewList(ByVal onlyRootNavigation As Boolean) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The Boolean is boxed and sent as the only parameter. With True or False the same
        ' operation is called and only the flag in the request changes.
        Dim results() As Object = Me.Invoke("getFilePlanViewList", New Object() {onlyRootNavigation})
        Return CType(results(0), String)
    End Function

    Public Function BegingetFilePlanViewList(ByVal onlyRootNavigation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the list request with the flag captured at call time. Pair it with
        ' EndgetFilePlanViewList.
        Return Me.BeginInvoke("getFilePlanViewList", New Object() {onlyRootNavigation}, callback, asyncState)
    End Function

    Public Function EndgetFilePlanViewList(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getFilePlanViewByName(ByVal filePlanViewName As String) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The name is sent as a single string parameter and the view comes back as a string.
        ' Lookup by name or by ID reaches different remote operations.
        Dim results() As Object = Me.Invoke("getFilePlanViewByName", New Object() {filePlanViewName})
        Return CType(results(0), String)
    End Function

    Public Function BegingetFilePlanViewByName(ByVal filePlanViewName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The asynchronous form of the name lookup. Its result is read through
        ' EndgetFilePlanViewByName.
        Return Me.BeginInvoke("getFilePlanViewByName", New Object() {filePlanViewName}, callback, asyncState)
    End Function

    Public Function EndgetFilePlanViewByName(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function addRelationshipDefinition(ByVal relationshipDefinitionXML As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' The declared return type tells the serializer to read the result element as a long.
        ' results(0) therefore holds a boxed Long, and CType unboxes it.
        Dim results() As Object = Me.Invoke("addRelationshipDefinition", New Object() {relationshipDefinitionXML})
        Return CType(results(0), Long)
    End Function

    Public Function BeginaddRelationshipDefinition(ByVal relationshipDefinitionXML As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The XML is sent as one string parameter. It is escaped as text inside the SOAP body, not
        ' embedded as child elements.
        Return Me.BeginInvoke("addRelationshipDefinition", New Object() {relationshipDefinitionXML}, callback, asyncState)
    End Function

    Public Function EndaddRelationshipDefinition(ByVal asyncResult As System.IAsyncResult) As Long
        ' Completes BeginaddRelationshipDefinition and unboxes the Long at index 0 the same way
        ' the blocking form does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Long)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getAllowedComponentDefinitionTargetList(ByVal definitionId As Long, ByVal viewId As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Mirrors the source-list call: definitionId first, viewId second. The same
        ' swapped-arguments risk applies.
        Dim results() As Object = Me.Invoke("getAllowedComponentDefinitionTargetList", New Object() {definitionId, viewId})
        Return CType(results(0), String)
    End Function

    Public Function BegingetAllowedComponentDefinitionTargetList(ByVal definitionId As Long, ByVal viewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order here must match getAllowedComponentDefinitionTargetList's parameters,
        ' not the source-list operation's.
        Return Me.BeginInvoke("getAllowedComponentDefinitionTargetList", New Object() {definitionId, viewId}, callback, asyncState)
    End Function

    Public Function EndgetAllowedComponentDefinitionTargetList(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Sub updateFilePlanView(ByVal filePlanViewId As Long, ByVal filePlanViewXML As String)
        ' The ID goes first and the XML string second, as two separate RPC parameters. Nothing
        ' comes back, so any server-side failure appears only as an exception.
        Me.Invoke("updateFilePlanView", New Object() {filePlanViewId, filePlanViewXML})
    End Sub

    Public Function BeginupdateFilePlanView(ByVal filePlanViewId As Long, ByVal filePlanViewXML As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the update. EndupdateFilePlanView must be called to wait for it and to observe
        ' any fault.
        Return Me.BeginInvoke("updateFilePlanView", New Object() {filePlanViewId, filePlanViewXML}, callback, asyncState)
    End Function

    Public Sub EndupdateFilePlanView(ByVal asyncResult As System.IAsyncResult)
        ' Returns nothing, but blocks until the update started by BeginupdateFilePlanView has
        ' finished.
        Me.EndInvoke(asyncResult)
    End Sub

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The call takes no arguments, yet its attribute still requires the header. headerValue
        ' therefore has to be set even for this parameterless call.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    Public Function BegingetBeanId(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' An empty argument array matches the parameterless operation.
        Return Me.BeginInvoke("getBeanId", New Object(-1) {}, callback, asyncState)
    End Function

    Public Function EndgetBeanId(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getRelationshipDefinitionListByFPViewID(ByVal filePlanViewID As Long) As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Sends the view ID and returns the matching relationship definitions as a single string.
        ' The proxy does not split or parse that string.
        Dim results() As Object = Me.Invoke("getRelationshipDefinitionListByFPViewID", New Object() {filePlanViewID})
        Return CType(results(0), String)
    End Function

    Public Function BegingetRelationshipDefinitionListByFPViewID(ByVal filePlanViewID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair this with EndgetRelationshipDefinitionListByFPViewID.
        Return Me.BeginInvoke("getRelationshipDefinitionListByFPViewID", New Object() {filePlanViewID}, callback, asyncState)
    End Function

    Public Function EndgetRelationshipDefinitionListByFPViewID(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Sub updateRelationshipDefinition(ByVal relationshipDefinitionID As Long, ByVal relationshipDefinitionXML As String)
        ' The ID goes first and the definition XML second. This keeps the same ordering rule as
        ' updateFilePlanView, and the result is discarded.
        Me.Invoke("updateRelationshipDefinition", New Object() {relationshipDefinitionID, relationshipDefinitionXML})
    End Sub

    Public Function BeginupdateRelationshipDefinition(ByVal relationshipDefinitionID As Long, ByVal relationshipDefinitionXML As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The arguments are captured when the call starts, so later changes to the caller's
        ' variables do not affect the request in flight.
        Return Me.BeginInvoke("updateRelationshipDefinition", New Object() {relationshipDefinitionID, relationshipDefinitionXML}, callback, asyncState)
    End Function

    Public Sub EndupdateRelationshipDefinition(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the asynchronous update to finish and raises any server fault.
        Me.EndInvoke(asyncResult)
    End Sub

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function getRelationshipDefinitionList() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Unlike the by-view variant, this sends no parameters and returns the full relationship
        ' definition list as a string.
        Dim results() As Object = Me.Invoke("getRelationshipDefinitionList", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    Public Function BegingetRelationshipDefinitionList(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the parameterless list request. Complete it with
        ' EndgetRelationshipDefinitionList.
        Return Me.BeginInvoke("getRelationshipDefinitionList", New Object(-1) {}, callback, asyncState)
    End Function

    Public Function EndgetRelationshipDefinitionList(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), String)
    End Function

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Sub deleteFilePlanView(ByVal filePlanViewId As Long)
        ' A one-parameter delete with no return value. Failure is reported only through an
        ' exception from Invoke.
        Me.Invoke("deleteFilePlanView", New Object() {filePlanViewId})
    End Sub

    Public Function BegindeleteFilePlanView(ByVal filePlanViewId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the view delete. The outcome is known only after EnddeleteFilePlanView returns or
        ' throws.
        Return Me.BeginInvoke("deleteFilePlanView", New Object() {filePlanViewId}, callback, asyncState)
    End Function

    Public Sub EnddeleteFilePlanView(ByVal asyncResult As System.IAsyncResult)
        ' Must be called to finish the asynchronous view delete and surface any fault.
        Me.EndInvoke(asyncResult)
    End Sub

    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.FilePlanDesi" & _
        "gnControllerEJB"), _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)> _
    Public Function addFilePlanView(ByVal filePlanViewXML As String) As <System.Xml.Serialization.SoapElementAttribute("result")> Long
        ' Same pattern as addRelationshipDefinition: an XML string goes in, and the Long result is
        ' read from the "result" element and unboxed from index 0.
        Dim results() As Object = Me.Invoke("addFilePlanView", New Object() {filePlanViewXML})
        Return CType(results(0), Long)
    End Function

    Public Function BeginaddFilePlanView(ByVal filePlanViewXML As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the add without blocking. The new Long is obtained only from EndaddFilePlanView.
        Return Me.BeginInvoke("addFilePlanView", New Object() {filePlanViewXML}, callback, asyncState)
    End Function

    Public Function EndaddFilePlanView(ByVal asyncResult As System.IAsyncResult) As Long
        ' Waits for BeginaddFilePlanView to complete and unboxes the Long at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0), Long)
    End Function
End Class
