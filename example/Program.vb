''' <summary>
''' What a caller does: signs in, adds a charge-out and reads it back, asks the client controller
''' for a handle and logs out, all at the proxies' default Url. Arguments: user and password.
''' </summary>
Module Program
    Function Main(ByVal args As String()) As Integer
        Try
            Dim login As New IRMProxies.LoginManagerEJBService()
            Dim key As String = login.integrationLogin(If(args.Length > 0, args(0), ""), If(args.Length > 1, args(1), ""), "records", "localhost", "en")
            Console.WriteLine(key)

            Dim records As New IRMProxies.RecordsOperationsControllerEJBService()
            records.headerValue = New IRMProxies.SoapHeaderHandler() With {.EJBKey = key}
            Dim chargeOutId As Object = records.addChargeOut("<chargeOut/>", 0)
            Console.WriteLine(chargeOutId)
            Console.WriteLine(records.getChargeOutByID(chargeOutId))

            Dim client As New NetWebServicesClientProxy.ibm.com.ClientControllerEJBService()
            client.headerValue = New NetSoapHeaderHandler.SoapHeaderHandler() With {.EJBKey = key}
            Console.WriteLine(client.getRecordsOperationsControllerAsString())
            client.logout()
            Return 0
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            Return 1
        End Try
    End Function
End Module
