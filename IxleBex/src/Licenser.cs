/*
 * Keeps every licence fact in the user settings: a per-machine request code, a serial that must be
 * an RSA signature of that code, the trial start date and mail, and the key given out on
 * deactivation. The request code is made on first read. Every other property is worked out from
 * the settings on each query, so IsActivated, IsLocked and TrialDaysLeft follow the latest values.
 */
using System;
using System.ComponentModel;
using System.Globalization;
using System.Security.Cryptography;
using System.Text;
using My;

namespace IxleBex
{
    /// <summary>The licence rules: this machine's request code, the serial, the 30-day trial and the lock.</summary>
    public class Licenser : Component
    {
        // Public half of the key that signs serials; the private half is kept nowhere in this project.
        private const string PublicKey = "<RSAKeyValue><Modulus>4PpCR0PEUPWU6nEh9qkff5laKzPWfiOJqa94Cnl0oam3LQLj5kLmgT8bG8138LaOXcEAztxi8nQqg9M0OBfP26LhVZbMcKjhaFaSfex/cvnpgU4B5T21fDuQJlMQpgSp4u5GqgNpkq5iDuJp/TceMxyjv0SKHz4CMY7jY9otsHG6o03HCde28T9ZRZSJ0M83CzJ42HqHYcRA6tgVQKRbMpJC6AJAuQhFfZgGyxzoc1VaYQ0UZlk1qPyO+uikfRUEb0pjVpKzfzIeY6bpSwpfvNH3J8m6yX5aKIBaPwaGjXJtz7gL97dcY0rqENpuXhlYA648t6TuQhQHcqWX0+HLFQ==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>";

        private const int TrialDays = 30;

        /// <summary>
        /// Made once as 32 uppercase hex digits and saved at once, so later reads, even after a
        /// settings reload, return the same code.
        /// </summary>
        public string Request
        {
            get
            {
                if (string.IsNullOrEmpty(MySettings.Default.Request))
                {
                    MySettings.Default.Request = Guid.NewGuid().ToString("N").ToUpperInvariant();
                    MySettings.Default.Save();
                }
                return MySettings.Default.Request;
            }
        }

        public bool IsActivated => IsValid(MySettings.Default.Serial);

        public bool IsLocked => !IsActivated && TrialDaysLeft == 0;

        public int TrialDaysLeft
        {
            get
            {
                DateTime start;
                // TrialKey holds the start date as yyyy-MM-dd; an empty or unparsable value counts
                // as no days left.
                if (!DateTime.TryParseExact(MySettings.Default.TrialKey, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, out start))
                {
                    return 0;
                }
                // Example: a start 10 days ago gives 30 - 10 = 20. A start 31 days ago gives -1,
                // clamped to 0, which means a lock when there is no valid serial.
                return Math.Max(0, TrialDays - (DateTime.Today - start).Days);
            }
        }

        public bool Activate(string serial)
        {
            // serial must not be null; surrounding spaces are dropped before it is checked and
            // stored.
            serial = serial.Trim();
            if (!IsValid(serial))
            {
                return false;
            }
            MySettings.Default.Serial = serial;
            MySettings.Default.DeactKey = "";
            MySettings.Default.Save();
            return true;
        }

        public string Deactivate()
        {
            if (!IsActivated)
            {
                return null;
            }
            using (SHA256 sha = SHA256.Create())
            {
                // The key is the first 20 uppercase hex digits of SHA-256 over the request code
                // followed by the serial. It is computed before the serial is cleared.
                byte[] hash = sha.ComputeHash(Encoding.UTF8.GetBytes(Request + MySettings.Default.Serial));
                MySettings.Default.DeactKey = BitConverter.ToString(hash).Replace("-", "").Substring(0, 20);
            }
            MySettings.Default.Serial = "";
            MySettings.Default.Save();
            return MySettings.Default.DeactKey;
        }

        public bool StartTrial(string mail)
        {
            // A trial is refused for an empty mail, a mail without @, or when a start date is
            // already stored, so it starts only once per settings.
            if (string.IsNullOrEmpty(mail) || !mail.Contains("@") || !string.IsNullOrEmpty(MySettings.Default.TrialKey))
            {
                return false;
            }
            MySettings.Default.TrialMail = mail;
            MySettings.Default.TrialKey = DateTime.Today.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
            MySettings.Default.Save();
            return true;
        }

        private bool IsValid(string serial)
        {
            if (string.IsNullOrEmpty(serial))
            {
                return false;
            }
            try
            {
                using (RSACryptoServiceProvider rsa = new RSACryptoServiceProvider())
                {
                    rsa.FromXmlString(PublicKey);
                    // A serial is the Base64 of a signature over the UTF-8 bytes of this machine's
                    // request code, checked with SHA-256 against the public key. A serial
                    // therefore fits only one request code, and a value that is not such a
                    // signature gives false.
                    return rsa.VerifyData(Encoding.UTF8.GetBytes(Request), "SHA256", Convert.FromBase64String(serial));
                }
            }
            catch (FormatException)
            {
                return false;
            }
        }
    }
}
