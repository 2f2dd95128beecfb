/*
 * Checks the licence rules, both on Licenser directly and through the main window's buttons: trial
 * start and refusal, serial refusal, the kept request code, the lock after 30 days and the Details
 * text.
 */
using System;
using System.Globalization;
using My;
using Xunit;

namespace IxleBex.Tests
{
    public class LicenserTests : SettingsTest
    {
        [Fact]
        public void LoadStartsTheTrialWithTheGivenMail()
        {
            // The same answer serves every InputBox prompt; here it is the trial mail asked for at
            // load.
            using (Form1 form = Open("me@example.com"))
            {
                Assert.Equal("me@example.com", MySettings.Default.TrialMail);
                // A trial started today has all 30 days left.
                Assert.Equal(30, form.mstLicenser.TrialDaysLeft);
                Assert.False(form.SpreadsheetControl1.ReadOnly);
                Assert.Empty(Messages);
            }
        }

        [Fact]
        public void ActivateRefusesAWrongSerialAndLeavesSerialUnchanged()
        {
            // AAAA is refused as a mail, so the sheet is locked at load. It is then given as the
            // serial, which is Base64 but not a signature of the request code.
            using (Form1 form = Open("AAAA"))
            {
                Messages.Clear();
                form.btnActivate.PerformClick();
                // Messages[1] is the lock warning that LockCheck shows after the refusal, so the
                // result is read from the first message.
                Assert.Contains("not accepted", Messages[0]);
                Assert.Equal("", MySettings.Default.Serial);
            }
        }

        [Fact]
        public void ActivateRefusesEmptyAndMalformedSerials()
        {
            Licenser licenser = new Licenser();
            // Blank input trims to empty and the third value is not Base64. The last is valid
            // Base64 but no signature of the request code.
            foreach (string serial in new[] { "", "   ", "not base64!", Convert.ToBase64String(new byte[256]) })
            {
                Assert.False(licenser.Activate(serial));
                Assert.False(licenser.IsActivated);
                Assert.Equal("", MySettings.Default.Serial);
            }
            Assert.Null(licenser.Deactivate());
        }

        [Fact]
        public void RequestCodeIsMadeOnceAndKept()
        {
            string request = new Licenser().Request;
            Assert.Matches("^[0-9A-F]{32}$", request);
            // Reloading shows the code was saved and not only held in memory.
            MySettings.Default.Reload();
            Assert.Equal(request, new Licenser().Request);
        }

        [Fact]
        public void TrialIsRefusedForBadMailsAndASecondStart()
        {
            Licenser licenser = new Licenser();
            Assert.False(licenser.StartTrial(""));
            Assert.False(licenser.StartTrial("nobody.example.com"));
            // Refused starts store no date, so no trial days count.
            Assert.Equal(0, licenser.TrialDaysLeft);
            Assert.True(licenser.StartTrial("me@example.com"));
            Assert.False(licenser.StartTrial("other@example.com"));
            Assert.Equal("me@example.com", MySettings.Default.TrialMail);
        }

        [Fact]
        public void TrialOverLocksAndTheLockCheckMakesTheSpreadsheetReadOnly()
        {
            using (Form1 form = Open())
            {
                // A start 31 days ago gives 30 - 31, clamped to 0, so with no serial the licence
                // is locked.
                MySettings.Default.TrialKey = DateTime.Today.AddDays(-31).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
                Messages.Clear();
                // Unlocking first shows that LockCheck itself sets ReadOnly.
                form.SpreadsheetControl1.ReadOnly = false;
                form.LockCheck();
                Assert.True(form.mstLicenser.IsLocked);
                Assert.True(form.SpreadsheetControl1.ReadOnly);
                Assert.Contains("trial of IxleBex is over", Assert.Single(Messages));
                MySettings.Default.TrialKey = "not a date";
                Assert.Equal(0, form.mstLicenser.TrialDaysLeft);
            }
        }

        [Fact]
        public void DetailsTellTheTrialStateAndTheRequestCode()
        {
            using (Form1 form = Open("me@example.com"))
            {
                MySettings.Default.TrialKey = DateTime.Today.AddDays(-10).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
                form.btnDetails.PerformClick();
                // Exactly 30 days ago gives 0 days left, so Details takes the trial-over branch.
                MySettings.Default.TrialKey = DateTime.Today.AddDays(-30).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture);
                form.btnDetails.PerformClick();
                string request = "Request code: " + form.mstLicenser.Request;
                Assert.Equal("Trial: 20 days left, for me@example.com.\r\n" + request, Messages[0]);
                Assert.Equal("The trial is over.\r\n" + request, Messages[1]);
            }
        }
    }
}
