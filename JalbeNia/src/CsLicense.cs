/*
 * Handles client-side license activation against the ESL API. The constructor identifies the
 * machine by its Windows device id and machine name, and it imports an ECDSA private key for
 * signing requests and a server public key for verifying responses. Activate sends the license key
 * and stores the RandomKey it gets back. CheckActivation then identifies the client by that
 * RandomKey. Each call takes a fresh UTC timestamp, updates LicenseDetails and Valid only when the
 * response signature verifies, and returns false on any exception.
 */
using IO.ESL.Api;
using IO.ESL.Client;
using IO.ESL.Model;
using System;
using System.Security.Cryptography;
using System.Text;

using DeviceId;
using DeviceId.Encoders;
using DeviceId.Formatters;



namespace JalbeNia
{
    public class CsLicense
    {
        DefaultApi API { get; set; }
        private string AppID { get; set; }
       
        private string DeviceID { get; set; }

        private string ComputerName { get; set; }

        private string CurrentTime { get; set; }

        private string PrivateKey { get; set; }

        private string PublicKey { get; set; }

        private ECDsaCng ECDsaCngSign { get; set; }
        private ECDsaCng ECDsaCngVerif { get; set; }

        public string RandomKey { get; set; }

        public LicenseDetails LicenseDetails { get; set; }

        public bool Valid { get; set; }

        public CsLicense(string Application_ID, string Private_Key,string Public_Key,string Random_Key)
        {
            ComputerName=Environment.MachineName;
            AppID = Application_ID;
            PrivateKey = Private_Key;
            PublicKey = Public_Key;
            // The placeholder has Enabled false, so reading LicenseDetails before any verified
            // response shows a disabled license.
            LicenseDetails = new LicenseDetails("", DateTime.Now, DateTime.Now, DateTime.Now, 0, 0, new object(), false);
            CurrentTime = "";
            RandomKey = Random_Key;
            Valid = false;
            API = new DefaultApi();

            var deviceId = new DeviceIdBuilder()
            .OnWindows(windows => windows
                .AddWindowsDeviceId())
            .ToString();

            DeviceID = deviceId;

            SetCurrentTime();



            // Import the private key
            byte[] privateKeyBytes = Convert.FromBase64String(PrivateKey);
            // Expects Base64 PKCS#8; malformed key text throws from the constructor itself, unlike
            // the request methods, which catch errors.
            CngKey privateKey = CngKey.Import(privateKeyBytes, CngKeyBlobFormat.Pkcs8PrivateBlob);

            // Create an instance of the ECDsaCng class with the private key
            this.ECDsaCngSign = new ECDsaCng(privateKey);



            // Create an instance of the ECDsaCng class
            this.ECDsaCngVerif = new ECDsaCng();

            // Import the public key
            byte[] publicKeyBytes = Convert.FromBase64String(PublicKey);
            // Expects a Base64 SubjectPublicKeyInfo blob; the bytes-read count is discarded.
            this.ECDsaCngVerif.ImportSubjectPublicKeyInfo(publicKeyBytes, out _);


        }

        private void SetCurrentTime()
        {
            DateTime currentDateTime = DateTime.Now;
            currentDateTime = currentDateTime.ToUniversalTime();
            // Uses UTC with second precision; the same string is both signed and sent, so the
            // server can rebuild the signed text.
            CurrentTime = currentDateTime.ToString("yyyy-MM-ddTHH:mm:ssZ");
        }


        private string GetSignature(string Data)
        {
            
            // Signs the UTF-8 bytes with SHA-512 and a DER signature; CheckSignature uses the same
            // hash and format for responses.
            return Convert.ToBase64String(ECDsaCngSign.SignData(Encoding.UTF8.GetBytes(Data), HashAlgorithmName.SHA512, DSASignatureFormat.Rfc3279DerSequence));
        }


        private bool CheckSignature(string Data,string Signature)
        {
            return ECDsaCngVerif.VerifyData(Encoding.UTF8.GetBytes(Data), Convert.FromBase64String(Signature), HashAlgorithmName.SHA512, DSASignatureFormat.Rfc3279DerSequence);
        }


        
        public bool Activate(string LicenseKey) {

            try
            {

                SetCurrentTime();
                // The signed text joins AppID, license key, device id and timestamp with
                // underscores in that order; changing the order or separator breaks verification
                // on the other side.
                var ActivateRequest = new ActivateRequest(
                    AppID,
                    LicenseKey,
                    DeviceID,
                    ComputerName,
                    GetSignature($"{this.AppID}_{LicenseKey}_{DeviceID}_{this.CurrentTime}"),
                    CurrentTime,
                    new object());
                var Response = API.Activate(ActivateRequest);

                // The response is verified over its own id, RandomKey, device id and time; on a
                // mismatch the method returns false and leaves RandomKey, LicenseDetails and Valid
                // unchanged.
                if (CheckSignature($"{Response.ApplicationId}_{Response.RandomKey}_{Response.DeviceId}_{Response.CurrentTime}", Response.Signature))
                {
                    RandomKey = Response.RandomKey;
                    LicenseDetails = Response.LicenseDetails;
                    // Enabled is nullable; if it is null, .Value throws, and the catch below
                    // returns false.
                    Valid = LicenseDetails.Enabled.Value;
                    return Valid;    
                }
                else
                {
                    return false;
                }
            
            }
            catch
            {
                return false;
            }
        
        }



        public bool CheckActivation(string LicenseKey)
        {
            try
            {
                SetCurrentTime();
                // Identifies the client by RandomKey, from the constructor or a prior Activate, in
                // the place where Activate puts the license key.
                var ActivationRequest = new CheckActivationRequest(
                    AppID,
                    RandomKey,
                    DeviceID,
                    ComputerName,
                    GetSignature($"{this.AppID}_{RandomKey}_{DeviceID}_{this.CurrentTime}"),
                    CurrentTime);


                var Response = API.CheckActivation(ActivationRequest);
                if (CheckSignature($"{Response.ApplicationId}_{Response.RandomKey}_{Response.DeviceId}_{Response.CurrentTime}", Response.Signature))
                {
                    // Unlike Activate, this keeps the current RandomKey and does not take the one
                    // in the response.
                    LicenseDetails = Response.LicenseDetails;
                    Valid = LicenseDetails.Enabled.Value;
                    return Valid;
                }
                else
                {
                    return false;
                }

            }
            catch
            {
                return false;
            }
        }



        



    }
}
