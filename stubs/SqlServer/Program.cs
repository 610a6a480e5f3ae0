// Stands in for SQL Server, which cannot be had here: a TDS 7.4 server on 127.0.0.1 for System.Data.SqlClient (and
// EF4's SqlClient provider) that serves each database from its own SQLite file (see TSql.cs).
// Usage: mono SqlServer.exe PORT DATADIR [SCRIPT.sql ...]
// Each script names its database with a `USE NAME` batch; its batches (GO-separated: CREATE TABLE / VIEW / PROCEDURE, INSERT ...)
// then run against DATADIR/NAME.db. A database whose file was already there at start keeps its content: its scripts are skipped.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using Mono.Data.Sqlite;

namespace SqlServer
{
    static class Program
    {
        static int Main(string[] args)
        {
            if (args.Length < 2) { Console.Error.WriteLine("usage: mono SqlServer.exe PORT DATADIR [SCRIPT.sql ...]"); return 2; }
            Session.DataDir = Path.GetFullPath(args[1]);
            Directory.CreateDirectory(Session.DataDir);
            var existing = new HashSet<string>(Directory.GetFiles(Session.DataDir, "*.db").Select(Path.GetFileNameWithoutExtension), StringComparer.OrdinalIgnoreCase);
            foreach (string script in args.Skip(2))
                if (!RunScript(script, existing)) return 1;
            var listener = new TcpListener(IPAddress.Loopback, int.Parse(args[0]));
            listener.Start();
            Console.WriteLine("SQL Server stand-in on 127.0.0.1:" + args[0] + ", databases in " + Session.DataDir);
            while (true)
            {
                TcpClient client = listener.AcceptTcpClient();
                new Thread(() => new Connection(client).Run()) { IsBackground = true }.Start();
            }
        }

        static bool RunScript(string path, HashSet<string> existing)
        {
            Session session = null;
            bool skip = false;
            try
            {
                foreach (string batch in TSql.Batches(File.ReadAllText(path)))
                {
                    string text = batch;
                    var use = Regex.Match(text, @"^(?:\s|--[^\n]*\n)*USE\s+(\w+)", RegexOptions.IgnoreCase);
                    if (use.Success)
                    {
                        string name = use.Groups[1].Value;
                        if (session != null) session.Dispose();
                        session = null;
                        skip = existing.Contains(name);
                        if (!skip)
                        {
                            name = Session.Find(name) ?? name;
                            if (!File.Exists(Session.FileOf(name)))
                                using (var c = new SqliteConnection("Data Source=" + Session.FileOf(name)))
                                {
                                    c.Open();
                                    using (var cmd = new SqliteCommand("PRAGMA journal_mode = WAL", c)) cmd.ExecuteNonQuery();
                                }
                            session = new Session(name);
                        }
                        text = text.Substring(use.Length);
                        if (text.Trim().Length == 0) continue;
                    }
                    if (skip) continue;
                    if (session == null) throw new SqlError(0, "no USE before the first batch");
                    try { session.Batch(text, new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase), new Discard(), false); }
                    catch (Exception e) { throw new Exception(e.Message + "\nin batch:\n" + text, e); }
                }
                return true;
            }
            catch (Exception e)
            {
                Console.Error.WriteLine(path + ": " + e.Message);
                return false;
            }
            finally
            {
                if (session != null) session.Dispose();
            }
        }
    }

    /// <summary>Where a script's results go.</summary>
    class Discard : ISink
    {
        public void Result(ResultSet result, bool inProc) { }
        public void Count(int curCmd, long count, bool inProc) { }
        public void ProcDone(int status) { }
    }

    /// <summary>One client connection: reads TDS messages, answers them with token streams.</summary>
    class Connection : ISink
    {
        internal static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 }; // SQL_Latin1_General_CP1_CI_AS
        static long transactions;
        readonly TcpClient client;
        Stream stream;
        int packetSize = 4096, loginPacketSize;
        byte packetId;
        Session session;
        long transaction;
        MemoryStream response = new MemoryStream();
        BinaryWriter w;
        long lastDone = -1;
        byte lastToken;

        public Connection(TcpClient client)
        {
            this.client = client;
            w = new BinaryWriter(response, Encoding.Unicode);
        }

        public void Run()
        {
            try
            {
                stream = client.GetStream();
                while (Read(out byte type, out byte status, out byte[] data))
                {
                    response.SetLength(0);
                    lastDone = -1;
                    lastToken = 0;
                    // Both reset bits (0x08 reset connection, 0x10 reset but keep the transaction)
                    // only roll back an open transaction here, where SQL Server also resets the
                    // session's state and, on 0x10, leaves the transaction open.
                    if ((status & 0x18) != 0 && session != null && session.InTransaction) session.Rollback();
                    switch (type)
                    {
                        case 0x12: Prelogin(); break;
                        case 0x10: if (!Login(data)) { Send(); return; } Send(); packetSize = loginPacketSize; continue;
                        case 0x01: SqlBatch(data); break;
                        case 0x03: Rpc(data); break;
                        case 0x0E: TransactionManager(data); break;
                        // An attention (type 0x06, a cancel) or a bulk load gets this error here,
                        // where SQL Server would cancel the request or load the rows.
                        default: Error(50000, "unsupported TDS message type " + type, 16); Done(0xFD, 0x02, 0, 0); break;
                    }
                    Send();
                }
            }
            catch (IOException) { }
            catch (Exception e) { Console.Error.WriteLine("connection: " + e); }
            finally
            {
                if (session != null) { try { session.Rollback(); } catch (Exception) { } session.Dispose(); }
                client.Close();
            }
        }

        // ---- packets ----

        bool Read(out byte type, out byte status, out byte[] data)
        {
            var message = new MemoryStream();
            var header = new byte[8];
            type = status = 0;
            bool first = true;
            while (true)
            {
                if (!ReadFull(header, 8)) { data = null; return false; }
                if (first) { type = header[0]; status = header[1]; first = false; }
                var body = new byte[(header[2] << 8 | header[3]) - 8];
                if (!ReadFull(body, body.Length)) { data = null; return false; }
                message.Write(body, 0, body.Length);
                if ((header[1] & 0x01) != 0) break;
            }
            data = message.ToArray();
            return true;
        }

        bool ReadFull(byte[] buffer, int count)
        {
            for (int n = 0; n < count;)
            {
                int r = stream.Read(buffer, n, count - n);
                if (r <= 0) return false;
                n += r;
            }
            return true;
        }

        void Send()
        {
            if (lastDone >= 0) { var b = response.GetBuffer(); b[lastDone + 1] &= 0xFE; } // the last DONE ends the answer
            byte[] data = response.ToArray();
            int chunk = packetSize - 8, offset = 0;
            do
            {
                int n = Math.Min(chunk, data.Length - offset);
                int length = n + 8;
                var packet = new byte[length];
                packet[0] = 0x04;
                packet[1] = (byte)(offset + n >= data.Length ? 1 : 0);
                packet[2] = (byte)(length >> 8);
                packet[3] = (byte)length;
                // The SPID field is the same fixed value on every connection, where SQL Server
                // puts each session's own id.
                packet[5] = 0x34;
                packet[6] = ++packetId;
                Buffer.BlockCopy(data, offset, packet, 8, n);
                stream.Write(packet, 0, length); // in one piece: the client's managed SNI reads a packet at a time
                offset += n;
            } while (offset < data.Length);
            stream.Flush();
        }

        // ---- login ----

        void Prelogin()
        {
            // VERSION 11.0.2100, ENCRYPTION not supported, INSTOPT (ok), MARS off
            w.Write(new byte[] { 0x00, 0, 21, 0, 6, 0x01, 0, 27, 0, 1, 0x02, 0, 28, 0, 1, 0x04, 0, 29, 0, 1, 0xFF,
                0x0B, 0x00, 0x08, 0x34, 0, 0, 0x02, 0x00, 0x00 });
        }

        bool Login(byte[] d)
        {
            int requested = BitConverter.ToInt32(d, 8);
            string database = Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, 68), BitConverter.ToUInt16(d, 70) * 2);
            // No login name or password is checked here, so any login naming an existing database
            // file succeeds; an empty database name fails with 4060, where SQL Server would use
            // the login's default database.
            string name = database.Length > 0 ? Session.Find(database) : null;
            if (name == null)
            {
                Error(4060, "Cannot open database \"" + database + "\" requested by the login. The login failed.", 11);
                Done(0xFD, 0x02, 0, 0);
                return false;
            }
            session = new Session(name);
            EnvChange(1, name, "master");
            EnvChange(2, "us_english", "");
            EnvChangeBytes(7, Collation, new byte[0]);
            var ack = new MemoryStream();
            var a = new BinaryWriter(ack, Encoding.Unicode);
            a.Write((byte)1);
            a.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 });
            BVarchar(a, "SqlServer");
            a.Write(new byte[] { 11, 0, 0x08, 0x34 });
            w.Write((byte)0xAD);
            w.Write((ushort)ack.Length);
            w.Write(ack.ToArray());
            int size = requested >= 512 && requested <= 32767 ? requested : 4096;
            EnvChange(4, size.ToString(CultureInfo.InvariantCulture), packetSize.ToString(CultureInfo.InvariantCulture));
            Done(0xFD, 0, 0, 0);
            loginPacketSize = size; // from the next message on
            return true;
        }

        // ---- requests ----

        void SqlBatch(byte[] d)
        {
            int headers = BitConverter.ToInt32(d, 0);
            string text = Encoding.Unicode.GetString(d, headers, d.Length - headers);
            Guarded(false, text, () => session.Batch(text, new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase), this, false));
        }

        void Rpc(byte[] d)
        {
            int p = BitConverter.ToInt32(d, 0);
            int nameLength = BitConverter.ToUInt16(d, p);
            p += 2;
            string name = null;
            int procId = 0;
            if (nameLength == 0xFFFF) { procId = BitConverter.ToUInt16(d, p); p += 2; }
            else { name = Encoding.Unicode.GetString(d, p, nameLength * 2); p += nameLength * 2; }
            p += 2; // option flags
            var args = new List<KeyValuePair<string, object>>();
            while (p < d.Length && d[p] != 0x80 && d[p] != 0xFF && d[p] != 0xFE)
            {
                int n = d[p++];
                string pname = Encoding.Unicode.GetString(d, p, n * 2);
                p += n * 2 + 1; // name, status flags
                args.Add(new KeyValuePair<string, object>(pname.Length > 0 ? pname.TrimStart('@') : null, ReadValue(d, ref p)));
            }
            // Only sp_executesql is recognized by procedure id; sp_prepare, sp_execute and the
            // other ids the protocol defines end with an error here.
            if (procId == 10) // sp_executesql
            {
                string text = args[0].Value as string;
                var vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                // The second argument, sp_executesql's parameter declarations, is skipped, so
                // values keep their wire types (Int64 or string) instead of being converted to the
                // declared types as SQL Server does.
                foreach (var a in args.Skip(2)) vars[a.Key] = a.Value;
                Guarded(true, text, () => session.Batch(text, vars, this, true));
            }
            else if (name != null) Guarded(true, name, () => session.Call(Session.ProcName(name), args, this));
            else Guarded(true, "procedure id " + procId, () => { throw new SqlError(50000, "unsupported procedure id " + procId); });
        }

        /// <summary>Runs a request; an error becomes an ERROR token and a DONE with the error bit.</summary>
        void Guarded(bool rpc, string what, Action action)
        {
            try
            {
                action();
                // The return status is always 0 and no output parameter values are sent, unlike
                // SQL Server, which returns the procedure's RETURN value and its OUTPUT
                // parameters.
                if (rpc) ProcDone(0);
                else if (lastToken != 0xFD) Done(0xFD, 0, 0, 0);
            }
            catch (Exception e)
            {
                var error = e as SqlError;
                if (error == null) Console.Error.WriteLine("error: " + e + "\n  in: " + what);
                Error(error != null ? error.Number : 50000, e.Message, 16);
                Done((byte)(rpc ? 0xFE : 0xFD), 0x02, 0, 0);
            }
        }

        void TransactionManager(byte[] d)
        {
            int p = BitConverter.ToInt32(d, 0);
            int request = BitConverter.ToUInt16(d, p);
            try
            {
                // Only begin (5), commit (7) and rollback (8) act here; any other request, such as
                // a save point, is answered with a plain DONE and does nothing.
                if (request == 5) // begin
                {
                    session.Begin();
                    transaction = Interlocked.Increment(ref transactions);
                    EnvChangeBytes(8, BitConverter.GetBytes(transaction), new byte[0]);
                }
                else if (request == 7 || request == 8) // commit, rollback
                {
                    if (request == 7) session.Commit(); else session.Rollback();
                    EnvChangeBytes((byte)(request == 7 ? 9 : 10), new byte[0], BitConverter.GetBytes(transaction));
                }
                Done(0xFD, 0, 0, 0);
            }
            catch (Exception e)
            {
                Error(50000, e.Message, 16);
                Done(0xFD, 0x02, 0, 0);
            }
        }

        // ---- RPC parameter values: int (INTN), NVARCHAR, NTEXT (a statement past 4000 characters) ----

        static object ReadValue(byte[] d, ref int p)
        {
            // Only INTN, NVARCHAR and NTEXT parameters are read; a bit, datetime, decimal or
            // binary parameter ends the request with an error, where SQL Server accepts them.
            byte type = d[p++];
            int len;
            switch (type)
            {
                case 0x26:
                    p++;
                    len = d[p++];
                    p += len;
                    return len == 0 ? DBNull.Value : (object)(len == 4 ? BitConverter.ToInt32(d, p - 4) : BitConverter.ToInt64(d, p - 8));
                case 0xE7:
                    p += 7; // max length, collation
                    len = BitConverter.ToUInt16(d, p);
                    p += 2;
                    if (len == 0xFFFF) return DBNull.Value;
                    p += len;
                    return Encoding.Unicode.GetString(d, p - len, len);
                case 0x63:
                    p += 9; // max length, collation
                    len = BitConverter.ToInt32(d, p);
                    p += 4;
                    if (len == -1) return DBNull.Value;
                    p += len;
                    return Encoding.Unicode.GetString(d, p - len, len);
                default: throw new SqlError(50000, "unsupported parameter type 0x" + type.ToString("X2"));
            }
        }

        // ---- tokens ----

        static void BVarchar(BinaryWriter b, string s) { b.Write((byte)s.Length); b.Write(Encoding.Unicode.GetBytes(s)); }

        void EnvChange(byte type, string value, string old)
        {
            var m = new MemoryStream();
            var b = new BinaryWriter(m, Encoding.Unicode);
            b.Write(type);
            BVarchar(b, value);
            BVarchar(b, old);
            w.Write((byte)0xE3);
            w.Write((ushort)m.Length);
            w.Write(m.ToArray());
        }

        void EnvChangeBytes(byte type, byte[] value, byte[] old)
        {
            w.Write((byte)0xE3);
            w.Write((ushort)(3 + value.Length + old.Length));
            w.Write(type);
            w.Write((byte)value.Length);
            w.Write(value);
            w.Write((byte)old.Length);
            w.Write(old);
        }

        void Error(int number, string message, byte severity)
        {
            var m = new MemoryStream();
            var b = new BinaryWriter(m, Encoding.Unicode);
            // State and line number are written as fixed values of 1 here, where SQL Server
            // reports the actual state and the line of the failing statement.
            b.Write(number);
            b.Write((byte)1);
            b.Write(severity);
            b.Write((ushort)message.Length);
            b.Write(Encoding.Unicode.GetBytes(message));
            BVarchar(b, "SqlServer");
            BVarchar(b, "");
            b.Write(1);
            w.Write((byte)0xAA);
            w.Write((ushort)m.Length);
            w.Write(m.ToArray());
        }

        /// <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF); every one says "more" until Send clears it on the last.</summary>
        void Done(byte token, int status, int curCmd, long count)
        {
            lastDone = response.Position;
            lastToken = token;
            w.Write(token);
            w.Write((ushort)(status | 0x01));
            w.Write((ushort)curCmd);
            w.Write(count);
        }

        public void Count(int curCmd, long count, bool inProc) { Done((byte)(inProc ? 0xFF : 0xFD), 0x10, curCmd, count); }

        public void ProcDone(int status)
        {
            w.Write((byte)0x79);
            w.Write(status);
            Done(0xFE, 0, 0, 0);
        }

        public void Result(ResultSet rs, bool inProc)
        {
            var m = new MemoryStream();
            var b = new BinaryWriter(m, Encoding.Unicode);
            var types = Enumerable.Range(0, rs.Names.Length).Select(i => ColumnType.Of(rs.Types[i], rs.Rows.Select(r => r[i]))).ToArray();
            b.Write((byte)0x81);
            b.Write((ushort)types.Length);
            for (int i = 0; i < types.Length; i++)
            {
                b.Write(0);
                b.Write((ushort)0x0009); // nullable, updatability unknown
                types[i].WriteInfo(b);
                BVarchar(b, rs.Names[i]);
            }
            foreach (object[] row in rs.Rows)
            {
                b.Write((byte)0xD1);
                for (int i = 0; i < types.Length; i++) types[i].WriteValue(b, row[i]);
            }
            w.Write(m.ToArray());
            Done((byte)(inProc ? 0xFF : 0xFD), 0x10, 0xC1, rs.Rows.Count);
        }
    }

    /// <summary>The TDS type of a result column (int or nvarchar), from its declared (SQLite) type, else from its values.</summary>
    class ColumnType
    {
        bool integer;
        int length; // bytes of an nvarchar

        public static ColumnType Of(string declared, IEnumerable<object> values)
        {
            var m = Regex.Match(declared.ToLowerInvariant(), @"^\s*(\w+)\s*(?:\(\s*(\d+)\s*\))?");
            string name = m.Groups[1].Value;
            // A column declared int or integer goes out as a 4-byte int and a char type as
            // nvarchar of its declared length; any other column goes out as int when every value
            // is an integer and otherwise as nvarchar(4000). SQL Server would send each column in
            // its own type.
            if (name == "int" || name == "integer") return new ColumnType { integer = true };
            if (name.Contains("char")) return new ColumnType { length = 2 * int.Parse(m.Groups[2].Value) };
            var present = values.Where(v => v != null && !(v is DBNull)).ToList();
            return new ColumnType { integer = present.Count > 0 && present.All(v => v is long || v is int), length = 8000 };
        }

        public void WriteInfo(BinaryWriter b)
        {
            if (integer) { b.Write((byte)0x26); b.Write((byte)4); return; }
            b.Write((byte)0xE7);
            b.Write((ushort)length);
            b.Write(Connection.Collation);
        }

        public void WriteValue(BinaryWriter b, object v)
        {
            bool isNull = v == null || v is DBNull;
            if (integer)
            {
                b.Write((byte)(isNull ? 0 : 4));
                if (!isNull) b.Write(Convert.ToInt32(v, CultureInfo.InvariantCulture));
                return;
            }
            byte[] bytes = isNull ? null : Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture));
            b.Write((ushort)(bytes == null ? 0xFFFF : bytes.Length));
            if (bytes != null) b.Write(bytes);
        }
    }
}
