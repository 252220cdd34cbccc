/*
 * Tests LorriVex, which turns each row of entree.csv into an element of sortie.xml, with one child
 * per CSV column named after its header. Without the input file the run fails and no XML is
 * written.
 */
using System.IO;
using System.Linq;
using System.Xml.Linq;
using Xunit;

namespace Workflows.Tests
{
    public class LorriVexTests
    {
        [Fact]
        public void WritesEachPersonOfEntreeCsvAsAnElementOfSortieXml()
        {
            using var robot = new Robot();
            File.WriteAllText(robot.PathOf("entree.csv"),
                "NOM,Prénom,Age,Sexe\nMartin,Claire,34,F\nDurand,Paul,9,M\nBernard,Lucie,27,F\n");

            var (exitCode, output) = robot.Run("LorriVex_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre de personnes dans 'entree.csv' : 3", output);
            Assert.Contains("dans le fichier XML 'sortie.xml'", output);
            // Each child of the root is one person, in file order.
            var rows = XDocument.Load(robot.PathOf("sortie.xml")).Root.Elements().ToList();
            Assert.Equal(new[] { "Martin", "Durand", "Bernard" }, rows.Select(r => (string)r.Element("NOM")));
            // Values stay text, so age 9 reads as "9"; the second element is the second data line.
            Assert.Equal(new[] { "Durand", "Paul", "9", "M" }, rows[1].Elements().Select(e => e.Value));
            // Child names match the headers exactly, accent included.
            Assert.Equal(new[] { "NOM", "Prénom", "Age", "Sexe" }, rows[0].Elements().Select(e => e.Name.LocalName));
        }

        [Fact]
        public void WithoutEntreeCsvItStopsBeforeWritingAnything()
        {
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("LorriVex_Main");

            Assert.NotEqual(0, exitCode);
            Assert.Contains("entree.csv", output);
            Assert.False(File.Exists(robot.PathOf("sortie.xml")));
        }
    }
}
