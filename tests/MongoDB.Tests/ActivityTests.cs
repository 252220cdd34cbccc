using System;
using System.Activities;
using System.Activities.Statements;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using MelleRo.MongoDB.Activities;
using MelleRo.MongoDB.Activities.Properties;
using MongoDB.Bson;
using MongoDB.Driver;
using Xunit;

namespace MongoDB.Tests
{
    /// <summary>Each activity of MelleRo.MongoDB.Activities inside its scope, as a workflow uses it, against
    /// the stand-in server; then the errors the package reports.</summary>
    public class ActivityTests
    {
        /// <summary>Where a test reads an output argument.</summary>
        private sealed class Output<T> : CodeActivity<Location<T>>
        {
            /// <summary>
            /// Holds the value the bound OutArgument writes. It outlives the workflow run, so the
            /// test can read Value after Invoke returns.
            /// </summary>
            public Location<T> Target { get; } = new Location<T>();

            public T Value => Target.Value;

            /// <summary>
            /// The returned location becomes the OutArgument's location, which sends the activity's
            /// output into Target.
            /// </summary>
            protected override Location<T> Execute(CodeActivityContext context) => Target;
        }

        private static void RunInScope(Activity activity, string connectionString = StandInServer.ConnectionString)
        {
            var scope = new MongoDBApplicationScope { ConnectionString = connectionString };
            ((Sequence)scope.Body.Handler).Activities.Add(activity);
            // Exceptions thrown inside the workflow reach the caller here; the Assert.Throws tests
            // depend on this.
            WorkflowInvoker.Invoke(scope);
        }

        private static MongoClient Seed()
        {
            // Reset drops every database except admin, config and local, so no data from an
            // earlier test remains.
            var client = StandInServer.Reset();
            // The insertion order Ferrari, Alpine, Porsche is the order the later assertions and
            // documents[0] rely on.
            client.Insert("voitures", "voitures_sport",
                "{ marque: 'Ferrari', pays: 'ITA', chevaux: 720 }",
                "{ marque: 'Alpine', pays: 'FRA', chevaux: 300 }",
                "{ marque: 'Porsche', pays: 'DEU', chevaux: 650 }");
            return client;
        }

        /// <summary>
        /// An empty filter returns every document in the order Find gives them, here their
        /// insertion order.
        /// </summary>
        private static string[] Marques(MongoClient client, string collection = "voitures_sport") =>
            client.Collection("voitures", collection).Find("{}").ToList().Select(d => d["marque"].AsString).ToArray();

        [Fact]
        public void ListDatabasesGivesEveryName()
        {
            Seed();
            var databases = new Output<string[]>();

            RunInScope(new ListDatabases { Databases = new OutArgument<string[]>(databases) });

            // admin, config and local survive Reset, and voitures comes from Seed.
            Assert.Equal(new[] { "admin", "config", "local", "voitures" }, databases.Value);
        }

        [Fact]
        public void ListCollectionsAppliesTheOptionsFilter()
        {
            var client = Seed();
            client.Insert("voitures", "voitures_sport_FRA", "{ marque: 'Alpine' }");
            var names = new Output<string[]>();

            // Filter is itself a JSON string inside the options JSON. Of voitures_sport and
            // voitures_sport_FRA, only the second matches the name filter.
            RunInScope(new ListCollections { Database = "voitures", Options = "{\"Filter\":\"{ name: 'voitures_sport_FRA' }\"}", CollectionNames = new OutArgument<string[]>(names) });

            Assert.Equal(new[] { "voitures_sport_FRA" }, names.Value);
        }

        [Fact]
        public void CreateCollectionMakesAnEmptyCollection()
        {
            var client = Seed();

            RunInScope(new CreateCollection { Database = "voitures", Collection = "voitures_anciennes" });

            Assert.Contains("voitures_anciennes", client.GetDatabase("voitures").ListCollectionNames().ToList());
            // The collection is listed yet holds no documents.
            Assert.Empty(Marques(client, "voitures_anciennes"));
        }

        [Fact]
        public void DropCollectionRemovesIt()
        {
            var client = Seed();

            RunInScope(new DropCollection { Database = "voitures", Collection = "voitures_sport" });

            // voitures held only voitures_sport, so the list of its collections becomes empty.
            Assert.Empty(client.GetDatabase("voitures").ListCollectionNames().ToList());
        }

        [Fact]
        public void DropDatabaseRemovesIt()
        {
            var client = Seed();

            RunInScope(new DropDatabase { Database = "voitures" });

            Assert.DoesNotContain("voitures", client.ListDatabaseNames().ToList());
        }

        [Fact]
        public void RenameCollectionKeepsTheDocuments()
        {
            var client = Seed();

            RunInScope(new RenameCollection { Database = "voitures", InitialCollectionName = "voitures_sport", NewCollectionName = "sportives" });

            Assert.Equal(new[] { "sportives" }, client.GetDatabase("voitures").ListCollectionNames().ToList());
            // The documents keep their order under the new name.
            Assert.Equal(new[] { "Ferrari", "Alpine", "Porsche" }, Marques(client, "sportives"));
        }

        [Fact]
        public void FindGivesTheMatchingDocumentsAsJsonWithTheOptions()
        {
            Seed();
            var result = new Output<string[]>();

            RunInScope(new Find
            {
                Database = "voitures", Collection = "voitures_sport", Query = "{ chevaux: { $gt: 400 } }",
                Options = "{\"Sort\":\"{ chevaux: 1 }\",\"Projection\":\"{ _id: 0, marque: 1 }\"}",
                Result = new OutArgument<string[]>(result),
            });

            // $gt 400 keeps Ferrari (720) and Porsche (650). Sorting on chevaux ascending puts
            // Porsche first, and the projection removes _id. The strings use the driver's spaced
            // JSON form.
            Assert.Equal(new[] { "{ \"marque\" : \"Porsche\" }", "{ \"marque\" : \"Ferrari\" }" }, result.Value);
        }

        [Fact]
        public void InsertTakesOneDocumentOrAnArray()
        {
            var client = Seed();

            RunInScope(new Insert { Database = "voitures", Collection = "voitures_sport", QueryData = "{ marque: 'Bugatti' }" });
            // The leading and trailing spaces and the array form are both accepted, and the three
            // new documents are appended after the seed.
            RunInScope(new Insert { Database = "voitures", Collection = "voitures_sport", QueryData = " [{ marque: 'Lotus' }, { marque: 'McLaren' }] " });

            Assert.Equal(new[] { "Ferrari", "Alpine", "Porsche", "Bugatti", "Lotus", "McLaren" }, Marques(client));
        }

        [Theory]
        [InlineData(Update.QueryTypeEnum.UpdateOne, "{ $inc: { chevaux: 10 } }", new[] { 730, 300, 650 })]
        [InlineData(Update.QueryTypeEnum.UpdateMany, "{ $inc: { chevaux: 10 } }", new[] { 730, 310, 660 })]
        [InlineData(Update.QueryTypeEnum.ReplaceOne, "{ marque: 'Ferrari', chevaux: 1 }", new[] { 1, 300, 650 })]
        public void UpdateChangesOneOrManyOrReplaces(Update.QueryTypeEnum type, string update, int[] chevaux)
        {
            var client = Seed();

            // chevaux >= 300 matches all three seeded cars. UpdateOne touches only Ferrari
            // (720→730). UpdateMany gives 730, 310 and 660. ReplaceOne swaps Ferrari's whole
            // document for one with chevaux 1.
            RunInScope(new Update { UpdateType = type, Database = "voitures", Collection = "voitures_sport", SelectionQuery = "{ chevaux: { $gte: 300 } }", UpdateQuery = update });

            var documents = client.Collection("voitures", "voitures_sport").Find("{}").ToList();
            Assert.Equal(chevaux, documents.Select(d => d["chevaux"].ToInt32()));
            // Only the replacement drops pays, since the replacement body has no pays field.
            Assert.Equal(type != Update.QueryTypeEnum.ReplaceOne, documents[0].Contains("pays"));
        }

        [Fact]
        public void UpdateWithUpsertOptionInsertsWhenNothingMatches()
        {
            var client = Seed();

            // No Bugatti exists, so the upsert inserts one whose marque comes from the selection
            // and whose chevaux comes from $set.
            RunInScope(new Update { UpdateType = Update.QueryTypeEnum.UpdateOne, Database = "voitures", Collection = "voitures_sport", SelectionQuery = "{ marque: 'Bugatti' }", UpdateQuery = "{ $set: { chevaux: 1500 } }", Options = "{\"IsUpsert\":true}" });

            Assert.Equal(1500, client.Collection("voitures", "voitures_sport").Find("{ marque: 'Bugatti' }").Single()["chevaux"].ToInt32());
        }

        [Theory]
        [InlineData(Delete.QueryTypeEnum.DeleteOne, new[] { "Alpine", "Porsche" })]
        [InlineData(Delete.QueryTypeEnum.DeleteMany, new[] { "Alpine" })]
        public void DeleteRemovesOneOrEveryMatch(Delete.QueryTypeEnum type, string[] left)
        {
            var client = Seed();

            // ITA and DEU match Ferrari and Porsche. DeleteOne removes only the first match,
            // Ferrari. DeleteMany removes both and leaves Alpine.
            RunInScope(new Delete { DeleteType = type, Database = "voitures", Collection = "voitures_sport", Query = "{ pays: { $in: ['ITA', 'DEU'] } }" });

            Assert.Equal(left, Marques(client));
        }

        [Fact]
        public void AggregateRunsThePipeline()
        {
            var client = Seed();
            // A fourth car is added, so that ITA has two cars above 400.
            client.Insert("voitures", "voitures_sport", "{ marque: 'Lamborghini', pays: 'ITA', chevaux: 640 }");
            var result = new Output<string[]>();

            RunInScope(new Aggregate
            {
                Database = "voitures", Collection = "voitures_sport", Result = new OutArgument<string[]>(result),
                Pipeline = "[{ $match: { chevaux: { $gt: 400 } } }, { $group: { _id: '$pays', nombre: { $sum: 1 }, moyenne: { $avg: '$chevaux' } } }, { $sort: { _id: 1 } }]",
            });

            // After $match, Ferrari 720, Porsche 650 and Lamborghini 640 remain. DEU has 1 car
            // with an average of 650. ITA has 2 cars averaging (720+640)/2 = 680. $avg yields
            // doubles, hence 650.0, and the _id sort puts DEU first.
            Assert.Equal(new[] { "{ \"_id\" : \"DEU\", \"nombre\" : 1, \"moyenne\" : 650.0 }", "{ \"_id\" : \"ITA\", \"nombre\" : 2, \"moyenne\" : 680.0 }" }, result.Value);
        }

        [Fact]
        public void EstimatedCountGivesTheNumberOfDocuments()
        {
            Seed();
            var count = new Output<long>();

            RunInScope(new EstimatedCount { Database = "voitures", Collection = "voitures_sport", NumberOfDocuments = new OutArgument<long>(count) });

            // Seed inserted exactly three documents.
            Assert.Equal(3, count.Value);
        }

        [Fact]
        public void RunCommandGivesTheServerAnswer()
        {
            Seed();
            var result = new Output<string>();

            RunInScope(new RunCommand { Database = "voitures", Command = "{ count: 'voitures_sport', query: { pays: 'FRA' } }", Result = new OutArgument<string>(result) });

            // Only Alpine has pays FRA, so n is 1. ok comes back as a double.
            Assert.Equal("{ \"n\" : 1, \"ok\" : 1.0 }", result.Value);
        }

        [Fact]
        public void InvalidJsonIsReportedAsSuch()
        {
            var client = Seed();

            // The JSON is cut off. Assert.Throws demands exactly Exception, not a subclass.
            var error = Assert.Throws<Exception>(() => RunInScope(new Insert { Database = "voitures", Collection = "voitures_sport", QueryData = "{ marque: " }));

            Assert.Equal("Invalid JSON", error.Message);
            // The failed insert wrote nothing, so the three seeded cars remain.
            Assert.Equal(3, Marques(client).Length);
        }

        [Fact]
        public void AServerThatDoesNotAnswerEndsInTheActivityTimeout()
        {
            // Takes connections into its backlog and never answers them.
            var silent = new TcpListener(IPAddress.Loopback, 0);
            // Port 0 lets the system choose a free port, which is read back from LocalEndpoint.
            silent.Start();
            try
            {
                var port = ((IPEndPoint)silent.LocalEndpoint).Port;

                // The 500 ms activity timeout must end the call as a TimeoutException carrying the
                // package's own message.
                var error = Assert.Throws<TimeoutException>(() => RunInScope(new ListDatabases { TimeoutMS = 500 }, $"mongodb://127.0.0.1:{port}"));

                Assert.Equal(Resources.Timeout_Error, error.Message);
            }
            finally
            {
                // Stopping in finally frees the port even when an assertion fails.
                silent.Stop();
            }
        }

        [Fact]
        public void AnEmptyInsertArrayIsRefusedByTheDriver()
        {
            var client = Seed();

            // "[]" parses as an array of zero documents, and the driver refuses the empty batch
            // with exactly ArgumentException.
            var error = Assert.Throws<ArgumentException>(() => RunInScope(new Insert { Database = "voitures", Collection = "voitures_sport", QueryData = "[]" }));

            Assert.Contains("Must contain at least 1 request", error.Message);
            Assert.Equal(3, Marques(client).Length);
        }

        [Fact]
        public void FindWithoutQueryIsAValidationError()
        {
            Seed();

            // Query is left unset, so the workflow is refused as invalid rather than running.
            var error = Assert.Throws<InvalidWorkflowException>(() => RunInScope(new Find { Database = "voitures", Collection = "voitures_sport" }));

            Assert.Contains("Required variable", error.Message);
        }
    }
}
