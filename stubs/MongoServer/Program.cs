// Stands in for a MongoDB server (mongod), which cannot be installed here: a MongoDB wire-protocol server (OP_QUERY
// handshake answered by OP_REPLY, OP_MSG commands with kind 0 bodies and kind 1 document sequences) keeping its databases
// in memory. It serves what MelleRo.MongoDB.Activities (222) sends through MongoDB.Driver 2.30.0: hello/isMaster, ping,
// buildInfo, endSessions, listDatabases, listCollections, create, drop, dropDatabase, renameCollection, insert, find,
// update, delete, aggregate ($match $group $sort $project $limit $skip $count) and count; anything else is answered as
// MongoDB answers an unknown command.
// Start: dotnet run --project stubs/MongoServer [port]   (or MONGO_PORT=port; default 27017; 0 takes a free port)
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using System.Threading.Tasks;
using MongoDB.Bson;
using MongoDB.Bson.Serialization;

namespace MongoServer
{
    public static class Program
    {
        public static void Main(string[] args)
        {
            var text = args.Length > 0 ? args[0] : Environment.GetEnvironmentVariable("MONGO_PORT");
            var port = Server.Start(string.IsNullOrEmpty(text) ? 27017 : int.Parse(text));
            Console.WriteLine($"MongoServer listening on 127.0.0.1:{port}");
            Thread.Sleep(Timeout.Infinite);
        }
    }

    public sealed class MongoException : Exception
    {
        public readonly int Code;
        public readonly string CodeName;
        public MongoException(int code, string codeName, string message) : base(message) { Code = code; CodeName = codeName; }
    }

    public static class Server
    {
        sealed class Collection
        {
            public List<BsonDocument> Docs = new List<BsonDocument>();
            public BsonDocument Options = new BsonDocument();
            public Guid Uuid = Guid.NewGuid();
        }

        static readonly Dictionary<string, Dictionary<string, Collection>> Databases = new Dictionary<string, Dictionary<string, Collection>>();
        static readonly Comparer<BsonValue> Order = Comparer<BsonValue>.Create(Compare);
        static int requestId, connectionId;

        /// <summary>Listens on 127.0.0.1 (and ::1 where it can) and returns the port taken.</summary>
        public static int Start(int port)
        {
            var v4 = new TcpListener(IPAddress.Loopback, port);
            v4.Start();
            port = ((IPEndPoint)v4.LocalEndpoint).Port;
            _ = Accept(v4);
            try { var v6 = new TcpListener(IPAddress.IPv6Loopback, port); v6.Start(); _ = Accept(v6); }
            catch (SocketException) { }
            return port;
        }

        static async Task Accept(TcpListener listener)
        {
            while (true)
            {
                var client = await listener.AcceptTcpClientAsync();
                client.NoDelay = true;
                var connection = Interlocked.Increment(ref connectionId);
                _ = Task.Run(() => Serve(client, connection));
            }
        }

        static void Serve(TcpClient client, int connection)
        {
            using (client)
            using (var stream = client.GetStream())
            {
                var header = new byte[16];
                try
                {
                    while (true)
                    {
                        stream.ReadExactly(header);
                        int request = BitConverter.ToInt32(header, 4), opCode = BitConverter.ToInt32(header, 12);
                        var message = new byte[BitConverter.ToInt32(header, 0) - 16];
                        stream.ReadExactly(message);
                        if (opCode == 2004)
                        {
                            // OP_QUERY: flags, "db.$cmd", numberToSkip, numberToReturn, command
                            int zero = Array.IndexOf(message, (byte)0, 4);
                            var db = Encoding.UTF8.GetString(message, 4, zero - 4).Split('.')[0];
                            var command = ReadDocument(message, zero + 9);
                            if (command.ElementCount > 0 && command.GetElement(0).Name == "$query") command = command[0].AsBsonDocument;
                            var reply = Run(db, command, connection);
                            var prefix = new byte[20];
                            BitConverter.GetBytes(1).CopyTo(prefix, 16);
                            Send(stream, request, 1, prefix, reply);
                        }
                        else if (opCode == 2013)
                        {
                            // OP_MSG: flagBits, sections (0: body; 1: size, identifier, documents), optional checksum
                            var flags = BitConverter.ToInt32(message, 0);
                            int pos = 4, end = message.Length - ((flags & 1) != 0 ? 4 : 0);
                            BsonDocument body = null;
                            var sequences = new List<(string, BsonArray)>();
                            while (pos < end)
                            {
                                var kind = message[pos++];
                                var size = BitConverter.ToInt32(message, pos);
                                if (kind == 0) body = ReadDocument(message, pos);
                                else
                                {
                                    int zero = Array.IndexOf(message, (byte)0, pos + 4), at = zero + 1;
                                    var docs = new BsonArray();
                                    while (at < pos + size) { var d = ReadDocument(message, at); docs.Add(d); at += BitConverter.ToInt32(message, at); }
                                    sequences.Add((Encoding.UTF8.GetString(message, pos + 4, zero - pos - 4), docs));
                                }
                                pos += size;
                            }
                            foreach (var (name, docs) in sequences) body[name] = docs;
                            var reply = Run(body.GetValue("$db", "admin").AsString, body, connection);
                            if ((flags & 2) == 0) Send(stream, request, 2013, new byte[5], reply);
                        }
                        else return;
                    }
                }
                catch (EndOfStreamException) { }
                catch (IOException) { }
            }
        }

        static BsonDocument ReadDocument(byte[] buffer, int offset) =>
            BsonSerializer.Deserialize<BsonDocument>(new MemoryStream(buffer, offset, BitConverter.ToInt32(buffer, offset)));

        static void Send(Stream stream, int responseTo, int opCode, byte[] prefix, byte[] document)
        {
            var bytes = new byte[16 + prefix.Length + document.Length];
            BitConverter.GetBytes(bytes.Length).CopyTo(bytes, 0);
            BitConverter.GetBytes(Interlocked.Increment(ref requestId)).CopyTo(bytes, 4);
            BitConverter.GetBytes(responseTo).CopyTo(bytes, 8);
            BitConverter.GetBytes(opCode).CopyTo(bytes, 12);
            prefix.CopyTo(bytes, 16);
            document.CopyTo(bytes, 16 + prefix.Length);
            stream.Write(bytes);
        }

        static byte[] Run(string db, BsonDocument command, int connection)
        {
            lock (Databases)
            {
                try { return Execute(db, command, connection).ToBson(); }
                catch (Exception e)
                {
                    var error = e as MongoException ?? new MongoException(2, "BadValue", e.Message);
                    return new BsonDocument { { "ok", 0.0 }, { "errmsg", error.Message }, { "code", error.Code }, { "codeName", error.CodeName } }.ToBson();
                }
            }
        }

        static BsonDocument Execute(string db, BsonDocument command, int connection)
        {
            var name = command.GetElement(0).Name;
            var arg = command[0];
            var ns = db + "." + (arg.IsString ? arg.AsString : "");
            var ok = new BsonDocument("ok", 1.0);
            switch (name)
            {
                case "hello":
                case "isMaster":
                case "ismaster":
                    return new BsonDocument
                    {
                        { name == "hello" ? "isWritablePrimary" : "ismaster", true }, { "helloOk", true },
                        { "maxBsonObjectSize", 16777216 }, { "maxMessageSizeBytes", 48000000 }, { "maxWriteBatchSize", 100000 },
                        { "localTime", DateTime.UtcNow }, { "logicalSessionTimeoutMinutes", 30 }, { "connectionId", connection },
                        { "minWireVersion", 0 }, { "maxWireVersion", 21 }, { "readOnly", false }, { "ok", 1.0 },
                    };
                case "ping":
                case "endSessions":
                    return ok;
                case "buildInfo":
                case "buildinfo":
                    return new BsonDocument { { "version", "7.0.0" }, { "versionArray", new BsonArray { 7, 0, 0, 0 } }, { "bits", 64 }, { "maxBsonObjectSize", 16777216 }, { "ok", 1.0 } };
                case "listDatabases":
                {
                    var nameOnly = command.GetValue("nameOnly", false).ToBoolean();
                    var names = new[] { "admin", "config", "local" }.Union(Databases.Where(d => d.Value.Count > 0).Select(d => d.Key)).OrderBy(n => n, StringComparer.Ordinal);
                    var list = names.Select(n => nameOnly ? new BsonDocument("name", n) : new BsonDocument { { "name", n }, { "sizeOnDisk", 8192L }, { "empty", false } })
                        .Where(d => Match(d, command.GetValue("filter", new BsonDocument()).AsBsonDocument));
                    var result = new BsonDocument("databases", new BsonArray(list));
                    if (!nameOnly) result.Add("totalSize", 8192L * result["databases"].AsBsonArray.Count);
                    return result.Add(ok);
                }
                case "listCollections":
                {
                    var infos = (Databases.TryGetValue(db, out var cols) ? cols : new Dictionary<string, Collection>()).OrderBy(c => c.Key, StringComparer.Ordinal)
                        .Select(c => new BsonDocument
                        {
                            { "name", c.Key }, { "type", "collection" }, { "options", c.Value.Options },
                            { "info", new BsonDocument { { "readOnly", false }, { "uuid", new BsonBinaryData(c.Value.Uuid, GuidRepresentation.Standard) } } },
                            { "idIndex", new BsonDocument { { "v", 2 }, { "key", new BsonDocument("_id", 1) }, { "name", "_id_" } } },
                        })
                        .Where(d => Match(d, command.GetValue("filter", new BsonDocument()).AsBsonDocument))
                        .Select(d => command.GetValue("nameOnly", false).ToBoolean() ? new BsonDocument { { "name", d["name"] }, { "type", d["type"] } } : d);
                    return Cursor(db + ".$cmd.listCollections", infos);
                }
                case "create":
                {
                    var cols = Database(db);
                    if (cols.ContainsKey(arg.AsString)) throw new MongoException(48, "NamespaceExists", $"Collection {ns} already exists.");
                    var options = new BsonDocument(command.Skip(1).Where(e => !e.Name.StartsWith("$") && e.Name != "lsid" && e.Name != "writeConcern"));
                    cols[arg.AsString] = new Collection { Options = options };
                    return ok;
                }
                case "drop":
                    if (!Find(db, arg.AsString, out _)) throw new MongoException(26, "NamespaceNotFound", "ns not found");
                    Databases[db].Remove(arg.AsString);
                    return new BsonDocument { { "nIndexesWas", 1 }, { "ns", ns }, { "ok", 1.0 } };
                case "dropDatabase":
                    Databases.Remove(db);
                    return ok;
                case "renameCollection":
                {
                    string[] from = arg.AsString.Split('.', 2), to = command["to"].AsString.Split('.', 2);
                    if (!Find(from[0], from[1], out var collection)) throw new MongoException(26, "NamespaceNotFound", $"Source collection {arg.AsString} does not exist");
                    if (arg.AsString == command["to"].AsString) throw new MongoException(20, "IllegalOperation", "Can't rename a collection to itself");
                    if (Find(to[0], to[1], out _) && !command.GetValue("dropTarget", false).ToBoolean()) throw new MongoException(48, "NamespaceExists", "target namespace exists");
                    Databases[from[0]].Remove(from[1]);
                    Database(to[0])[to[1]] = collection;
                    return ok;
                }
                case "insert":
                {
                    var docs = Database(db).TryGetValue(arg.AsString, out var c) ? c.Docs : (Databases[db][arg.AsString] = new Collection()).Docs;
                    var ordered = command.GetValue("ordered", true).ToBoolean();
                    int n = 0;
                    var errors = new BsonArray();
                    var inserted = command["documents"].AsBsonArray;
                    for (int i = 0; i < inserted.Count; i++)
                    {
                        var doc = inserted[i].AsBsonDocument;
                        if (!doc.Contains("_id")) doc.InsertAt(0, new BsonElement("_id", ObjectId.GenerateNewId()));
                        if (docs.Any(d => Compare(d["_id"], doc["_id"]) == 0))
                        {
                            errors.Add(new BsonDocument { { "index", i }, { "code", 11000 }, { "errmsg", $"E11000 duplicate key error collection: {ns} index: _id_ dup key: {{ _id: {doc["_id"]} }}" } });
                            if (ordered) break;
                            continue;
                        }
                        docs.Add(doc);
                        n++;
                    }
                    return WriteResult(n, null, null, errors);
                }
                case "find":
                {
                    var docs = Sort(Query(db, arg.AsString, command.GetValue("filter", new BsonDocument()).AsBsonDocument), command.GetValue("sort", new BsonDocument()).AsBsonDocument)
                        .Skip(command.GetValue("skip", 0).ToInt32());
                    var limit = Math.Abs(command.GetValue("limit", 0).ToInt32());
                    if (limit > 0) docs = docs.Take(limit);
                    if (command.TryGetValue("projection", out var projection)) docs = docs.Select(d => Project(d, projection.AsBsonDocument));
                    return Cursor(ns, docs);
                }
                case "update":
                {
                    int n = 0, modified = 0;
                    var upserted = new BsonArray();
                    var errors = new BsonArray();
                    var updates = command["updates"].AsBsonArray;
                    for (int i = 0; i < updates.Count; i++)
                    {
                        var spec = updates[i].AsBsonDocument;
                        var update = spec["u"].AsBsonDocument;
                        try
                        {
                            var matched = Query(db, arg.AsString, spec["q"].AsBsonDocument);
                            if (!spec.GetValue("multi", false).ToBoolean()) matched = matched.Take(1).ToList();
                            foreach (var doc in matched)
                            {
                                var before = (BsonDocument)doc.DeepClone();
                                Apply(doc, update, false);
                                n++;
                                if (!before.Equals(doc)) modified++;
                            }
                            if (matched.Count == 0 && spec.GetValue("upsert", false).ToBoolean())
                            {
                                var doc = new BsonDocument(spec["q"].AsBsonDocument.Where(e => !e.Name.StartsWith("$") && !(e.Value is BsonDocument d && d.Names.Any(x => x.StartsWith("$")))));
                                Apply(doc, update, true);
                                if (!doc.Contains("_id")) doc.InsertAt(0, new BsonElement("_id", ObjectId.GenerateNewId()));
                                (Database(db).TryGetValue(arg.AsString, out var c) ? c : Databases[db][arg.AsString] = new Collection()).Docs.Add(doc);
                                upserted.Add(new BsonDocument { { "index", i }, { "_id", doc["_id"] } });
                                n++;
                            }
                        }
                        catch (MongoException e)
                        {
                            errors.Add(new BsonDocument { { "index", i }, { "code", e.Code }, { "errmsg", e.Message } });
                            if (command.GetValue("ordered", true).ToBoolean()) break;
                        }
                    }
                    return WriteResult(n, modified, upserted, errors);
                }
                case "delete":
                {
                    int n = 0;
                    foreach (var spec in command["deletes"].AsBsonArray.Cast<BsonDocument>())
                    {
                        var matched = Query(db, arg.AsString, spec["q"].AsBsonDocument);
                        if (spec.GetValue("limit", 0).ToInt32() == 1) matched = matched.Take(1).ToList();
                        foreach (var doc in matched) Databases[db][arg.AsString].Docs.Remove(doc);
                        n += matched.Count;
                    }
                    return WriteResult(n, null, null, new BsonArray());
                }
                case "aggregate":
                {
                    IEnumerable<BsonDocument> docs = Query(db, arg.AsString, new BsonDocument());
                    foreach (var stage in command["pipeline"].AsBsonArray.Select(s => s.AsBsonDocument.GetElement(0)))
                    {
                        var value = stage.Value;
                        docs = stage.Name switch
                        {
                            "$match" => docs.Where(d => Match(d, value.AsBsonDocument)).ToList(),
                            "$group" => Group(docs, value.AsBsonDocument),
                            "$sort" => Sort(docs, value.AsBsonDocument),
                            "$project" => docs.Select(d => Project(d, value.AsBsonDocument)).ToList(),
                            "$limit" => docs.Take(value.ToInt32()).ToList(),
                            "$skip" => docs.Skip(value.ToInt32()).ToList(),
                            "$count" => docs.Any() ? new List<BsonDocument> { new BsonDocument(value.AsString, docs.Count()) } : new List<BsonDocument>(),
                            _ => throw new MongoException(40324, "Location40324", $"Unrecognized pipeline stage name: '{stage.Name}'"),
                        };
                    }
                    return Cursor(ns, docs);
                }
                case "count":
                {
                    var docs = Query(db, arg.AsString, command.GetValue("query", new BsonDocument()).AsBsonDocument).Skip(command.GetValue("skip", 0).ToInt32());
                    var limit = Math.Abs(command.GetValue("limit", 0).ToInt32());
                    return new BsonDocument { { "n", (limit > 0 ? docs.Take(limit) : docs).Count() }, { "ok", 1.0 } };
                }
                default:
                    throw new MongoException(59, "CommandNotFound", $"no such command: '{name}'");
            }
        }

        static Dictionary<string, Collection> Database(string db) =>
            Databases.TryGetValue(db, out var cols) ? cols : Databases[db] = new Dictionary<string, Collection>();

        static bool Find(string db, string name, out Collection collection)
        {
            collection = null;
            return Databases.TryGetValue(db, out var cols) && cols.TryGetValue(name, out collection);
        }

        static List<BsonDocument> Query(string db, string name, BsonDocument filter) =>
            Find(db, name, out var c) ? c.Docs.Where(d => Match(d, filter)).ToList() : new List<BsonDocument>();

        static BsonDocument Cursor(string ns, IEnumerable<BsonDocument> docs) =>
            new BsonDocument { { "cursor", new BsonDocument { { "firstBatch", new BsonArray(docs) }, { "id", 0L }, { "ns", ns } } }, { "ok", 1.0 } };

        static BsonDocument WriteResult(int n, int? modified, BsonArray upserted, BsonArray errors)
        {
            var result = new BsonDocument("n", n);
            if (modified != null) result.Add("nModified", modified.Value);
            if (upserted != null && upserted.Count > 0) result.Add("upserted", upserted);
            if (errors.Count > 0) result.Add("writeErrors", errors);
            return result.Add("ok", 1.0);
        }

        // ---- filters

        static bool Match(BsonDocument doc, BsonDocument filter) => filter.All(e => e.Name switch
        {
            "$and" => e.Value.AsBsonArray.All(f => Match(doc, f.AsBsonDocument)),
            "$or" => e.Value.AsBsonArray.Any(f => Match(doc, f.AsBsonDocument)),
            "$nor" => !e.Value.AsBsonArray.Any(f => Match(doc, f.AsBsonDocument)),
            _ => MatchField(Values(doc, e.Name), e.Value),
        });

        static bool MatchField(List<BsonValue> values, BsonValue condition) =>
            condition is BsonDocument d && d.ElementCount > 0 && d.GetElement(0).Name.StartsWith("$")
                ? d.All(op => MatchOperator(values, op.Name, op.Value))
                : Equal(values, condition);

        static bool MatchOperator(List<BsonValue> values, string op, BsonValue arg) => op switch
        {
            "$eq" => Equal(values, arg),
            "$ne" => !Equal(values, arg),
            "$gt" => values.Any(v => Bracketed(v, arg) > 0),
            "$gte" => values.Any(v => Bracketed(v, arg) >= 0),
            "$lt" => values.Any(v => Bracketed(v, arg) < 0),
            "$lte" => values.Any(v => Bracketed(v, arg) <= 0),
            "$in" => arg.AsBsonArray.Any(a => Equal(values, a)),
            "$nin" => !arg.AsBsonArray.Any(a => Equal(values, a)),
            "$exists" => values.Count > 0 == arg.ToBoolean(),
            "$not" => !MatchField(values, arg),
            _ => throw new MongoException(2, "BadValue", $"unknown operator: {op}"),
        };

        static bool Equal(List<BsonValue> values, BsonValue arg) =>
            arg.IsBsonNull ? values.Count == 0 || values.Any(v => v.IsBsonNull) : values.Any(v => Bracketed(v, arg) == 0);

        // the values a path reaches: through arrays of documents, and an array's elements beside the array itself
        static List<BsonValue> Values(BsonDocument doc, string path)
        {
            var found = new List<BsonValue>();
            void Collect(BsonValue current, string[] parts, int i)
            {
                if (i == parts.Length) { found.Add(current); if (current is BsonArray a) found.AddRange(a); }
                else if (current is BsonDocument d) { if (d.TryGetValue(parts[i], out var v)) Collect(v, parts, i + 1); }
                else if (current is BsonArray array)
                {
                    if (int.TryParse(parts[i], out var index) && index < array.Count) Collect(array[index], parts, i + 1);
                    else foreach (var item in array.OfType<BsonDocument>()) Collect(item, parts, i);
                }
            }
            Collect(doc, path.Split('.'), 0);
            return found;
        }

        // ---- ordering (MongoDB's order of types, numbers compared across their types)

        static int Rank(BsonValue v) => v.BsonType switch
        {
            BsonType.MinKey => 1, BsonType.Null or BsonType.Undefined => 2,
            BsonType.Int32 or BsonType.Int64 or BsonType.Double or BsonType.Decimal128 => 3,
            BsonType.String or BsonType.Symbol => 4, BsonType.Document => 5, BsonType.Array => 6, BsonType.Binary => 7,
            BsonType.ObjectId => 8, BsonType.Boolean => 9, BsonType.DateTime => 10, BsonType.Timestamp => 11,
            BsonType.RegularExpression => 12, BsonType.MaxKey => 14, _ => 13,
        };

        static int? Bracketed(BsonValue a, BsonValue b) => Rank(a) == Rank(b) ? Compare(a, b) : null;

        static int Compare(BsonValue a, BsonValue b)
        {
            int ra = Rank(a), rb = Rank(b);
            if (ra != rb) return ra.CompareTo(rb);
            switch (ra)
            {
                case 2: return 0;
                case 3:
                    if (a.IsDecimal128 || b.IsDecimal128) return a.ToDecimal().CompareTo(b.ToDecimal());
                    return a.IsDouble || b.IsDouble ? a.ToDouble().CompareTo(b.ToDouble()) : a.ToInt64().CompareTo(b.ToInt64());
                case 4: return string.CompareOrdinal(a.ToString(), b.ToString());
                case 5:
                case 6:
                {
                    var x = a is BsonDocument da ? da.Elements.Select(e => (e.Name, e.Value)).ToList() : a.AsBsonArray.Select(v => ("", v)).ToList();
                    var y = b is BsonDocument db ? db.Elements.Select(e => (e.Name, e.Value)).ToList() : b.AsBsonArray.Select(v => ("", v)).ToList();
                    for (int i = 0; i < Math.Min(x.Count, y.Count); i++)
                    {
                        var c = string.CompareOrdinal(x[i].Item1, y[i].Item1);
                        if (c == 0) c = Compare(x[i].Item2, y[i].Item2);
                        if (c != 0) return c;
                    }
                    return x.Count.CompareTo(y.Count);
                }
                default: return a.CompareTo(b);
            }
        }

        static List<BsonDocument> Sort(IEnumerable<BsonDocument> docs, BsonDocument spec) =>
            docs.OrderBy(d => d, Comparer<BsonDocument>.Create((a, b) =>
            {
                foreach (var key in spec)
                {
                    var c = Compare(Get(a, key.Name) ?? BsonNull.Value, Get(b, key.Name) ?? BsonNull.Value);
                    if (c != 0) return key.Value.ToDouble() < 0 ? -c : c;
                }
                return 0;
            })).ToList();

        // ---- paths, projections, expressions

        static BsonValue Get(BsonValue current, string path)
        {
            foreach (var part in path.Split('.'))
            {
                if (current is BsonDocument d && d.TryGetValue(part, out var v)) current = v;
                else if (current is BsonArray a && int.TryParse(part, out var i) && i < a.Count) current = a[i];
                else return null;
            }
            return current;
        }

        static void Set(BsonDocument doc, string path, BsonValue value)
        {
            var parts = path.Split('.');
            for (int i = 0; i < parts.Length - 1; i++)
            {
                if (!(doc.TryGetValue(parts[i], out var next) && next is BsonDocument)) doc[parts[i]] = next = new BsonDocument();
                doc = next.AsBsonDocument;
            }
            doc[parts[^1]] = value;
        }

        static void Unset(BsonDocument doc, string path)
        {
            var at = path.LastIndexOf('.');
            if ((at < 0 ? doc : Get(doc, path.Substring(0, at))) is BsonDocument parent) parent.Remove(path.Substring(at + 1));
        }

        static bool IsFlag(BsonValue v) => v.IsBoolean || v.IsNumeric;
        static bool On(BsonValue v) => v.IsBoolean ? v.AsBoolean : v.ToDouble() != 0;

        static BsonDocument Project(BsonDocument doc, BsonDocument spec)
        {
            if (!spec.Any(e => e.Name != "_id" && (!IsFlag(e.Value) || On(e.Value))))
            {
                var kept = (BsonDocument)doc.DeepClone();
                foreach (var e in spec) Unset(kept, e.Name);
                return kept;
            }
            var result = new BsonDocument();
            if (!spec.TryGetValue("_id", out var id) || (IsFlag(id) && On(id))) { if (doc.Contains("_id")) result["_id"] = doc["_id"]; }
            foreach (var e in doc) if (e.Name != "_id" && spec.TryGetValue(e.Name, out var v) && IsFlag(v) && On(v)) result[e.Name] = e.Value;
            foreach (var e in spec.Where(e => e.Name.Contains('.') && IsFlag(e.Value) && On(e.Value))) { var v = Get(doc, e.Name); if (v != null) Set(result, e.Name, v); }
            foreach (var e in spec.Where(e => !IsFlag(e.Value))) { var v = Evaluate(doc, e.Value); if (v != null) Set(result, e.Name, v); }
            return result;
        }

        static BsonValue Evaluate(BsonDocument doc, BsonValue expression)
        {
            if (expression.IsString && expression.AsString.StartsWith("$")) return Get(doc, expression.AsString.Substring(1));
            if (expression is BsonArray array) return new BsonArray(array.Select(v => Evaluate(doc, v) ?? BsonNull.Value));
            if (!(expression is BsonDocument spec)) return expression;
            if (spec.ElementCount == 1 && spec.GetElement(0).Name == "$literal") return spec[0];
            var first = spec.Names.FirstOrDefault(n => n.StartsWith("$"));
            if (first != null) throw new MongoException(168, "InvalidPipelineOperator", $"Unrecognized expression '{first}'");
            var result = new BsonDocument();
            foreach (var e in spec) { var v = Evaluate(doc, e.Value); if (v != null) result[e.Name] = v; }
            return result;
        }

        static List<BsonDocument> Group(IEnumerable<BsonDocument> docs, BsonDocument spec)
        {
            var keys = new List<BsonValue>();
            var members = new Dictionary<BsonValue, List<BsonDocument>>();
            foreach (var doc in docs)
            {
                var key = Evaluate(doc, spec["_id"]) ?? BsonNull.Value;
                if (!members.TryGetValue(key, out var list)) { keys.Add(key); members[key] = list = new List<BsonDocument>(); }
                list.Add(doc);
            }
            return keys.Select(key =>
            {
                var result = new BsonDocument("_id", key);
                foreach (var field in spec.Where(f => f.Name != "_id"))
                {
                    var accumulator = field.Value.AsBsonDocument.GetElement(0);
                    var values = members[key].Select(d => Evaluate(d, accumulator.Value)).ToList();
                    var present = values.Where(v => v != null && !v.IsBsonNull).OrderBy(v => v, Order).ToList();
                    result[field.Name] = accumulator.Name switch
                    {
                        "$sum" => Sum(values),
                        "$avg" => values.Any(v => v != null && v.IsNumeric) ? values.Where(v => v != null && v.IsNumeric).Average(v => v.ToDouble()) : BsonNull.Value,
                        "$min" => present.FirstOrDefault() ?? BsonNull.Value,
                        "$max" => present.LastOrDefault() ?? BsonNull.Value,
                        "$first" => values[0] ?? BsonNull.Value,
                        "$last" => values[^1] ?? BsonNull.Value,
                        "$push" => new BsonArray(values.Where(v => v != null)),
                        _ => throw new MongoException(15952, "Location15952", $"unknown group operator '{accumulator.Name}'"),
                    };
                }
                return result;
            }).ToList();
        }

        static BsonValue Sum(IEnumerable<BsonValue> values)
        {
            var numbers = values.Where(v => v != null && v.IsNumeric).ToList();
            if (numbers.Any(v => v.IsDecimal128)) return new BsonDecimal128(numbers.Sum(v => v.ToDecimal()));
            if (numbers.Any(v => v.IsDouble)) return numbers.Sum(v => v.ToDouble());
            var sum = numbers.Sum(v => v.ToInt64());
            return numbers.All(v => v.IsInt32) && sum >= int.MinValue && sum <= int.MaxValue ? (BsonValue)(int)sum : sum;
        }

        // ---- updates

        static void Apply(BsonDocument doc, BsonDocument update, bool inserting)
        {
            if (!update.Names.Any(n => n.StartsWith("$")))
            {
                if (doc.TryGetValue("_id", out var id) && update.TryGetValue("_id", out var newId) && Compare(id, newId) != 0)
                    throw new MongoException(66, "ImmutableField", "After applying the update, the (immutable) field '_id' was found to have been altered to _id: " + newId);
                foreach (var name in doc.Names.Where(n => n != "_id").ToList()) doc.Remove(name);
                foreach (var e in update) doc[e.Name] = e.Value;
                return;
            }
            foreach (var op in update)
            {
                foreach (var field in op.Value.AsBsonDocument)
                {
                    switch (op.Name)
                    {
                        case "$set": Set(doc, field.Name, field.Value); break;
                        case "$setOnInsert": if (inserting) Set(doc, field.Name, field.Value); break;
                        case "$unset": Unset(doc, field.Name); break;
                        case "$inc":
                        {
                            var current = Get(doc, field.Name);
                            if (!field.Value.IsNumeric) throw new MongoException(14, "TypeMismatch", "Cannot increment with non-numeric argument: {" + field.Name + ": " + field.Value + "}");
                            if (current != null && !current.IsNumeric)
                                throw new MongoException(14, "TypeMismatch", $"Cannot apply $inc to a value of non-numeric type. {{_id: {doc.GetValue("_id", BsonNull.Value)}}} has the field '{field.Name}' of non-numeric type {current.BsonType.ToString().ToLowerInvariant()}");
                            Set(doc, field.Name, current == null ? field.Value : Sum(new[] { current, field.Value }));
                            break;
                        }
                        default:
                            throw new MongoException(9, "FailedToParse", $"Unknown modifier: {op.Name}. Expected a valid update modifier or pipeline-style update specified as an array");
                    }
                }
            }
        }
    }
}
