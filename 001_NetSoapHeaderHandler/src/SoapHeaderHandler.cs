using System.Web.Services.Protocols;

namespace NetSoapHeaderHandler
{
    /// <summary>
    /// Derived header types serialize their public members into the SOAP header.
    /// </summary>
    public class SoapHeaderHandler : SoapHeader
    {
        public SoapHeaderHandler()
        {
        }
    }
}
