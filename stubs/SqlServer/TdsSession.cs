// Part of the SQL Server stand-in: one client connection speaking TDS 7.x (MS-TDS), as far as
// System.Data.SqlClient needs it: PRELOGIN (no encryption), LOGIN7, SQL batches, RPC requests for
// sp_executesql with typed parameters, results as COLMETADATA/ROW tokens, DONE row counts and ERROR tokens.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Numerics;
using System.Net.Sockets;
using System.Text;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    static class Tds
    {
        public const byte DONE = 0xFD, DONEPROC = 0xFE, DONEINPROC = 0xFF;
        public const ushort MORE = 0x01, ERROR = 0x02, COUNT = 0x10, ATTN = 0x20;
        // SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive, sort id 52.
        public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
        static readonly DateTime Base = new DateTime(1900, 1, 1);

        public static string FormatDate(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);

        // datetime keeps time in 1/300 s since midnight and days since 1900-01-01.
        public static (int days, uint ticks) ToDatetime(DateTime d)
        {
            int days = (int)(d.Date - Base).TotalDays;
            uint ticks = (uint)Math.Round((d - d.Date).TotalMilliseconds * 0.3);
            if (ticks >= 86400u * 300) { days++; ticks = 0; }
            return (days, ticks);
        }
        public static DateTime FromDatetime(int days, uint ticks) => Base.AddDays(days).AddMilliseconds(Math.Round(ticks * 10.0 / 3.0));
        public static DateTime RoundToDatetime(DateTime d) { var (days, ticks) = ToDatetime(d); return FromDatetime(days, ticks); }
    }

    // A result column: its TDS type as SQL Server would describe the declared column type.
    class Col
    {
        public string Name; public byte Type; public int Size; public byte Prec, Scale; public bool Plp;

        /// <summary>
        /// Columns don't keep their SQL Server TDS types: varchar/char go out as Unicode
        /// nvarchar/nchar, money as decimal(19,4), real as an 8-byte float, date as datetime, and
        /// text, xml and uniqueidentifier as nvarchar(max).
        /// </summary>
        public static Col For(string name, string decl, List<object[]> rows, int ordinal)
        {
            string[] p = (decl ?? "").ToLowerInvariant().Split('_');
            int Arg(int i, int dflt) => p.Length > i && int.TryParse(p[i], out int v) ? v : dflt;
            var c = new Col { Name = name };
            switch (p[0])
            {
                case "integer": case "int": c.Type = 0x26; c.Size = 4; break;
                case "bigint": c.Type = 0x26; c.Size = 8; break;
                case "smallint": c.Type = 0x26; c.Size = 2; break;
                case "tinyint": c.Type = 0x26; c.Size = 1; break;
                case "bit": c.Type = 0x68; c.Size = 1; break;
                case "decimal": case "numeric": c.SetDecimal(Arg(1, 18), Arg(2, 0)); break;
                case "money": c.SetDecimal(19, 4); break;
                case "float": case "real": case "double": c.Type = 0x6D; c.Size = 8; break;
                case "datetime": case "smalldatetime": case "date": c.Type = 0x6F; c.Size = 8; break;
                case "nchar": case "char": c.Type = 0xEF; c.Size = Arg(1, 1) * 2; break;
                case "nvarchar": case "varchar":
                    c.Type = 0xE7; c.Size = Arg(1, 0) * 2; c.Plp = c.Size == 0 || c.Size > 8000; break;
                case "text": case "ntext": case "xml": case "uniqueidentifier": c.Type = 0xE7; c.Plp = true; break;
                default:
                    // An expression without a type (SQLite says BLOB): the type follows the values.
                    object sample = null;
                    foreach (var r in rows) if (!(r[ordinal] is DBNull)) { sample = r[ordinal]; break; }
                    if (sample is long)
                    {
                        bool big = false;
                        foreach (var r in rows) if (r[ordinal] is long l && (l > int.MaxValue || l < int.MinValue)) big = true;
                        c.Type = 0x26; c.Size = big ? 8 : 4;
                    }
                    else if (sample is double) { c.Type = 0x6D; c.Size = 8; }
                    else if (sample == null) { c.Type = 0x26; c.Size = 4; }
                    else { c.Type = 0xE7; c.Plp = true; }
                    break;
            }
            return c;
        }

        void SetDecimal(int prec, int scale)
        {
            Type = 0x6A; Prec = (byte)prec; Scale = (byte)scale;
            Size = prec <= 9 ? 5 : prec <= 19 ? 9 : prec <= 28 ? 13 : 17;
        }

        public void WriteInfo(BinaryWriter w)
        {
            w.Write((uint)0);          // UserType
            // Every column is flagged nullable, whatever its declaration says, whereas SQL Server
            // reports each column's real nullability.
            w.Write((ushort)0x0009);   // nullable, updatability unknown
            w.Write(Type);
            if (Type == 0xE7 || Type == 0xEF) { w.Write((ushort)(Plp ? 0xFFFF : Size)); w.Write(Tds.Collation); }
            else w.Write((byte)Size);
            if (Type == 0x6A) { w.Write(Prec); w.Write(Scale); }
            TdsSession.WriteBVarChar(w, Name);
        }

        public void WriteValue(BinaryWriter w, object v)
        {
            bool isNull = v == null || v is DBNull;
            switch (Type)
            {
                case 0x26:
                    if (isNull) { w.Write((byte)0); break; }
                    long l = Convert.ToInt64(v, CultureInfo.InvariantCulture);
                    w.Write((byte)Size);
                    if (Size == 8) w.Write(l); else if (Size == 4) w.Write((int)l); else if (Size == 2) w.Write((short)l); else w.Write((byte)l);
                    break;
                case 0x68:
                    if (isNull) { w.Write((byte)0); break; }
                    w.Write((byte)1); w.Write((byte)(Convert.ToInt64(v, CultureInfo.InvariantCulture) != 0 ? 1 : 0));
                    break;
                case 0x6D:
                    if (isNull) { w.Write((byte)0); break; }
                    w.Write((byte)8); w.Write(Convert.ToDouble(v, CultureInfo.InvariantCulture));
                    break;
                case 0x6A:
                    if (isNull) { w.Write((byte)0); break; }
                    decimal d = v is double dbl ? (decimal)dbl : Convert.ToDecimal(v, CultureInfo.InvariantCulture);
                    d = Math.Round(d, Scale, MidpointRounding.AwayFromZero);
                    var unscaled = new BigInteger(d * (decimal)Math.Pow(10, Scale));
                    w.Write((byte)Size); w.Write((byte)(unscaled.Sign < 0 ? 0 : 1));
                    var mag = new byte[Size - 1];
                    BigInteger.Abs(unscaled).ToByteArray(true, false).CopyTo(mag, 0);
                    w.Write(mag);
                    break;
                case 0x6F:
                    if (isNull) { w.Write((byte)0); break; }
                    DateTime dt = v is DateTime x ? x : DateTime.Parse(Convert.ToString(v, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture);
                    var (days, ticks) = Tds.ToDatetime(dt);
                    w.Write((byte)8); w.Write(days); w.Write(ticks);
                    break;
                default:
                    string s = isNull ? null : v is double f ? f.ToString("R", CultureInfo.InvariantCulture) : Convert.ToString(v, CultureInfo.InvariantCulture);
                    if (s != null && Type == 0xEF) s = s.PadRight(Size / 2);
                    byte[] b = s == null ? null : Encoding.Unicode.GetBytes(s);
                    if (!Plp) { if (b == null) w.Write((ushort)0xFFFF); else { w.Write((ushort)b.Length); w.Write(b); } }
                    else if (b == null) w.Write(ulong.MaxValue);
                    else { w.Write((ulong)b.Length); if (b.Length > 0) { w.Write(b.Length); w.Write(b); } w.Write(0); }
                    break;
            }
        }
    }

    class TdsSession
    {
        readonly TcpClient client;
        readonly NetworkStream ns;
        readonly Database db;
        readonly SqlRewriter rw;
        int packetSize = 4096;
        bool nocount;
        MemoryStream buf = new MemoryStream();
        BinaryWriter w;

        public TdsSession(TcpClient client, Database db)
        {
            this.client = client; this.db = db; ns = client.GetStream(); rw = new SqlRewriter(db);
            w = new BinaryWriter(buf, Encoding.Unicode);
        }

        public void Run()
        {
            try
            {
                while (true)
                {
                    byte type, status; byte[] msg;
                    if (!ReadMessage(out type, out status, out msg)) break;
                    // Only NOCOUNT is reset. A connection reset in SQL Server also clears other
                    // session state, such as other SET options and temporary tables.
                    if ((status & 0x18) != 0) nocount = false;   // RESETCONNECTION: a pooled connection starts afresh
                    switch (type)
                    {
                        case 0x12: PreLogin(); break;
                        case 0x10: Login(msg); break;
                        case 0x01: Batch(msg); break;
                        case 0x03: Rpc(msg); break;
                        case 0x06: Done(Tds.DONE, Tds.ATTN, 0, 0); break;
                        case 0x0E: Done(Tds.DONE, 0, 0, 0); break;
                        default: Error(50000, "Unsupported request type " + type); Done(Tds.DONE, Tds.ERROR, 0, 0); break;
                    }
                    Send();
                }
            }
            catch (IOException) { }
            catch (Exception ex) { Console.Error.WriteLine(ex); }
            finally { client.Close(); }
        }

        bool ReadMessage(out byte type, out byte status, out byte[] msg)
        {
            var m = new MemoryStream();
            var h = new byte[8];
            type = status = 0;
            while (true)
            {
                if (!ReadFully(h, 8)) { msg = null; return false; }
                type = h[0]; status = h[1];
                int len = (h[2] << 8) | h[3];
                var body = new byte[len - 8];
                if (!ReadFully(body, body.Length)) { msg = null; return false; }
                m.Write(body, 0, body.Length);
                if ((status & 0x01) != 0) break;
            }
            msg = m.ToArray();
            return true;
        }

        bool ReadFully(byte[] b, int n)
        {
            int got = 0;
            while (got < n) { int r = ns.Read(b, got, n - got); if (r <= 0) return false; got += r; }
            return true;
        }

        // Sends the buffered tokens as one tabular-result message, cut into packets.
        void Send()
        {
            byte[] data = buf.ToArray();
            int max = packetSize - 8, off = 0; byte id = 1;
            do
            {
                int n = Math.Min(max, data.Length - off);
                bool last = off + n >= data.Length;
                var p = new byte[n + 8];
                p[0] = 0x04; p[1] = (byte)(last ? 1 : 0); p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8); p[6] = id++;
                Array.Copy(data, off, p, 8, n);
                ns.Write(p, 0, p.Length);
                off += n;
            } while (off < data.Length);
            buf.SetLength(0);
        }

        void PreLogin()
        {
            // VERSION, ENCRYPTION = NOT_SUP, INSTOPT = 0, MARS = 0, each as token/offset/length, then the data.
            byte[][] opts = { new byte[] { 11, 0, 0, 0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[] { 0 } };
            // ENCRYPTION is always answered NOT_SUP with a fixed version, so TLS is never
            // negotiated. SQL Server can offer or require encryption here.
            byte[] tokens = { 0x00, 0x01, 0x02, 0x04 };
            int off = tokens.Length * 5 + 1;
            for (int i = 0; i < tokens.Length; i++)
            {
                w.Write(tokens[i]); w.Write((byte)(off >> 8)); w.Write((byte)off); w.Write((byte)0); w.Write((byte)opts[i].Length);
                off += opts[i].Length;
            }
            w.Write((byte)0xFF);
            foreach (var o in opts) w.Write(o);
        }

        /// <summary>
        /// No user name or password is read, so every login succeeds. The requested database is
        /// never checked either. SQL Server authenticates the login and fails it when the database
        /// can't be opened.
        /// </summary>
        void Login(byte[] d)
        {
            uint tdsVersion = BitConverter.ToUInt32(d, 4);
            int size = BitConverter.ToInt32(d, 8);
            string dbName = Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, 68), BitConverter.ToUInt16(d, 70) * 2);
            if (dbName.Length == 0) dbName = "master";
            EnvChange(1, Unicode(dbName), Unicode("master"));
            EnvChange(7, Tds.Collation, new byte[0]);
            if (size >= 512 && size <= 32767)
            {
                EnvChange(4, Unicode(size.ToString()), Unicode(packetSize.ToString()));
                packetSize = size;
            }
            var ack = new MemoryStream(); var a = new BinaryWriter(ack);
            a.Write((byte)1);
            // LOGINACK echoes the client's own TDS version, with a fixed program name and version
            // 11. SQL Server answers with the TDS version it settles on and its own build.
            a.Write((byte)(tdsVersion >> 24)); a.Write((byte)(tdsVersion >> 16)); a.Write((byte)(tdsVersion >> 8)); a.Write((byte)tdsVersion);
            WriteBVarChar(a, "Microsoft SQL Server");
            a.Write(new byte[] { 11, 0, 0, 0 });
            w.Write((byte)0xAD); w.Write((ushort)ack.Length); w.Write(ack.ToArray());
            Done(Tds.DONE, 0, 0, 0);
        }

        static byte[] Unicode(string s) => Encoding.Unicode.GetBytes(s);

        void EnvChange(byte type, byte[] newValue, byte[] oldValue)
        {
            // Text values are B_VARCHAR (length in characters), the collation is B_VARBYTE.
            int div = type == 7 ? 1 : 2;
            w.Write((byte)0xE3); w.Write((ushort)(3 + newValue.Length + oldValue.Length));
            w.Write(type);
            w.Write((byte)(newValue.Length / div)); w.Write(newValue);
            w.Write((byte)(oldValue.Length / div)); w.Write(oldValue);
        }

        public static void WriteBVarChar(BinaryWriter w, string s) { w.Write((byte)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }

        void Done(byte token, ushort status, ushort curCmd, long count)
        {
            w.Write(token); w.Write(status); w.Write(curCmd); w.Write(count);
        }

        void Error(int number, string message)
        {
            var e = new MemoryStream(); var b = new BinaryWriter(e);
            // State 1 and severity 16 are fixed for every error, while SQL Server's severity
            // depends on the error.
            b.Write(number); b.Write((byte)1); b.Write((byte)16);
            b.Write((ushort)message.Length); b.Write(Encoding.Unicode.GetBytes(message));
            WriteBVarChar(b, "127.0.0.1"); WriteBVarChar(b, ""); b.Write(1);
            w.Write((byte)0xAA); w.Write((ushort)e.Length); w.Write(e.ToArray());
        }

        static int SkipHeaders(byte[] d) => d.Length >= 4 ? BitConverter.ToInt32(d, 0) : 0;

        void Batch(byte[] d)
        {
            int off = SkipHeaders(d);
            string sql = Encoding.Unicode.GetString(d, off, d.Length - off);
            if (!Execute(sql, new List<KeyValuePair<string, object>>(), false)) return;
            // The last DONE of the batch closes the response: clear its DONE_MORE bit.
            if (buf.Length == 0) Done(Tds.DONE, 0, 0, 0);
            else { var b = buf.GetBuffer(); b[buf.Length - 12] &= unchecked((byte)~Tds.MORE); }
        }

        void Rpc(byte[] d)
        {
            int pos = SkipHeaders(d);
            while (pos < d.Length)
            {
                string proc;
                ushort nameLen = BitConverter.ToUInt16(d, pos); pos += 2;
                if (nameLen == 0xFFFF) { ushort id = BitConverter.ToUInt16(d, pos); pos += 2; proc = id == 10 ? "sp_executesql" : "#" + id; }
                else { proc = Encoding.Unicode.GetString(d, pos, nameLen * 2); pos += nameLen * 2; }
                pos += 2; // option flags
                var prms = new List<KeyValuePair<string, object>>();
                while (pos < d.Length && d[pos] != 0x80 && d[pos] != 0xFF && d[pos] != 0xFE)
                {
                    int n = d[pos++];
                    string name = Encoding.Unicode.GetString(d, pos, n * 2); pos += n * 2;
                    pos++; // status flags
                    prms.Add(new KeyValuePair<string, object>(name.ToLowerInvariant(), ReadParam(d, ref pos)));
                }
                if (pos < d.Length) pos++;   // batch separator before the next RPC
                bool more = pos < d.Length;
                bool ok;
                // The parameter-definition string (the second sp_executesql argument) is skipped,
                // so the declared parameter types are never checked, unlike in SQL Server.
                if (proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) && prms.Count > 0)
                    ok = Execute(Convert.ToString(prms[0].Value), prms.GetRange(Math.Min(2, prms.Count), Math.Max(0, prms.Count - 2)), true);
                else
                {
                    // Only sp_executesql runs here. Any other procedure, by name or by id, gets
                    // error 2812, though SQL Server has others such as sp_prepare.
                    Error(2812, "Could not find stored procedure '" + proc + "'.");
                    ok = false;
                }
                if (!ok) { Done(Tds.DONEPROC, Tds.ERROR, 0, 0); return; }
                // The return status is always 0.
                w.Write((byte)0x79); w.Write(0);   // RETURNSTATUS 0
                Done(Tds.DONEPROC, more ? Tds.MORE : (ushort)0, 0, 0);
            }
        }

        // One parameter value (TYPE_INFO then the value), as the value SQLite is to get.
        static object ReadParam(byte[] d, ref int pos)
        {
            byte t = d[pos++];
            int maxLen = 0; byte scale = 0; Encoding enc = Encoding.Unicode;
            switch (t)
            {
                case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24: maxLen = d[pos++]; break;
                case 0x6A: case 0x6C: maxLen = d[pos++]; pos++; scale = d[pos++]; break;
                case 0xA7: case 0xAF: enc = Encoding.GetEncoding(1252); maxLen = BitConverter.ToUInt16(d, pos); pos += 7; break;
                case 0xE7: case 0xEF: maxLen = BitConverter.ToUInt16(d, pos); pos += 7; break;
                case 0xA5: case 0xAD: maxLen = BitConverter.ToUInt16(d, pos); pos += 2; break;
                case 0x23: enc = Encoding.GetEncoding(1252); pos += 9; break;
                case 0x63: pos += 9; break;
                case 0x22: pos += 4; break;
                case 0xF1: if (d[pos++] != 0) { pos += 1 + d[pos] * 2; pos += 1 + d[pos] * 2; pos += 2 + BitConverter.ToUInt16(d, pos) * 2; } break;
                case 0x30: return (long)d[pos++];
                case 0x32: return (long)d[pos++];
                case 0x34: pos += 2; return (long)BitConverter.ToInt16(d, pos - 2);
                case 0x38: pos += 4; return (long)BitConverter.ToInt32(d, pos - 4);
                case 0x7F: pos += 8; return BitConverter.ToInt64(d, pos - 8);
                case 0x3E: pos += 8; return BitConverter.ToDouble(d, pos - 8);
                case 0x1F: return null;
                // An unsupported parameter type throws out of Rpc. Run then logs it and closes the
                // connection, where SQL Server would answer with an error token.
                default: throw new NotSupportedException("parameter type 0x" + t.ToString("X2"));
            }
            switch (t)
            {
                case 0x26: case 0x68: case 0x6D: case 0x6E: case 0x6F: case 0x24: case 0x6A: case 0x6C:
                    {
                        int len = d[pos++];
                        if (len == 0) return null;
                        int p = pos; pos += len;
                        switch (t)
                        {
                            case 0x26: return len == 1 ? d[p] : len == 2 ? BitConverter.ToInt16(d, p) : len == 4 ? BitConverter.ToInt32(d, p) : BitConverter.ToInt64(d, p);
                            case 0x68: return (long)(d[p] != 0 ? 1 : 0);
                            case 0x6D: return len == 4 ? BitConverter.ToSingle(d, p) : BitConverter.ToDouble(d, p);
                            case 0x6E:
                                long money = len == 4 ? BitConverter.ToInt32(d, p) : ((long)BitConverter.ToInt32(d, p) << 32) | BitConverter.ToUInt32(d, p + 4);
                                return (double)(money / 10000m);
                            case 0x6F:
                                DateTime dt = len == 4
                                    ? new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(d, p)).AddMinutes(BitConverter.ToUInt16(d, p + 2))
                                    : Tds.FromDatetime(BitConverter.ToInt32(d, p), BitConverter.ToUInt32(d, p + 4));
                                return Tds.FormatDate(dt);
                            case 0x24: return new Guid(new ReadOnlySpan<byte>(d, p, 16)).ToString().ToUpperInvariant();
                            default:
                                var mag = new BigInteger(new ReadOnlySpan<byte>(d, p + 1, len - 1), true, false);
                                decimal v = (decimal)mag / (decimal)Math.Pow(10, scale);
                                return (double)(d[p] == 0 ? -v : v);
                        }
                    }
                case 0x23: case 0x63: case 0x22:
                    {
                        int len = BitConverter.ToInt32(d, pos); pos += 4;
                        if (len == -1) return null;
                        pos += len;
                        return t == 0x22 ? (object)d.AsSpan(pos - len, len).ToArray() : enc.GetString(d, pos - len, len);
                    }
                default:
                    {
                        byte[] b;
                        if (t == 0xF1 || maxLen == 0xFFFF)
                        {
                            ulong total = BitConverter.ToUInt64(d, pos); pos += 8;
                            if (total == ulong.MaxValue) return null;
                            var m = new MemoryStream();
                            while (true) { int n = BitConverter.ToInt32(d, pos); pos += 4; if (n == 0) break; m.Write(d, pos, n); pos += n; }
                            b = m.ToArray();
                        }
                        else
                        {
                            int len = BitConverter.ToUInt16(d, pos); pos += 2;
                            if (len == 0xFFFF) return null;
                            b = d.AsSpan(pos, len).ToArray(); pos += len;
                        }
                        if (t == 0xA5 || t == 0xAD) return b;
                        return enc.GetString(b).TrimStart('\uFEFF');
                    }
            }
        }

        // Runs the statements of a batch (or of sp_executesql's text); false after an error, whose tokens are written.
        bool Execute(string sql, List<KeyValuePair<string, object>> prms, bool inProc)
        {
            byte done = inProc ? Tds.DONEINPROC : Tds.DONE;
            long? identity = null;
            lock (db.Lock)
            {
                try
                {
                    foreach (var st in SqlRewriter.Split(sql))
                    {
                        string verb = st[0].Kind == K.Word ? st[0].Text.ToUpperInvariant() : "";
                        if (verb == "SET")
                        {
                            // Any other SET statement is accepted and ignored, unlike SQL Server,
                            // which applies it.
                            if (st.Count > 2 && st[1].Is("NOCOUNT")) nocount = st[2].Is("ON");
                            Done(done, Tds.MORE, 0, 0);
                            continue;
                        }
                        ushort cur = verb == "SELECT" ? (ushort)0xC1 : verb == "INSERT" ? (ushort)0xC3 : verb == "DELETE" ? (ushort)0xC4 : verb == "UPDATE" ? (ushort)0xC5 : (ushort)0;
                        long count;
                        using (var cmd = db.Conn.CreateCommand())
                        {
                            cmd.CommandText = rw.Rewrite(st, identity);
                            foreach (var p in prms) cmd.Parameters.AddWithValue(p.Key, p.Value ?? DBNull.Value);
                            using var r = cmd.ExecuteReader();
                            count = r.FieldCount > 0 ? WriteResult(r) : r.RecordsAffected;
                        }
                        if (verb == "INSERT" && count > 0)
                        {
                            using var idc = db.Conn.CreateCommand();
                            idc.CommandText = "SELECT last_insert_rowid()";
                            identity = (long)idc.ExecuteScalar();
                        }
                        bool counted = !nocount && cur != 0;
                        Done(done, (ushort)(Tds.MORE | (counted ? Tds.COUNT : 0)), cur, counted ? count : 0);
                    }
                    return true;
                }
                catch (Exception ex)
                {
                    Error(ErrorNumber(ex.Message), ex is SqliteException se ? ErrorText(se) : ex.Message);
                    // The first failing statement ends the whole batch. By default SQL Server
                    // carries on after statement-level errors such as a unique-key violation
                    // (2627).
                    if (!inProc) Done(Tds.DONE, Tds.ERROR, 0, 0);
                    return false;
                }
            }
        }

        /// <summary>
        /// Only these SQLite messages map to SQL Server error numbers; every other failure reports
        /// 50000.
        /// </summary>
        static int ErrorNumber(string m) =>
            m.Contains("no such table") ? 208 : m.Contains("no such column") ? 207 : m.Contains("UNIQUE") ? 2627 :
            m.Contains("NOT NULL") ? 515 : m.Contains("syntax error") ? 102 : 50000;

        static string ErrorText(SqliteException e)
        {
            // "SQLite Error 1: 'no such table: X'." gives "no such table: X".
            string m = e.Message.StartsWith("SQLite Error") && e.Message.IndexOf(": ") > 0 ? e.Message.Substring(e.Message.IndexOf(": ") + 2) : e.Message;
            if (m.StartsWith("'") && m.EndsWith("'.")) m = m.Substring(1, m.Length - 3);
            if (m.StartsWith("no such table: ")) return "Invalid object name '" + m.Substring(15).Trim('\'') + "'.";
            if (m.StartsWith("no such column: ")) return "Invalid column name '" + m.Substring(16).Trim('\'') + "'.";
            return m;
        }

        long WriteResult(SqliteDataReader r)
        {
            int n = r.FieldCount;
            var decl = new string[n];
            for (int i = 0; i < n; i++) { try { decl[i] = r.GetDataTypeName(i); } catch (InvalidOperationException) { decl[i] = ""; } }
            var rows = new List<object[]>();
            while (r.Read()) { var v = new object[n]; r.GetValues(v); rows.Add(v); }
            var cols = new Col[n];
            for (int i = 0; i < n; i++)
            {
                cols[i] = Col.For(r.GetName(i), decl[i], rows, i);
            }
            w.Write((byte)0x81); w.Write((ushort)n);
            foreach (var c in cols) c.WriteInfo(w);
            foreach (var row in rows)
            {
                w.Write((byte)0xD1);
                for (int i = 0; i < n; i++) cols[i].WriteValue(w, row[i]);
            }
            return rows.Count;
        }
    }
}
