/*
 * Checks CheckUpdate against a local file whose first line holds the published version. The extra
 * line shows that only the first line is read, and every test rewrites the same temp file.
 */
using System.IO;
using Xunit;

namespace IxleBex.Tests
{
    public class UpdateTests
    {
        private static string Published(string version)
        {
            string path = Path.Combine(Path.GetTempPath(), "IxleBex-version.txt");
            File.WriteAllText(path, version + "\nStand-in for the update server\n");
            return path;
        }

        [Fact]
        public void ANewerPublishedVersionIsAvailable()
        {
            Assert.Equal("IxleBex 99.1 is available.", Form1.CheckUpdate(Published("99.1")));
        }

        [Fact]
        public void TheSameVersionIsTheLatest()
        {
            Assert.Equal("This is the latest version of IxleBex.", Form1.CheckUpdate(Published(typeof(Form1).Assembly.GetName().Version.ToString())));
        }

        [Fact]
        public void AnUnreadableAddressOrTextFailsTheCheck()
        {
            // A missing folder makes the download fail, and "latest" cannot be parsed as a
            // Version; both come back as failure messages.
            Assert.StartsWith("The update check failed: ", Form1.CheckUpdate(Path.Combine(Path.GetTempPath(), "missing", "version.txt")));
            Assert.StartsWith("The update check failed: ", Form1.CheckUpdate(Published("latest")));
        }
    }
}
