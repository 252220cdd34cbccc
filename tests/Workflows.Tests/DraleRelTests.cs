using System;
using System.Net;
using System.Text;
using System.Threading.Tasks;
using Xunit;

namespace Workflows.Tests
{
    public class DraleRelTests
    {
        /// <summary>The address DraleRel's resource rv8 names.</summary>
        private const string Service = "http://localhost:18089/voitures_sport.php";

        private const string Cars =
            "[{\"marque\":\"Porsche\",\"modele\":\"911 GT3\",\"moteur\":\"Flat-6\",\"cylindree\":\"3996\",\"puissance\":\"510\",\"vitesse_pointe\":\"318\"}," +
            "{\"marque\":\"Alpine\",\"modele\":\"A110 S\",\"moteur\":\"4 cylindres turbo\",\"cylindree\":\"1798\",\"puissance\":\"300\",\"vitesse_pointe\":\"275\"}]";

        [Fact]
        public void WritesEveryCarOfTheServiceIntoTheWorkbook()
        {
            using var robot = new Robot();
            // Set by the listener task and read only after served.Wait has returned true.
            string accept = null;
            using var listener = new HttpListener();
            listener.Prefixes.Add("http://localhost:18089/");
            listener.Start();
            // Serves exactly one request and then completes, so served finishing shows the
            // workflow called the service.
            var served = Task.Run(() =>
            {
                var context = listener.GetContext();
                accept = context.Request.Headers["Accept"];
                var body = Encoding.UTF8.GetBytes(Cars);
                context.Response.ContentType = "application/json";
                context.Response.OutputStream.Write(body);
                context.Response.Close();
            });

            var (exitCode, output) = robot.Run("DraleRel_Main");

            // A bounded wait: if the service was never called, this fails after 5 seconds instead
            // of blocking the test.
            Assert.True(served.Wait(TimeSpan.FromSeconds(5)));
            Assert.Equal(0, exitCode);
            Assert.Equal("application/json", accept);
            Assert.Contains("Fin du traitement (listage et export Excel)", output);
            Assert.Equal(new[]
            {
                new[] { "MARQUE", "MODELE", "MOTEUR", "CYLINDREE", "PUISSANCE", "VITESSE_DE_POINTE" },
                new[] { "Porsche", "911 GT3", "Flat-6", "3996", "510", "318" },
                new[] { "Alpine", "A110 S", "4 cylindres turbo", "1798", "300", "275" },
            }, Workbooks.Rows(robot.PathOf("voitures_sport.xlsx"), "Voitures"));
        }

        [Fact]
        public void AnUnreachableServiceStopsTheRunBeforeTheWorkbook()
        {
            using var robot = new Robot();

            // Nothing listens on the port here, so the service call fails and the workbook step is
            // never reached.
            var (exitCode, output) = robot.Run("DraleRel_Main");

            Assert.Equal(1, exitCode);
            Assert.DoesNotContain("Fin du traitement", output);
            Assert.False(System.IO.File.Exists(robot.PathOf("voitures_sport.xlsx")));
        }
    }
}
