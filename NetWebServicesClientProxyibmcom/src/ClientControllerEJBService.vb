' Calls a remote RPC-style SOAP service over HTTP and exposes each remote operation as a blocking
' method plus a Begin/End asynchronous pair. Every remote operation takes no arguments, and all
' but logout return one string read from a response element named result. Each blocking method
' passes its own name to the inherited Invoke, which uses that method's SOAP attributes to build
' the request and parse the reply. The Begin/End pairs reuse the same operation names, so they
' share those attribute settings. The public headerValue field is shared state: the framework
' serializes it into the header of every request, so it must be set before any call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Imports NetSoapHeaderHandler


''' <summary>
''' The binding name and namespace here must match the binding that the method attributes below
''' refer to. DesignerCategory("code") makes designers open the class as code, and
''' DebuggerStepThrough makes the debugger step over these wrappers into the framework's Invoke.
''' </summary>
<System.Web.Services.WebServiceBindingAttribute(Name:="ClientControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/ClientControllerEJBBinding/"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ClientControllerEJBService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Every operation names this field in a SoapHeaderAttribute with Direction In and Required
    ''' True, so its current value is sent with each request. It is a plain public field with no
    ''' locking, so changing it while asynchronous calls are in flight affects whichever requests
    ''' are serialized afterward.
    ''' </summary>
    Public headerValue As SoapHeaderHandler
    
    ''' <summary>
    ''' The Url set here is only a default. Callers can assign Url again before a call to target
    ''' another host, because the inherited Invoke reads Url when each request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The endpoint is an rpcrouter servlet path, and every operation below is posted to this
        ' one address.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub
    
    ''' <summary>
    ''' RPC style wraps the request in an element named after the operation, in the request
    ''' namespace. The empty first argument sends an empty SOAPAction, so the server has to tell
    ''' operations apart by that element name and not by the action header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getBatchControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' New Object(-1) {} is an empty array, so the call carries no parameters. The string
        ' passed to Invoke must equal this method's name, because the framework looks up the
        ' method's attributes by that name. Renaming the method without changing the string breaks
        ' the call.
        Dim results() As Object = Me.Invoke("getBatchControllerAsString", New Object(-1) {})
        ' results holds the decoded return values in order, and element 0 is the single result
        ' value. If the response carries a null result, CType gives Nothing rather than throwing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Sends the same operation without blocking. The callback, if given, runs on completion, and
    ''' asyncState is passed back through the returned IAsyncResult for the caller's use.
    ''' </summary>
    Public Function BegingetBatchControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getBatchControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult returned by the matching Begin call. The name differs from the
    ''' pattern of the others, but the wire operation is fixed by the Begin call, not by this name.
    ''' </summary>
    Public Function EndBatchControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke blocks until the response arrives. A SOAP fault or transport error raised
        ' during the asynchronous call is thrown here, not from the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Same header and namespace settings as the other operations. Only the operation name passed
    ''' to Invoke decides which remote method runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getLifeCycleDesignControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Zero-argument call whose string reply is unpacked from element 0, like the other
        ' getters.
        Dim results() As Object = Me.Invoke("getLifeCycleDesignControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Start of the asynchronous form of the operation above. Each Begin call must be paired with
    ''' one End call to collect the result or the error.
    ''' </summary>
    Public Function BegingetLifeCycleDesignControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getLifeCycleDesignControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the same string the blocking version would return, once the exchange started by the
    ''' Begin call completes.
    ''' </summary>
    Public Function EndgetLifeCycleDesignControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getUserControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Blocks the calling thread for the full HTTP round trip, within the inherited Timeout.
        Dim results() As Object = Me.Invoke("getUserControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' BeginInvoke reuses the blocking method's attributes through the shared operation name.
    ''' </summary>
    Public Function BegingetUserControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getUserControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Passing an IAsyncResult from a different Begin method would give a mismatched or failed
    ''' result, since EndInvoke decodes it by the operation that started it.
    ''' </summary>
    Public Function EndgetUserControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getToolsControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Same request shape as the other getters: empty body parameters, with the header from
        ' headerValue attached.
        Dim results() As Object = Me.Invoke("getToolsControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetToolsControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once. The request still goes to the same Url and carries the same header as
        ' the blocking form.
        Return Me.BeginInvoke("getToolsControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetToolsControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        ' A null reply becomes Nothing through CType, so callers should handle both Nothing and
        ' empty strings.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getFilePlanComponentControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Each call opens a new request, and nothing is cached between calls on this instance.
        Dim results() As Object = Me.Invoke("getFilePlanComponentControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetFilePlanComponentControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanComponentControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetFilePlanComponentControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getRecordsOperationsControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The returned string is passed through as received, and this class does no parsing of its
        ' content.
        Dim results() As Object = Me.Invoke("getRecordsOperationsControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetRecordsOperationsControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getRecordsOperationsControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetRecordsOperationsControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getQueryControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' A SoapException from the server propagates directly to the caller of this method.
        Dim results() As Object = Me.Invoke("getQueryControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetQueryControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getQueryControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetQueryControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getDefinitionControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Follows the same pattern: zero arguments, with element 0 converted to String.
        Dim results() As Object = Me.Invoke("getDefinitionControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetDefinitionControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getDefinitionControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetDefinitionControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getBeanId() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Unlike its neighbors this operation's name does not end in AsString, but it is sent and
        ' decoded the same way and yields one string.
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetBeanId(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is not sent to the server. It is only handed back through the IAsyncResult.
        Return Me.BeginInvoke("getBeanId", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetBeanId(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getFilePlanDesignControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The operation string must stay in step with the method name for the attribute lookup to
        ' succeed.
        Dim results() As Object = Me.Invoke("getFilePlanDesignControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetFilePlanDesignControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getFilePlanDesignControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetFilePlanDesignControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getConfigurationControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Same zero-argument, single-string contract as the other getters.
        Dim results() As Object = Me.Invoke("getConfigurationControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetConfigurationControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getConfigurationControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetConfigurationControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Has the same required header as the getters, so headerValue must still be set when logging
    ''' out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Sub logout()
        ' No return value is read. Invoke's result array is ignored, and only faults or transport
        ' errors reach the caller.
        Me.Invoke("logout", New Object(-1) {})
    End Sub
    
    Public Function Beginlogout(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous logout. Completion or failure is only observed through Endlogout.
        Return Me.BeginInvoke("logout", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Sub Endlogout(ByVal asyncResult As System.IAsyncResult)
        ' Called only to finish the exchange and rethrow any fault, since the operation returns
        ' nothing.
        Me.EndInvoke(asyncResult)
    End Sub
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getComponentDesignControllerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' Same request and reply handling as the other getters, using this operation's own name.
        Dim results() As Object = Me.Invoke("getComponentDesignControllerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetComponentDesignControllerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("getComponentDesignControllerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetComponentDesignControllerAsString(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("headerValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.In, Required:=True)>  _
    Public Function getTemplateControlerAsString() As <System.Xml.Serialization.SoapElementAttribute("result")> String
        ' The operation name string is sent exactly as spelled here, and it must equal both the
        ' method name and the server's operation name.
        Dim results() As Object = Me.Invoke("getTemplateControlerAsString", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Function BegingetTemplateControlerAsString(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The asynchronous form uses the same spelling, so the attribute lookup and the wire name
        ' stay aligned.
        Return Me.BeginInvoke("getTemplateControlerAsString", New Object(-1) {}, callback, asyncState)
    End Function
    
    Public Function EndgetTemplateControlerAsString(ByVal asyncResult As System.IAsyncResult) As String
        ' Finishes the request started by BegingetTemplateControlerAsString and converts element 0
        ' to String, giving Nothing for a null reply.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
End Class
