/*
 * Tests ElnoZa, which reads the personnes table, writes it as an HTML page, uploads the page by
 * FTP and shows its address. The test reads the same table itself to derive what the output and
 * the page must hold. It clears any earlier upload first, so the later download proves this run's
 * upload, and removes the upload afterwards. The password reaches the workflow as its argument.
 */
using System;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using FluentFTP;
using Xunit;

namespace Workflows.Tests
{
    /// <summary>ElnoZa against the local MariaDB (db/setup.sh) and the local FTP server (ftp/setup.sh), which takes
    /// logins only over TLS: a run that sends the password in clear fails.</summary>
    public class ElnoZaTests
    {
        private const string Account = "utilisateur.exemple";
        private const string RemotePage = "/uipath/personnes.html";

        /// <summary>
        /// FTP_PASSWORD when set and non-empty, otherwise a default. The same value feeds both the
        /// workflow and the test's own client.
        /// </summary>
        private static string Password => Environment.GetEnvironmentVariable("FTP_PASSWORD") is { Length: > 0 } password ? password : "motdepasse";

        private static FtpClient Ftp()
        {
            var client = new FtpClient("127.0.0.1", Account, Password);
            // Explicit TLS is required because the server refuses clear-text logins; without it
            // the test's own client could not log in.
            client.Config.EncryptionMode = FtpEncryptionMode.Explicit;
            client.Connect();
            return client;
        }

        [Fact]
        public void PublishesTheTableAsAPageByFtpAndShowsItsAddress()
        {
            var personnes = Database.Query("select nom, prenom, age, genre from personnes");
            using (var ftp = Ftp())
                if (ftp.FileExists(RemotePage))
                    ftp.DeleteFile(RemotePage);
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("ElnoZa_Main", Password);

            Assert.Equal(0, exitCode);
            Assert.Contains($"Nombre de personnes : {personnes.Rows.Count}", output);
            var page = File.ReadAllText(robot.PathOf("personnes.html"));
            Assert.StartsWith("<HEAD>", page);
            Assert.EndsWith("</TABLE>\r\n</BODY>\r\n</HTML>", page);
            var rows = Regex.Matches(page, "<TR BGCOLOR='(\\w+)'>").Select(m => m.Groups[1].Value).ToList();
            // The header row comes first in Silver, then data rows alternate starting with
            // Gainsboro. For three rows: Silver, Gainsboro, LightGrey, Gainsboro.
            Assert.Equal(new[] { "Silver" }.Concat(Enumerable.Range(0, personnes.Rows.Count).Select(i => i % 2 == 1 ? "LightGrey" : "Gainsboro")), rows);
            var first = personnes.Rows[0];
            Assert.Contains($"Nom : {first["nom"]}\r\nPrénom : {first["prenom"]}\r\nAge : {first["age"]}\r\nGenre : {first["genre"]}", output);
            Assert.Contains($"<TD ALIGN=LEFT>{first["nom"]}</TD>\r\n<TD ALIGN=LEFT>{first["prenom"]}</TD>\r\n<TD ALIGN=RIGHT>{first["age"]}</TD>\r\n<TD ALIGN=LEFT>{first["genre"]}</TD>\r\n</TR>", page);
            using (var ftp = Ftp())
            {
                Assert.True(ftp.DownloadBytes(out var uploaded, RemotePage));
                // Byte-for-byte equality with the local file shows the page arrived unaltered.
                Assert.Equal(File.ReadAllBytes(robot.PathOf("personnes.html")), uploaded);
                ftp.DeleteFile(RemotePage);
            }
            Assert.Contains("http://localhost:8078/uipath/personnes.html", output);
        }

        [Fact]
        public void AWrongFtpPasswordFaultsTheUploadAndNoPageIsShown()
        {
            using var robot = new Robot();

            // The page is written locally before the upload fails, so the file exists but the
            // address is never printed.
            var (exitCode, output) = robot.Run("ElnoZa_Main", Password + "-faux");

            Assert.Equal(1, exitCode);
            Assert.True(File.Exists(robot.PathOf("personnes.html")));
            Assert.DoesNotContain("http://localhost:8078/uipath/personnes.html", output);
        }
    }
}
