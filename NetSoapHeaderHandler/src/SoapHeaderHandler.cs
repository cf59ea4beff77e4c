using System.Web.Services.Protocols;

namespace NetSoapHeaderHandler
{
    /// <summary>
    /// Derived header types serialize their public members into the SOAP header.
    /// </summary>
    public class SoapHeaderHandler : SoapHeader
    {
        /// <summary>
        /// The session key that sign-in returns; sent as is in every request carrying this header.
        /// </summary>
        public string EJBKey;

        public SoapHeaderHandler()
        {
        }
    }
}
