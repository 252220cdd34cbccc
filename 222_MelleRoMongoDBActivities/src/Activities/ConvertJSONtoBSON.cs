/*
 * Turns a JSON string into a MongoDB BsonDocument using the driver's BsonSerializer.
 */
using System;
using MongoDB.Bson;
using MongoDB.Bson.Serialization;

namespace MelleRo.MongoDB.Activities.Activities
{
    public static class ConvertJSONtoBSON
    {
        public static BsonDocument Convert(string json)
        {
            try
            {
                return BsonSerializer.Deserialize<BsonDocument>(json);
            }
            catch (Exception)
            {
                // The original exception is dropped, so callers see only this fixed message and
                // not the underlying parse error.
                throw new Exception("Invalid JSON");
            }
        }
    }
}
