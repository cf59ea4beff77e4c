' Exposes the records service's charge-out and reservation operations as synchronous SOAP RPC
' calls. Every method carries a SoapHeaderAttribute bound to the public headerValue field, so each
' request includes whatever SoapHeaderHandler that field holds at call time. That field is the
' only state that calls on one instance share. Identifier parameters are typed Object and
' converted to Long with CType before Invoke. Several functions convert the first reply element to
' Long and return it boxed as Object. The Sub methods discard the reply, so their only feedback is
' an exception from Invoke.
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.InteropServices

<WebServiceBindingAttribute(Name:="RecordsOperationsControllerEJBBinding", [Namespace]:="http://facade.ejb.engine.gre.ibm.com.wsdl/RecordsOperationsControllerEJBBinding/"), _
 DesignerCategoryAttribute("code"), _
 DebuggerStepThrough()> _
Public Class RecordsOperationsControllerEJBService
    Inherits SoapHttpClientProtocol

    ''' <summary>
    ''' Assign a SoapHeaderHandler, with its EJBKey filled in, before calling the methods below.
    ''' Because every method marks the header as In, it is written into requests only and never
    ''' updated from replies.
    ''' </summary>
    Public headerValue As SoapHeaderHandler

    Public Sub New()
        MyBase.New()
        ' Same default endpoint as the login proxy. Assign Url after construction to target
        ' another host.
        Me.Url = "http://localhost:9080/IRMWebServices/servlet/rpcrouter"
    End Sub

    ''' <summary>
    ''' Unlike the other operations in this class, this one is qualified with the
    ''' ClientControllerEJB namespace for both request and response, so its operation element
    ''' differs on the wire.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.ClientControllerEJB")> _
    Public Function getRecordsOperationsControllerAsString() As <SoapElementAttribute("result")> String
        ' No parameters are sent, but the headerValue header still goes with the request.
        Dim results() As Object = Me.Invoke("getRecordsOperationsControllerAsString", New Object(-1) {})
        Return CType(results(0), String)
    End Function


    ''' <summary>
    ''' The MarshalAs attributes describe how COM callers pass these parameters and receive the
    ''' Object return; they do not change the SOAP message. For example, a caller passing the string
    ''' "305" sends the long 305, and Nothing sends 0.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function convertReservationToChargeOut(<MarshalAs(UnmanagedType.BStr)> ByVal lReservationID As Object, ByVal enumValidateUserForChargeOut As Integer, ByVal strXML As String) As <SoapElementAttribute("result"), MarshalAs(UnmanagedType.IDispatch)> Object
        ' lReservationID is converted to Long, so it always goes out as a long.
        Dim results() As Object = Me.Invoke("convertReservationToChargeOut", New Object() {CType(lReservationID, Long), enumValidateUserForChargeOut, strXML})
        ' The reply element is converted to Long and handed back boxed, so callers should unbox it
        ' as Long. A reply of "12" returns 12.
        Return CType(results(0), Long)
    End Function


    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Sub deleteChargeOut(<MarshalAs(UnmanagedType.BStr)> ByVal lChargeOutID As Object, ByVal enumValidateUserForChargeOut As Integer)
        ' No result is read from the response, so a rejected delete shows up only as an exception
        ' raised by Invoke.
        Me.Invoke("deleteChargeOut", New Object() {CType(lChargeOutID, Long), enumValidateUserForChargeOut})
    End Sub


    ''' <summary>
    ''' Only lUserID is converted. The XML and the two date strings pass through unchanged, in the
    ''' order shown, and the server receives the dates in whatever text format the caller supplies.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Sub getPassOnFilePlanComponentList(ByVal strFPCXML As String, <MarshalAs(UnmanagedType.BStr)> ByVal lUserID As Object, ByVal strPassOnDate As String, ByVal strChargeOutDueDate As String, ByVal enumValidateUserForChargeOut As Integer)
        ' Whatever the server returns is discarded, because Invoke's result array is never read
        ' here.
        Me.Invoke("getPassOnFilePlanComponentList", New Object() {strFPCXML, CType(lUserID, Long), strPassOnDate, strChargeOutDueDate, enumValidateUserForChargeOut})
    End Sub

    ''' <summary>
    ''' The reply is returned as the raw string from the result element and is not parsed or
    ''' validated here.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function getChargeOutListByUserID(<MarshalAs(UnmanagedType.BStr)> ByVal lUserID As Object) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getChargeOutListByUserID", New Object() {CType(lUserID, Long)})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Sends an empty argument array, so the list depends only on the server and on the header sent
    ''' with the call.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function getChargeOutList() As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getChargeOutList", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Because the validation flag is typed Object here, a caller may pass "1" or 1.0, and both
    ''' reach the server as Integer 1. The value 2.5 becomes 2 under banker's rounding, and a
    ''' non-numeric string throws before the request is sent.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Sub putAway(<MarshalAs(UnmanagedType.BStr)> ByVal lChargeOutID As Object, ByVal strPutAwayDate As String, <MarshalAs(UnmanagedType.BStr)> ByVal enumValidateUserForChargeOut As Object)
        ' lChargeOutID is converted to Long and enumValidateUserForChargeOut to Integer, as in
        ' deleteChargeOut.
        Me.Invoke("putAway", New Object() {CType(lChargeOutID, Long), strPutAwayDate, CType(enumValidateUserForChargeOut, Integer)})
    End Sub

    ''' <summary>
    ''' Takes the same argument shape as deleteChargeOut: a Long-converted identifier followed by an
    ''' Integer flag. No reply value is returned.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Sub deleteReservation(<MarshalAs(UnmanagedType.BStr)> ByVal lReservationID As Object, ByVal enumValidateUserForChargeOut As Integer)
        Me.Invoke("deleteReservation", New Object() {CType(lReservationID, Long), enumValidateUserForChargeOut})
    End Sub

    ''' <summary>
    ''' A null lChargeOutID becomes 0 through CType, and that 0 is sent as the identifier.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function getChargeOutByID(<MarshalAs(UnmanagedType.BStr)> ByVal lChargeOutID As Object) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getChargeOutByID", New Object() {CType(lChargeOutID, Long)})
        Return CType(results(0), String)
    End Function


    ''' <summary>
    ''' The identifier comes first, then the XML body, then the flag. This array order must match
    ''' the parameter list, because RPC parameters are matched by position.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Sub updateReservation(<MarshalAs(UnmanagedType.BStr)> ByVal lReservationID As Object, ByVal strXML As String, ByVal enumValidateUserForChargeOut As Integer)
        Me.Invoke("updateReservation", New Object() {CType(lReservationID, Long), strXML, enumValidateUserForChargeOut})
    End Sub

    ''' <summary>
    ''' Every argument here is already a typed value, so nothing is converted before Invoke and no
    ''' reply value is read.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
     Public Sub getPutAwayFilePlanComponentList(ByVal strFPCXML As String, ByVal strPutAwayDate As String, ByVal enumValidateUserForChargeOut As Integer)
        Me.Invoke("getPutAwayFilePlanComponentList", New Object() {strFPCXML, strPutAwayDate, enumValidateUserForChargeOut})
    End Sub

    ''' <summary>
    ''' The file plan component identifier is converted to Long, and the history comes back as the
    ''' unparsed result string.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
     Public Function getChargeOutHistoryList(<MarshalAs(UnmanagedType.BStr)> ByVal lFilePlanComponentID As Object) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getChargeOutHistoryList", New Object() {CType(lFilePlanComponentID, Long)})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' A non-numeric lReservationID throws InvalidCastException while the argument array is built,
    ''' before any network traffic.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
     Public Function getReservationByID(<MarshalAs(UnmanagedType.BStr)> ByVal lReservationID As Object) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getReservationByID", New Object() {CType(lReservationID, Long)})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Takes no arguments. Like every call in this class, it still sends the current headerValue.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
     Public Function getBeanId() As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getBeanId", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' strWhereClause is sent as an ordinary string parameter without inspection, and the numeric
    ''' reply is converted to Long and returned boxed.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
     Public Function purgeChargeOutHistory(ByVal strWhereClause As String) As <SoapElementAttribute("result"), MarshalAs(UnmanagedType.IDispatch)> Object
        Dim results() As Object = Me.Invoke("purgeChargeOutHistory", New Object() {strWhereClause})
        ' If the reply element cannot be read as a number, this conversion throws after the server
        ' has already run the purge.
        Return CType(results(0), Long)
    End Function

    ''' <summary>
    ''' Takes no arguments and returns the result element as an unparsed string.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
     Public Function getReservationList() As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getReservationList", New Object(-1) {})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Mirrors updateReservation, with the charge-out identifier in first position.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Sub updateChargeOut(<MarshalAs(UnmanagedType.BStr)> ByVal lChargeOutID As Object, ByVal strXML As String, ByVal enumValidateUserForChargeOut As Integer)
        Me.Invoke("updateChargeOut", New Object() {CType(lChargeOutID, Long), strXML, enumValidateUserForChargeOut})
    End Sub

    ''' <summary>
    ''' The component identifier goes out as a Long, and the reservation list comes back as the raw
    ''' result string.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
     Public Function getReservationListByFilePlanComponentID(<MarshalAs(UnmanagedType.BStr)> ByVal lFilePlanComponentID As Object) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getReservationListByFilePlanComponentID", New Object() {CType(lFilePlanComponentID, Long)})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The user identifier goes out as a Long, and the reservations come back as the raw result
    ''' string.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function getReservationListByUserID(<MarshalAs(UnmanagedType.BStr)> ByVal lUserID As Object) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getReservationListByUserID", New Object() {CType(lUserID, Long)})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The new reservation is passed as XML. The reply is converted to Long, so a server returning
    ''' "88" gives callers a boxed 88L.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function addReservation(ByVal strXML As String, ByVal enumValidateUserForChargeOut As Integer) As <SoapElementAttribute("result"), MarshalAs(UnmanagedType.IDispatch)> Object
        Dim results() As Object = Me.Invoke("addReservation", New Object() {strXML, enumValidateUserForChargeOut})
        Return CType(results(0), Long)
    End Function

    ''' <summary>
    ''' The reservation identifier is converted to Long, and the reply string is returned as
    ''' received.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function getChargeOutFromReservation(<MarshalAs(UnmanagedType.BStr)> ByVal lReservationID As Object) As <SoapElementAttribute("result")> String
        Dim results() As Object = Me.Invoke("getChargeOutFromReservation", New Object() {CType(lReservationID, Long)})
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' The reply is converted to Long. A nil result element would arrive as Nothing and therefore
    ''' return 0.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function getChargeOutIDForFilePlanComponentID(<MarshalAs(UnmanagedType.BStr)> ByVal lFilePlanComponentID As Object) As <SoapElementAttribute("result"), MarshalAs(UnmanagedType.IDispatch)> Object
        Dim results() As Object = Me.Invoke("getChargeOutIDForFilePlanComponentID", New Object() {CType(lFilePlanComponentID, Long)})
        Return CType(results(0), Long)
    End Function

    ''' <summary>
    ''' The XML argument is forwarded untouched, and any reply body is ignored.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
        Public Sub deleteChargeOutHistoryList(ByVal strXML As String)
        Me.Invoke("deleteChargeOutHistoryList", New Object() {strXML})
    End Sub

    ''' <summary>
    ''' Both identifiers are converted while the array is built. If either conversion fails, the
    ''' exception is raised before Invoke runs, so no request is made.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function passOn(<MarshalAs(UnmanagedType.BStr)> ByVal lChargeOutID As Object, <MarshalAs(UnmanagedType.BStr)> ByVal lUserID As Object, ByVal strPassOnDate As String, ByVal strChargeOutDueDate As String, ByVal enumValidateUserForChargeOut As Integer) As <SoapElementAttribute("result"), MarshalAs(UnmanagedType.IDispatch)> Object
        Dim results() As Object = Me.Invoke("passOn", New Object() {CType(lChargeOutID, Long), CType(lUserID, Long), strPassOnDate, strChargeOutDueDate, enumValidateUserForChargeOut})
        Return CType(results(0), Long)
    End Function

    ''' <summary>
    ''' Same shape as addReservation: XML plus a flag in, and a Long-converted reply returned boxed
    ''' as Object.
    ''' </summary>
    <SoapHeaderAttribute("headerValue", Direction:=SoapHeaderDirection.In), SoapRpcMethodAttribute("", RequestNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB", ResponseNamespace:="http://ibm.com/com.ibm.gre.engine.ejb.facade.RecordsOperationsControllerEJB")> _
    Public Function addChargeOut(ByVal strXML As String, ByVal enumValidateUserForChargeOut As Integer) As <SoapElementAttribute("result"), MarshalAs(UnmanagedType.IDispatch)> Object
        Dim results() As Object = Me.Invoke("addChargeOut", New Object() {strXML, enumValidateUserForChargeOut})
        Return CType(results(0), Long)
    End Function

End Class
