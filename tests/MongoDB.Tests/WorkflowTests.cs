using System.IO;
using System.Linq;
using System.Text.Json;
using MongoDB.Driver;
using Workflows.Tests;
using Xunit;

namespace MongoDB.Tests
{
    /// <summary>Each MongoDB workflow as the Robot starts it, against the stand-in server.</summary>
    public class WorkflowTests
    {
        [Fact]
        public void MongoDB01ListsTheDatabaseNames()
        {
            var client = StandInServer.Reset();
            client.Insert("voitures", "voitures_sport", "{ marque: 'Alpine' }");
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("MongoDB_01_Listage_noms_BDD_MongoDB_Main");

            Assert.Equal(0, exitCode);
            // The expected text puts "\r\n" after the heading and the first names but a lone "\n"
            // after the last name, so the assertion depends on the exact line endings the workflow
            // writes.
            Assert.Contains("Listage du nom des BDD MongoDB :\r\n- admin\r\n- config\r\n- local\r\n- voitures\n", output);
            Assert.Contains("Fin du listage du nom des BDD MongoDB", output);
        }

        [Fact]
        public void SolvaVioListsTheCollectionsOfVoitures()
        {
            var client = StandInServer.Reset();
            client.Insert("voitures", "voitures_sport", "{ marque: 'Alpine' }");
            client.Insert("voitures", "voitures_sport_FRA", "{ marque: 'Alpine' }");
            // motos_sport sits in another database, so it must stay out of a listing of voitures.
            client.Insert("motos", "motos_sport", "{ marque: 'Ducati' }");
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("SolvaVio_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains(":\r\n- voitures_sport\r\n- voitures_sport_FRA\n", output);
            Assert.DoesNotContain("motos_sport", output);
        }

        [Fact]
        public void ZalteRexShowsEachDocumentOfVoituresSport()
        {
            var client = StandInServer.Reset();
            client.Insert("voitures", "voitures_sport", "{ marque: 'Ferrari', chevaux: 478 }", "{ marque: 'Alpine', chevaux: 300 }");
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("ZalteRex_Main");

            Assert.Equal(0, exitCode);
            // Splitting on "\n" and keeping lines with this prefix gives one line per shown
            // document.
            var shown = output.Split('\n').Where(l => l.StartsWith("Contenu du document en cours : ")).ToList();
            Assert.Equal(2, shown.Count);
            // The ObjectId is created by the driver at insert time, so only its form of 24
            // lowercase hex digits is matched. The $ anchor requires the line to end right after
            // the brace.
            Assert.Matches("^Contenu du document en cours : \\{ \"_id\" : ObjectId\\(\"[0-9a-f]{24}\"\\), \"marque\" : \"Ferrari\", \"chevaux\" : 478 \\}$", shown[0]);
            Assert.Contains("\"marque\" : \"Alpine\"", shown[1]);
            Assert.Contains("Fin du listage des documents de la collection 'voitures_sport'", output);
        }

        [Fact]
        public void IxnoLiaDropsVoituresSportFRA()
        {
            var client = StandInServer.Reset();
            client.Insert("voitures", "voitures_sport", "{ marque: 'Ferrari' }");
            client.Insert("voitures", "voitures_sport_FRA", "{ marque: 'Alpine' }");
            using var robot = new Robot();

            var (exitCode, output) = robot.Run("IxnoLia_Main");

            Assert.Equal(0, exitCode);
            // Of the two collections, only voitures_sport remains.
            Assert.Equal(new[] { "voitures_sport" }, client.GetDatabase("voitures").ListCollectionNames().ToList());
            Assert.Contains("Suppression de la collection 'voitures_sport_FRA' terminée", output);
        }

        [Fact]
        public void JaldeVelWritesTheDocumentsWithoutTheirIdAsAJsonArray()
        {
            var client = StandInServer.Reset();
            client.Insert("voitures", "voitures_sport", "{ marque: 'Ferrari', modele: 'F40' }", "{ marque: 'Alpine', modele: 'A110' }", "{ marque: 'Porsche', modele: '911' }");
            using var robot = new Robot();
            // An existing file that is not JSON would make the parse below fail unless the
            // workflow replaces its whole content.
            File.WriteAllText(robot.PathOf("voitures_sport_sauvegarde.json"), "ancienne sauvegarde");

            var (exitCode, output) = robot.Run("JaldeVel_Main");

            Assert.Equal(0, exitCode);
            Assert.Contains("Nombre de documents : 3", output);
            Assert.Contains("Fin de l'export des documents de la collection 'voitures_sport'", output);
            var saved = File.ReadAllText(robot.PathOf("voitures_sport_sauvegarde.json"));
            // No document may carry its _id into the export.
            Assert.DoesNotContain("_id", saved);
            var documents = JsonDocument.Parse(saved).RootElement.EnumerateArray().ToList();
            // The exported array keeps the insertion order.
            Assert.Equal(new[] { "Ferrari", "Alpine", "Porsche" }, documents.Select(d => d.GetProperty("marque").GetString()));
            Assert.Equal("F40", documents[0].GetProperty("modele").GetString());
        }
    }
}
