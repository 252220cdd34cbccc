/*
 * Serves a persons table from a local web server, runs ObleRix and checks Personnes.csv in the
 * robot's folder. Each test seeds that file with an ANCIEN line first. A successful run must
 * replace it with one ';' line per person, without the header row. A page with no table, or no
 * server at all, must end with exit code 1 and no closing message, and in the checked case the old
 * content is kept.
 */
using System.IO;
using Xunit;

namespace Workflows.Tests
{
    public class ObleRixTests
    {
        private const string Site = "http://localhost:8078/uipath/";

        // The page as ElnoZa writes it: a header row, then one row per person.
        private const string Page = "<HEAD>\n<TITLE>Table des 'personnes'</TITLE>\n</HEAD>\n<BODY>\n<TABLE>\n"
            + "<CAPTION>Table des 'personnes'</CAPTION>\n"
            + "<TR BGCOLOR='Silver'>\n<TD>NOM</TD>\n<TD>Prénom</TD>\n<TD ALIGN=RIGHT>Age</TD>\n<TD>Sexe</TD>\n</TR>\n"
            + "<TR BGCOLOR='LightGrey'>\n<TD ALIGN=LEFT>DUPONT</TD>\n<TD ALIGN=LEFT>Hélène</TD>\n<TD ALIGN=RIGHT>42</TD>\n<TD ALIGN=LEFT>F</TD>\n</TR>\n"
            + "<TR BGCOLOR='Gainsboro'>\n<TD ALIGN=LEFT>O&#39;NEIL</TD>\n<TD ALIGN=LEFT>Paul</TD>\n<TD ALIGN=RIGHT>7</TD>\n<TD ALIGN=LEFT>M</TD>\n</TR>\n"
            + "</TABLE>\n</BODY>\n</HTML>";

        [Fact]
        public void WritesOneLinePerPersonOfThePublishedTable()
        {
            using var server = new LocalWebServer(Site, "text/html; charset=utf-8", Page);
            using var robot = new Robot();
            File.WriteAllText(robot.PathOf("Personnes.csv"), "ANCIEN;contenu;0;X\n");

            var (exitCode, output) = robot.Run("ObleRix_Main");

            Assert.Equal(0, exitCode);
            // The entity &#39; in the page must come out as a plain apostrophe (O'NEIL), and the
            // NOM/Prénom/Age/Sexe header row is not written.
            Assert.Equal(new[] { "DUPONT;Hélène;42;F", "O'NEIL;Paul;7;M" }, File.ReadAllLines(robot.PathOf("Personnes.csv")));
            Assert.Contains("Fin de traitement", output);
        }

        [Fact]
        public void APageWithoutATableFaultsAndKeepsThePreviousCsv()
        {
            using var server = new LocalWebServer(Site, "text/html; charset=utf-8", "<HTML><BODY>Aucune table</BODY></HTML>");
            using var robot = new Robot();
            File.WriteAllText(robot.PathOf("Personnes.csv"), "ANCIEN;contenu;0;X\n");

            var (exitCode, output) = robot.Run("ObleRix_Main");

            Assert.Equal(1, exitCode);
            Assert.Equal(new[] { "ANCIEN;contenu;0;X" }, File.ReadAllLines(robot.PathOf("Personnes.csv")));
            Assert.DoesNotContain("Fin de traitement", output);
        }

        [Fact]
        public void APageThatCannotBeOpenedFaultsTheWorkflow()
        {
            // No server is started here, so opening the page fails.
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("ObleRix_Main");

            Assert.Equal(1, exitCode);
            Assert.DoesNotContain("Fin de traitement", output);
        }
    }
}
