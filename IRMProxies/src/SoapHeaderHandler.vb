' Defines the SOAP header whose EJBKey string accompanies records requests.
Imports System.Web.Services.Protocols

Public Class SoapHeaderHandler
    Inherits SoapHeader

    Public EJBKey As String
    Public Sub New()
        MyBase.New()
    End Sub

End Class
