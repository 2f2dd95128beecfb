/*
 * Checks the main window's menu and control wiring, the skin saved on close, the About text and
 * the Close item. Each test starts from reset settings through SettingsTest.
 */
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using My;
using Xunit;

namespace IxleBex.Tests
{
    public class Form1Tests : SettingsTest
    {
        [Fact]
        public void WindowOpensWithItsPartsAndApplicationMenu()
        {
            using (Form1 form = Open())
            {
                // The application menu's button is expected as the first item of the ribbon's item
                // list.
                ToolStripMenuItem applicationButton = (ToolStripMenuItem)form.RibbonControl1.Items[0];
                Assert.Equal(new[] { "Activate", "Details", "Update", "About", "Close" }, applicationButton.DropDownItems.Cast<ToolStripItem>().Select(item => item.Text));
                Assert.Same(form.ApplicationMenu1, applicationButton.DropDown);
                Assert.Contains(form.SkinRibbonGalleryBarItem1, form.RibbonPageGroup1.ItemLinks.Cast<ToolStripItem>());
                Assert.Equal(DockStyle.Fill, form.SpreadsheetControl1.Dock);
                Assert.Same(form.SpreadsheetControl1, form.SpreadsheetFormulaBarControl1.SpreadsheetControl);
                Assert.Same(form.SpreadsheetControl1, form.SpreadsheetNameBoxControl1.SpreadsheetControl);
                Assert.Same(form.SpreadsheetControl1, form.SpreadsheetBarController1.Control);
                Assert.Contains(form.RibbonStatusBar1, form.Controls.Cast<Control>());
                // The lock-check timer must be running with a one-minute interval.
                Assert.True(form.tmrLock.Enabled);
                Assert.Equal(60000, form.tmrLock.Interval);
            }
        }

        [Fact]
        public void ThemeIsTakenOnLoadAndSavedOnClose()
        {
            MySettings.Default.Theme = "Visual Studio 2013 Dark";
            Form1 form = Open();
            Assert.Equal("Visual Studio 2013 Dark", UserLookAndFeel.Default.SkinName);
            // Item 1 of the gallery's drop-down picks Office 2016 Colorful, which the closing
            // handler must then save.
            form.SkinRibbonGalleryBarItem1.DropDownItems[1].PerformClick();
            form.Close();
            // Reload drops the in-memory values and rereads the saved ones, so the assertion sees
            // what FormClosed saved.
            MySettings.Default.Reload();
            Assert.Equal("Office 2016 Colorful", MySettings.Default.Theme);
        }

        [Fact]
        public void AboutNamesTheProgramAndItsVersion()
        {
            using (Form1 form = Open())
            {
                // Open with no answer starts no trial, so load shows the lock warning; clearing it
                // leaves only the About text.
                Messages.Clear();
                form.btnAbout.PerformClick();
                Assert.Equal("IxleBex " + typeof(Form1).Assembly.GetName().Version, Assert.Single(Messages));
            }
        }

        [Fact]
        public void CloseClosesTheWindow()
        {
            Form1 form = Open();
            form.btnClose.PerformClick();
            // Closing a form shown without a modal loop disposes it.
            Assert.True(form.IsDisposed);
        }
    }
}
