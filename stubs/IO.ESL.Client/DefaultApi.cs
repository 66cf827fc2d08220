// Stand-in for the licence server's client, which no registry serves. It holds only the members
// that CsLicense calls, and it always refuses: every call throws ApiException, so no licence is
// ever activated or found enabled through it.
using System;
using IO.ESL.Client;
using IO.ESL.Model;

namespace IO.ESL.Client
{
    public class ApiException : Exception
    {
        public ApiException(string message) : base(message) { }
    }
}

namespace IO.ESL.Api
{
    public class DefaultApi
    {
        public ActivationResponse Activate(ActivateRequest request)
        {
            throw new ApiException("Refused: this is a stand-in for the licence server.");
        }

        public ActivationResponse CheckActivation(CheckActivationRequest request)
        {
            throw new ApiException("Refused: this is a stand-in for the licence server.");
        }
    }
}

namespace IO.ESL.Model
{
    public class ActivateRequest
    {
        public ActivateRequest(string applicationId, string licenseKey, string deviceId, string computerName,
            string signature, string currentTime, object metadata) { }
    }

    public class CheckActivationRequest
    {
        public CheckActivationRequest(string applicationId, string randomKey, string deviceId, string computerName,
            string signature, string currentTime) { }
    }

    public class ActivationResponse
    {
        public string ApplicationId { get; set; }
        public string RandomKey { get; set; }
        public string DeviceId { get; set; }
        public string CurrentTime { get; set; }
        public string Signature { get; set; }
        public LicenseDetails LicenseDetails { get; set; }
    }

    public class LicenseDetails
    {
        public LicenseDetails(string licenseKey, DateTime? creationDate, DateTime? activationDate, DateTime? expirationDate,
            int? maxActivations, int? activations, object metadata, bool? enabled)
        {
            ExpirationDate = expirationDate;
            Enabled = enabled;
        }

        public DateTime? ExpirationDate { get; set; }
        public bool? Enabled { get; set; }
    }
}
