/*
 * Signs and verifies data with the RSA key of a certificate found by subject name in the current
 * user's store, including the bytes carried by a SignBox. Static helpers create a self-signed
 * certificate, add it to that store, and export it to the local application data folder. Other
 * helpers encrypt and decrypt strings with RSA keys loaded from .cer or .pfx files.
 * UserCertificate is looked up again on every read, so each signing or verifying call searches the
 * store.
 */
using CMS.Core;
using System;
using System.Configuration;
using System.IO;
using System.Security.Cryptography.X509Certificates;
using System.Text;
using System.Security.Cryptography;

namespace CMS
{
    public class CryptoService
    {
        public string UserName { get; set; }
        public CryptoService(string UserNameArg)
        {
            UserName = UserNameArg;
        }
        /// <summary>
        /// Null when no certificate subject matches UserName, which makes SignData throw its own
        /// exception.
        /// </summary>
        public X509Certificate2 UserCertificate
        {
            get
            {
                return GetCertificate(UserName);
            }
        }

        /// <summary>
        /// Hashes with MD5 and uses PKCS#1 v1.5 padding, the same scheme VerifyData and
        /// VerifyBycerfile check against.
        /// </summary>
        public byte[] SignData(byte[] data)
        {
            RSA csp = UserCertificate?.GetRSAPrivateKey();
            if (csp == null)
                throw new InvalidOperationException("No RSA private key is available for the user certificate.");
            return csp.SignData(data, HashAlgorithmName.MD5, RSASignaturePadding.Pkcs1);
        }
        /// <summary>
        /// The cast requires the public key to be an RSACryptoServiceProvider, and any other key
        /// type throws.
        /// </summary>
        public bool VerifyData(byte[] signature, byte[] OriginalData)
        {
            RSACryptoServiceProvider csp = (RSACryptoServiceProvider)UserCertificate.PublicKey.Key;

            return csp.VerifyData(OriginalData, MD5.Create(), signature);
        }

        /// <summary>
        /// Signs the SignBox's ByteMerg bytes; VerifyData(SignBox) checks its Signautre against
        /// those same bytes.
        /// </summary>
        public byte[] SignData(SignBox SignBoxData)
        {
            byte[] signedData = SignData(SignBoxData.ByteMerg);

            return signedData;

        }

        public bool VerifyData(SignBox signBoxData)
        {

            return VerifyData(signBoxData.Signautre, signBoxData.ByteMerg);
        }

        /// <summary>
        /// Builds a 2048-bit RSA key and a self-signed certificate with subject CN=name, valid from
        /// one day before now for 50 years. It is marked as not a CA and is allowed key
        /// encipherment, digital signatures, and client and server authentication.
        /// </summary>
        public static X509Certificate2 GenerateCertificate(string name)
        {
            var subjectName = $"CN={name}";
            using (var rsa = RSA.Create(2048))
            {
                var request = new CertificateRequest(subjectName, rsa, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
                request.CertificateExtensions.Add(new X509BasicConstraintsExtension(false, false, 0, false));
                request.CertificateExtensions.Add(new X509KeyUsageExtension(X509KeyUsageFlags.KeyEncipherment | X509KeyUsageFlags.DigitalSignature, false));
                request.CertificateExtensions.Add(new X509EnhancedKeyUsageExtension(new OidCollection { new Oid("1.3.6.1.5.5.7.3.2"), new Oid("1.3.6.1.5.5.7.3.1") }, true));
                request.CertificateExtensions.Add(new X509SubjectKeyIdentifierExtension(request.PublicKey, false));

                return request.CreateSelfSigned(DateTimeOffset.UtcNow.AddDays(-1), DateTimeOffset.UtcNow.AddYears(50));
            }
        }
        public static X509Certificate2 GetCertificate(string CertName)
        {
            // The default store name here is the personal (My) store, which is also where
            // SaveCertificate adds certificates.
            X509Store store = new X509Store(StoreLocation.CurrentUser);
            store.Open(OpenFlags.ReadOnly);
            X509Certificate2Collection cert = store.Certificates;
            X509Certificate2Collection found = cert;
            // Find the certificates with the requested subject name.
            X509Certificate2Collection signing = found.Find(X509FindType.FindBySubjectName, CertName, false);

            X509Certificate2 signingCert = null;
            if (signing.Count > 0)
            {
                // FindBySubjectName matches substrings and validOnly is false, so the first match
                // may be a longer name or an expired certificate.
                signingCert = signing[0];
            }
            // Return the first certificate with the right name.
            store.Close();
            return signingCert;
        }
        public static X509Certificate2 SaveCertificate(X509Certificate2 cert)
        {
            // Disposing the store closes it after the certificate is added.
            using (var store = new X509Store(StoreLocation.CurrentUser))
            {
                store.Open(OpenFlags.ReadWrite);
                store.Add(cert);
            }
            return cert;
        }
        public static void ExportCertificate(X509Certificate2 cert)
        {
            string folder = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData);
            // Both files are overwritten on each call; the PFX is protected with the
            // CertificatePassword app setting.
            File.WriteAllBytes(Path.Combine(folder, "mycert.pfx"), cert.Export(X509ContentType.Pfx, ConfigurationManager.AppSettings["CertificatePassword"]));

            File.WriteAllText(Path.Combine(folder, "mycert.cer"), "-----BEGIN CERTIFICATE-----\r\n" + Convert.ToBase64String(cert.Export(X509ContentType.Cert), Base64FormattingOptions.InsertLineBreaks) + "\r\n-----END CERTIFICATE-----");
        }

        /// <summary>
        /// OAEP-SHA256 limits the plaintext size; with a 2048-bit key at most 256 - 2*32 - 2 = 190
        /// UTF-8 bytes fit.
        /// </summary>
        public static byte[] EncryptData(string plainText, string cerFilePath)
        {


            var publicPrivate = new X509Certificate2(cerFilePath);
            RSA rsa = publicPrivate.GetRSAPublicKey();


            byte[] plainBytes = Encoding.UTF8.GetBytes(plainText);
            byte[] encryptedBytes = rsa.Encrypt(plainBytes, RSAEncryptionPadding.OaepSHA256);
            return encryptedBytes;


        }
        /// <summary>
        /// Reverses EncryptData. It loads the PFX into the machine key set, decrypts with
        /// OAEP-SHA256 and decodes the result as UTF-8.
        /// </summary>
        public static string DecryptData(byte[] encryptedData, string pfxFilePath, string pfxPassword)
        {





            var cert = new X509Certificate2(pfxFilePath, pfxPassword, X509KeyStorageFlags.MachineKeySet);
            var rsa2 = RSACertificateExtensions.GetRSAPrivateKey(cert);


            byte[] resultBytes = rsa2.Decrypt(encryptedData, RSAEncryptionPadding.OaepSHA256);
            return Encoding.UTF8.GetString(resultBytes);
        }



        /// <summary>
        /// Passes the UTF-8 bytes of the input string to RSA decryption with PKCS#1 padding, using
        /// the key loaded from the .cer file, and decodes the result as UTF-8.
        /// </summary>
        public static string Decrypt(string plainText, string cerFilePath)
        {

            var publicKeyCert = new X509Certificate2(cerFilePath);
            RSACryptoServiceProvider csp = (RSACryptoServiceProvider)publicKeyCert.PublicKey.Key;

            byte[] plainBytes = Encoding.UTF8.GetBytes(plainText);
            byte[] encryptedBytes = csp.Decrypt(plainBytes, RSAEncryptionPadding.Pkcs1);
            return Encoding.UTF8.GetString(encryptedBytes);
        }


        public static bool VerifyBycerfile(string plainText, string signtext, string cerFilePath)
        {
            var certificate = new X509Certificate2(cerFilePath);
            var csp = (RSACryptoServiceProvider)certificate.PublicKey.Key;

            // Verify the signature with the hash
            byte[] plainBytes = Encoding.UTF8.GetBytes(plainText);
            // The signature is taken as the UTF-8 bytes of signtext rather than being decoded from
            // any text encoding.
            byte[] signBytes = Encoding.UTF8.GetBytes(signtext);
            bool isVerified = csp.VerifyData(plainBytes, signBytes, HashAlgorithmName.MD5, RSASignaturePadding.Pkcs1);

            return isVerified;

        }

        /// <summary>
        /// Takes raw signature bytes, so it accepts SignData output over the UTF-8 bytes of
        /// plainText.
        /// </summary>
        public static bool VerifyBycerfile(string plainText, byte[] sign, string cerFilePath)
        {
            var certificate = new X509Certificate2(cerFilePath);
            var csp = (RSACryptoServiceProvider)certificate.PublicKey.Key;



            // Verify the signature with the hash
            byte[] plainBytes = Encoding.UTF8.GetBytes(plainText);
            bool isVerified = csp.VerifyData(plainBytes, sign,HashAlgorithmName.MD5, RSASignaturePadding.Pkcs1);

            return isVerified;


        }
    }

}
