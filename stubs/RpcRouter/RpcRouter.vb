' Stand-in for the records engine's router: a plain SOAP 1.1 RPC endpoint that signs in, keeps
' session keys and answers each operation from what it receives. It is not the engine: it
' stores no records, and answers a new number or an echo of the call.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml

''' <summary>
''' Serves POST /IRMWebServices/servlet/rpcrouter on http://localhost:PORT/ until Close.
''' </summary>
Public Class Router
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const XsiNs As String = "http://www.w3.org/2001/XMLSchema-instance"

    ''' <summary>
    ''' The operations whose proxies read the answer as a number.
    ''' </summary>
    Private Shared ReadOnly NumberOperations As New HashSet(Of String)(New String() {
        "addAttributeDefinition", "addChargeOut", "addComponentDefinition", "addDefault", "addDefaultOld",
        "addDisposalAuthority", "addFilePlanComponent", "addFilePlanView", "addGroup", "addHost",
        "addLifeCycleManagementCode", "addLifeCyclePhaseDefinition", "addLifeCycleSuspension", "addPermissions",
        "addPickList", "addPickListEntry", "addProfile", "addProfileOld", "addRelationshipDefinition",
        "addReservation", "addRole", "addUser", "changePermissions", "convertReservationToChargeOut",
        "deletePermissions", "getChargeOutIDForFilePlanComponentID", "getDescendentsCount",
        "getFilePlanComponentIdByFullPath", "getFilePlanComponentPrimaryViewId", "getHostIDByHostName",
        "getUserActionMask", "getUserId", "openContentStreamForRead", "openContentStreamForWrite", "passOn",
        "purgeChargeOutHistory", "setPermissions", "setUserConfigValue"})

    ''' <summary>
    ''' The operations that answer without a signed-in key.
    ''' </summary>
    Private Shared ReadOnly OpenOperations As New HashSet(Of String)(New String() {
        "integrationLogin", "integrationHostLogin", "integrationHostLoginByName", "getDataSourceList", "getEngineVersion"})

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly sessions As New HashSet(Of String)()
    Private keyCount As Long
    Private numberCount As Long

    ''' <summary>
    ''' The last call received, as XML text: the operation's name as the element and each
    ''' parameter as a child with the text received.
    ''' </summary>
    Public Property LastCall As String

    ''' <summary>
    ''' The xsi:type of each parameter of the last call, without its prefix, one space between each.
    ''' </summary>
    Public Property LastTypes As String

    Public Sub New(ByVal port As Integer)
        listener.Prefixes.Add("http://localhost:" & port & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim serving As New Thread(AddressOf Serve)
        serving.IsBackground = True
        serving.Start()
    End Sub

    Public Sub Close()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When Not listener.IsListening
                Exit Do
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Answer(context))
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim status As Integer = 200
        Dim reply As String
        Try
            If context.Request.HttpMethod <> "POST" OrElse context.Request.Url.AbsolutePath <> "/IRMWebServices/servlet/rpcrouter" Then
                Throw New InvalidOperationException("No operation is served at " & context.Request.HttpMethod & " " & context.Request.Url.AbsolutePath)
            End If
            Dim envelope As New XmlDocument()
            envelope.Load(context.Request.InputStream)
            reply = Handle(envelope)
        Catch ex As Exception
            status = 500
            reply = "<soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault><faultcode>soap:Client</faultcode><faultstring>" &
                System.Security.SecurityElement.Escape(ex.Message) & "</faultstring><detail /></soap:Fault></soap:Body></soap:Envelope>"
        End Try
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(reply)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>
    ''' Answers one envelope with its result element; a refusal throws, and goes back as a fault.
    ''' </summary>
    Private Function Handle(ByVal envelope As XmlDocument) As String
        Dim names As New XmlNamespaceManager(envelope.NameTable)
        names.AddNamespace("soap", SoapNs)
        Dim call_ As XmlElement = FirstElement(envelope.SelectSingleNode("/soap:Envelope/soap:Body", names))
        If call_ Is Nothing Then Throw New InvalidOperationException("The envelope has no operation in its body.")
        Dim operation As String = call_.LocalName
        Dim parameters As New List(Of XmlElement)()
        For Each child As XmlNode In call_.ChildNodes
            If TypeOf child Is XmlElement Then parameters.Add(CType(child, XmlElement))
        Next

        Dim key As XmlNode = envelope.SelectSingleNode("/soap:Envelope/soap:Header/*[local-name()='SoapHeaderHandler']/*[local-name()='EJBKey']", names)
        Dim signedIn As Boolean
        SyncLock sessions
            signedIn = key IsNot Nothing AndAlso sessions.Contains(key.InnerText)
        End SyncLock

        Dim echo As XmlElement = New XmlDocument().CreateElement(operation)
        Dim types As New List(Of String)()
        For Each parameter As XmlElement In parameters
            echo.AppendChild(echo.OwnerDocument.CreateElement(parameter.LocalName)).InnerText = parameter.InnerText
            Dim typeName As String = parameter.GetAttribute("type", XsiNs)
            types.Add(typeName.Substring(typeName.IndexOf(":"c) + 1))
        Next
        LastTypes = String.Join(" ", types)
        LastCall = echo.OuterXml
        Dim type As String = "xsd:string"
        Dim result As String = LastCall
        If operation.StartsWith("integration") Then
            Dim user As String = If(parameters.Count > 0, parameters(0).InnerText, "")
            If user = "" Then Throw New InvalidOperationException("Sign-in refused: no user name.")
            SyncLock sessions
                keyCount += 1
                result = user & "-" & keyCount
                sessions.Add(result)
            End SyncLock
        ElseIf Not OpenOperations.Contains(operation) AndAlso Not signedIn Then
            Throw New InvalidOperationException(operation & " refused: the header holds no signed-in session key.")
        ElseIf NumberOperations.Contains(operation) Then
            type = "xsd:long"
            result = Interlocked.Increment(numberCount).ToString()
        End If
        If operation = "logout" Then
            SyncLock sessions
                sessions.Remove(key.InnerText)
            End SyncLock
        End If

        Dim text As New StringWriter()
        Using writer As New XmlTextWriter(text)
            writer.WriteStartElement("soap", "Envelope", SoapNs)
            writer.WriteAttributeString("xmlns", "xsi", Nothing, XsiNs)
            writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            writer.WriteStartElement("Body", SoapNs)
            writer.WriteAttributeString("encodingStyle", SoapNs, "http://schemas.xmlsoap.org/soap/encoding/")
            writer.WriteStartElement("ns1", operation & "Response", call_.NamespaceURI)
            writer.WriteStartElement("result")
            writer.WriteAttributeString("type", XsiNs, type)
            writer.WriteString(result)
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        Return text.ToString()
    End Function

    Private Shared Function FirstElement(ByVal parent As XmlNode) As XmlElement
        If parent Is Nothing Then Return Nothing
        For Each child As XmlNode In parent.ChildNodes
            If TypeOf child Is XmlElement Then Return CType(child, XmlElement)
        Next
        Return Nothing
    End Function
End Class

Module Program
    ''' <summary>
    ''' Starts the stand-in on the port given as the first argument, 9080 by default.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 9080)
        Dim router As New Router(port)
        router.Start()
        Console.WriteLine("Records engine stand-in: http://localhost:" & port & "/IRMWebServices/servlet/rpcrouter")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
