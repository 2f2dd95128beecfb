/*
 * Main window of the spreadsheet program. On load it applies the saved skin and may start the
 * trial, and on close it saves the skin. Its application menu activates, deactivates, shows
 * licence details, checks for updates, shows the version and closes the window. Licence state
 * comes from mstLicenser, and LockCheck makes the sheet read-only while that component reports a
 * lock. Dialogs go through the MsgBox and InputBox delegates, so they can be swapped before the
 * form is shown.
 */
using System;
using System.Configuration;
using System.IO;
using System.Net;
using System.Reflection;
using System.Windows.Forms;
using DevExpress.XtraBars;
using Microsoft.VisualBasic;
using My;

namespace IxleBex
{
    public partial class Form1
    {
        /// <summary>
        /// Replaceable dialog hook; the tests put in a delegate that records the prompt and answers
        /// No.
        /// </summary>
        internal Func<string, MsgBoxStyle, MsgBoxResult> MsgBox = (prompt, buttons) => Interaction.MsgBox(prompt, buttons);

        internal Func<string, string> InputBox = prompt => Interaction.InputBox(prompt);

        public Form1()
        {
            Load += Form1_Load;
            FormClosed += Form1_FormClosed;
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            DefaultLookAndFeel1.LookAndFeel.SkinName = MySettings.Default.Theme;
            // The mail is asked for only when there is neither a valid serial nor a started trial.
            // The result of StartTrial is ignored, so a blank or mail-less answer starts no trial,
            // TrialDaysLeft stays 0, and the LockCheck below locks the sheet.
            if (!mstLicenser.IsActivated && string.IsNullOrEmpty(MySettings.Default.TrialKey))
            {
                mstLicenser.StartTrial(InputBox("E-mail address for the 30-day trial:"));
            }
            LockCheck();
        }

        private void Form1_FormClosed(object sender, FormClosedEventArgs e)
        {
            MySettings.Default.Theme = DefaultLookAndFeel1.LookAndFeel.SkinName;
            MySettings.Default.Save();
        }

        private void tmrLock_Tick(object sender, EventArgs e)
        {
            LockCheck();
        }

        /// <summary>
        /// Called on load, on each tmrLock tick and after an activation attempt. It sets ReadOnly
        /// on every call and warns only when locked, so while the lock holds each tick shows the
        /// warning again.
        /// </summary>
        internal void LockCheck()
        {
            SpreadsheetControl1.ReadOnly = mstLicenser.IsLocked;
            if (SpreadsheetControl1.ReadOnly)
            {
                MsgBox("The trial of IxleBex is over. Activate it from the Activate item of the application menu.", MsgBoxStyle.Exclamation);
            }
        }

        private void btnActivate_ItemClick(object sender, ItemClickEventArgs e)
        {
            string serial = InputBox("Serial for request code " + mstLicenser.Request + ":");
            // A cancelled or blank answer ends here, with no message and no lock check.
            if (string.IsNullOrWhiteSpace(serial))
            {
                return;
            }
            if (mstLicenser.Activate(serial))
            {
                MsgBox("The serial was accepted: IxleBex is activated.", MsgBoxStyle.Information);
            }
            else
            {
                MsgBox("The serial was not accepted for this request code.", MsgBoxStyle.Exclamation);
            }
            LockCheck();
        }

        private void btnDetails_ItemClick(object sender, ItemClickEventArgs e)
        {
            string request = "\r\nRequest code: " + mstLicenser.Request;
            if (mstLicenser.IsActivated)
            {
                // Deactivation runs only on a Yes answer, and the key shown is the one Deactivate
                // computed and stored.
                if (MsgBox("IxleBex is activated." + request + "\r\n\r\nDeactivate it on this machine?", MsgBoxStyle.YesNo) == MsgBoxResult.Yes)
                {
                    MsgBox("Deactivation key: " + mstLicenser.Deactivate(), MsgBoxStyle.Information);
                }
            }
            else if (mstLicenser.TrialDaysLeft > 0)
            {
                MsgBox("Trial: " + mstLicenser.TrialDaysLeft + " days left, for " + MySettings.Default.TrialMail + "." + request, MsgBoxStyle.Information);
            }
            else
            {
                MsgBox("The trial is over." + request, MsgBoxStyle.Information);
            }
        }

        private void btnUpdate_ItemClick(object sender, ItemClickEventArgs e)
        {
            MsgBox(CheckUpdate(ConfigurationManager.AppSettings["UpdateUrl"]), MsgBoxStyle.Information);
        }

        internal static string CheckUpdate(string address)
        {
            try
            {
                Uri uri;
                if (!Uri.TryCreate(address, UriKind.Absolute, out uri))
                {
                    uri = new Uri(Path.GetFullPath(address));
                }
                string text;
                using (WebClient client = new WebClient())
                {
                    text = client.DownloadString(uri);
                }
                Version latest = Version.Parse(new StringReader(text).ReadLine().Trim());
                // Only a strictly greater version counts as new; an equal one gives the
                // latest-version message.
                return latest > Assembly.GetExecutingAssembly().GetName().Version ? "IxleBex " + latest + " is available." : "This is the latest version of IxleBex.";
            }
            catch (Exception ex)
            {
                return "The update check failed: " + ex.Message;
            }
        }

        private void btnAbout_ItemClick(object sender, ItemClickEventArgs e)
        {
            AssemblyName name = Assembly.GetExecutingAssembly().GetName();
            MsgBox(name.Name + " " + name.Version, MsgBoxStyle.Information);
        }

        private void btnClose_ItemClick(object sender, ItemClickEventArgs e)
        {
            Close();
        }
    }
}
