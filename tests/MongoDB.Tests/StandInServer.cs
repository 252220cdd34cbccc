using System;
using System.Linq;
using MongoDB.Bson;
using MongoDB.Driver;

namespace MongoDB.Tests
{
    /// <summary>The stand-in MongoDB server, started once in this process on the port the workflows name
    /// (27017), emptied before each test.</summary>
    internal static class StandInServer
    {
        public const string ConnectionString = "mongodb://localhost:27017";

        private static readonly Lazy<MongoClient> Client = new(() =>
        {
            MongoServer.Server.Start(27017);
            return new MongoClient(ConnectionString);
        });

        /// <summary>Drops every database the tests made and returns a client on the server.</summary>
        public static MongoClient Reset()
        {
            var client = Client.Value;
            foreach (var name in client.ListDatabaseNames().ToList().Except(new[] { "admin", "config", "local" }))
                client.DropDatabase(name);
            return client;
        }

        public static IMongoCollection<BsonDocument> Collection(this MongoClient client, string database, string collection) =>
            client.GetDatabase(database).GetCollection<BsonDocument>(collection);

        public static void Insert(this MongoClient client, string database, string collection, params string[] documents) =>
            client.Collection(database, collection).InsertMany(documents.Select(BsonDocument.Parse));
    }
}
