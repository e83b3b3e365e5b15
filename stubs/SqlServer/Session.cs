// Stands in for Microsoft SQL Server: one client connection speaking TDS 7.4 (PRELOGIN without encryption,
// LOGIN7, SQL batches, RPC sp_executesql, transaction manager requests, attention), answered from SQLite.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Net.Sockets;
using System.Text;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    internal sealed class Session
    {
        const byte PktBatch = 1, PktRpc = 3, PktReply = 4, PktAttention = 6, PktTm = 14, PktLogin7 = 16, PktPrelogin = 18;
        static readonly byte[] Collation = { 0x11, 0x04, 0xD0, 0x00, 0x34 }; // Japanese_CI_AS-like, sort id 0x34
        static long s_nextTx = 1;

        readonly TcpClient _client;
        readonly Stream _net;
        readonly string _file;
        SqliteConnection _db;
        int _packetSize = 4096;
        long _txId; // 0 = no open transaction

        public Session(TcpClient client, string file)
        {
            _client = client;
            _net = client.GetStream();
            _file = file;
        }

        public void Run()
        {
            try
            {
                _db = new SqliteConnection("Data Source=" + _file + ";Version=3;Pooling=False");
                _db.Open();
                Exec("PRAGMA busy_timeout=30000");
                byte type, status;
                byte[] msg;
                while ((msg = ReadMessage(out type, out status)) != null)
                {
                    // When the client flags a reset, only an open transaction is rolled back here,
                    // while SQL Server also resets session state such as SET options and temporary
                    // tables.
                    if ((status & 0x08) != 0 && _txId != 0) RollbackOpen(); // connection reset from the pool
                    switch (type)
                    {
                        case PktPrelogin: Prelogin(); break;
                        case PktLogin7: Login(msg); break;
                        case PktBatch: Batch(msg); break;
                        case PktRpc: Rpc(msg); break;
                        case PktTm: Transaction(msg); break;
                        case PktAttention:
                            var t = new TokenWriter(); t.Done(0x20, 0, 0, 0xFD); Send(t); break;
                        default: return;
                    }
                }
            }
            catch (IOException) { }
            catch (SocketException) { }
            catch (Exception ex) { Console.Error.WriteLine(ex); }
            finally
            {
                try { if (_txId != 0) RollbackOpen(); } catch { }
                try { _db?.Close(); } catch { }
                _client.Close();
            }
        }

        void Exec(string sql)
        {
            using (var c = _db.CreateCommand()) { c.CommandText = sql; c.ExecuteNonQuery(); }
        }

        void RollbackOpen()
        {
            _txId = 0;
            Exec("ROLLBACK");
        }

        // ---- packets ----
        byte[] ReadMessage(out byte type, out byte status)
        {
            var body = new MemoryStream();
            type = 0; status = 0;
            var head = new byte[8];
            while (true)
            {
                if (!ReadFull(head, 8)) return null;
                type = head[0]; status = head[1];
                int len = (head[2] << 8) | head[3];
                var data = new byte[len - 8];
                if (!ReadFull(data, data.Length)) return null;
                body.Write(data, 0, data.Length);
                if ((status & 1) != 0) return body.ToArray();
            }
        }

        bool ReadFull(byte[] buf, int n)
        {
            int got = 0;
            while (got < n)
            {
                int k = _net.Read(buf, got, n - got);
                if (k <= 0) return false;
                got += k;
            }
            return true;
        }

        void Send(TokenWriter t) { Send(PktReply, t.ToArray()); }

        void Send(byte type, byte[] data)
        {
            int chunk = _packetSize - 8, pos = 0, id = 1;
            do
            {
                int n = Math.Min(chunk, data.Length - pos);
                var p = new byte[n + 8];
                p[0] = type;
                p[1] = (byte)(pos + n >= data.Length ? 1 : 0);
                p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8);
                p[6] = (byte)id++;
                Buffer.BlockCopy(data, pos, p, 8, n);
                _net.Write(p, 0, p.Length);
                pos += n;
            } while (pos < data.Length);
            _net.Flush();
        }

        // ---- PRELOGIN / LOGIN7 ----
        void Prelogin()
        {
            // options: VERSION(0) 6 bytes, ENCRYPTION(1) = NOT_SUP, INSTOPT(2), THREADID(3) empty, MARS(4) off
            var opts = new List<KeyValuePair<byte, byte[]>>
            {
                new KeyValuePair<byte, byte[]>(0, new byte[] { 11, 0, 0, 0, 0, 0 }),
                new KeyValuePair<byte, byte[]>(1, new byte[] { 2 }),
                new KeyValuePair<byte, byte[]>(2, new byte[] { 0 }),
                new KeyValuePair<byte, byte[]>(3, new byte[0]),
                new KeyValuePair<byte, byte[]>(4, new byte[] { 0 }),
            };
            var ms = new MemoryStream();
            int offset = opts.Count * 5 + 1;
            foreach (var o in opts)
            {
                ms.WriteByte(o.Key);
                ms.WriteByte((byte)(offset >> 8)); ms.WriteByte((byte)offset);
                ms.WriteByte((byte)(o.Value.Length >> 8)); ms.WriteByte((byte)o.Value.Length);
                offset += o.Value.Length;
            }
            ms.WriteByte(0xFF);
            foreach (var o in opts) ms.Write(o.Value, 0, o.Value.Length);
            Send(PktReply, ms.ToArray());
        }

        static string LoginString(byte[] m, int at)
        {
            int ib = BitConverter.ToUInt16(m, at), cch = BitConverter.ToUInt16(m, at + 2);
            return Encoding.Unicode.GetString(m, ib, cch * 2);
        }

        /// <summary>
        /// The user name and password in the login packet are never checked, and the requested
        /// database is accepted without any lookup, while SQL Server rejects a failed login or an
        /// unknown database with an error.
        /// </summary>
        void Login(byte[] m)
        {
            int size = BitConverter.ToInt32(m, 8);
            if (size >= 512 && size <= 32767) _packetSize = size;
            string database = LoginString(m, 68);
            if (database == "") database = "master";
            var t = new TokenWriter();
            t.EnvChange(1, database, "master");
            t.EnvChangeBytes(7, Collation, new byte[0]);
            t.EnvChange(2, "us_english", "");
            t.EnvChange(4, _packetSize.ToString(), "4096");
            // LOGINACK
            var ack = new TokenWriter();
            ack.Byte(1);                                   // SQL_TSQL
            ack.Byte(0x74); ack.Byte(0); ack.Byte(0); ack.Byte(4); // TDS 7.4, high byte first
            ack.BVarChar("Microsoft SQL Server");
            ack.Byte(11); ack.Byte(0); ack.Byte(0); ack.Byte(0);
            byte[] a = ack.ToArray();
            t.Byte(0xAD); t.UShort(a.Length); t.Bytes(a);
            t.Done(0, 0, 0, 0xFD);
            Send(t);
        }

        // ---- requests ----
        static int SkipHeaders(byte[] m)
        {
            if (m.Length >= 4)
            {
                int total = BitConverter.ToInt32(m, 0);
                if (total >= 4 && total <= m.Length && total < 1024) return total;
            }
            return 0;
        }

        void Batch(byte[] m)
        {
            int at = SkipHeaders(m);
            string sql = Encoding.Unicode.GetString(m, at, m.Length - at);
            var t = new TokenWriter();
            Run(t, sql, null, 0xFD);
            Send(t);
        }

        void Rpc(byte[] m)
        {
            var r = new TdsReader(m, SkipHeaders(m));
            int nameLen = r.UShort();
            string proc = null; int procId = 0;
            if (nameLen == 0xFFFF) procId = r.UShort(); else proc = r.Chars(nameLen);
            r.UShort(); // option flags
            var pars = new List<KeyValuePair<string, object>>();
            while (!r.End)
            {
                string name = r.Chars(r.Byte());
                r.Byte(); // status flags
                pars.Add(new KeyValuePair<string, object>(name, r.TypedValue()));
            }
            var t = new TokenWriter();
            bool ok;
            // Only sp_executesql runs here, whether it is named or given as procedure id 10; every
            // other procedure gets error 2812, while SQL Server also runs its other system
            // procedures, such as sp_prepare and sp_execute, and user stored procedures.
            if (procId == 10 || (proc != null && proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)))
            {
                string sql = Convert.ToString(pars[0].Value);
                ok = Run(t, sql, pars.GetRange(Math.Min(2, pars.Count), Math.Max(0, pars.Count - 2)), 0xFF);
            }
            else
            {
                t.Error(2812, 16, "Could not find stored procedure '" + (proc ?? "#" + procId) + "'.");
                ok = false;
            }
            t.Byte(0x79); t.Int(ok ? 0 : -6); // RETURNSTATUS
            t.Done(ok ? 0 : 2, 0, 0, 0xFE);
            Send(t);
        }

        void Transaction(byte[] m)
        {
            var r = new TdsReader(m, SkipHeaders(m));
            int request = r.UShort();
            var t = new TokenWriter();
            try
            {
                switch (request)
                {
                    case 5: // TM_BEGIN_XACT
                        Begin(t);
                        break;
                    case 7: // TM_COMMIT_XACT
                    case 8: // TM_ROLLBACK_XACT
                        {
                            r.Chars(r.Byte()); // name
                            int flags = r.End ? 0 : r.Byte();
                            long old = _txId;
                            _txId = 0;
                            if (old != 0) Exec(request == 7 ? "COMMIT" : "ROLLBACK");
                            t.EnvChangeBytes(request == 7 ? (byte)9 : (byte)10, new byte[0], BitConverter.GetBytes(old));
                            if ((flags & 1) != 0) Begin(t);
                            break;
                        }
                    // Only begin, commit and rollback requests are handled here; other transaction
                    // manager requests, such as save points or DTC enlistment, fail with error
                    // 3902, while SQL Server serves them.
                    default:
                        t.Error(3902, 16, "Transaction request " + request + " is not supported.");
                        t.Done(2, 0, 0, 0xFD);
                        Send(t);
                        return;
                }
                t.Done(0, 0, 0, 0xFD);
            }
            catch (SqliteException ex)
            {
                t = new TokenWriter();
                t.Error(3902, 16, ex.Message);
                t.Done(2, 0, 0, 0xFD);
            }
            Send(t);
        }

        void Begin(TokenWriter t)
        {
            // A begin while a transaction is open rolls the open one back and starts a new one,
            // while a BEGIN TRANSACTION in SQL Server nests inside the open transaction and raises
            // @@TRANCOUNT.
            if (_txId != 0) RollbackOpen();
            Exec("BEGIN IMMEDIATE");
            _txId = System.Threading.Interlocked.Increment(ref s_nextTx);
            t.EnvChangeBytes(8, BitConverter.GetBytes(_txId), new byte[0]);
        }

        // Runs a T-SQL batch; writes results, DONE(IN-PROC) tokens and errors. Returns false on error.
        bool Run(TokenWriter t, string tsql, List<KeyValuePair<string, object>> pars, byte doneToken)
        {
            List<string> statements;
            try { statements = Dialect.Translate(tsql, _db); }
            catch (Exception ex)
            {
                t.Error(102, 15, ex.Message);
                t.Done(2, 0, 0, doneToken);
                return false;
            }
            if (statements.Count == 0) { t.Done(0, 0, 0, doneToken); return true; }
            for (int i = 0; i < statements.Count; i++)
            {
                int more = i < statements.Count - 1 || doneToken != 0xFD ? 1 : 0;
                string sql = statements[i];
                try
                {
                    if (sql.StartsWith("SET ", StringComparison.OrdinalIgnoreCase))
                    {
                        t.Done(more, 0, 0, doneToken); // session options (SET NOCOUNT, SET NO_BROWSETABLE …) have no SQLite meaning
                        continue;
                    }
                    if (Dialect.IsTransactionControl(sql, out string verb))
                    {
                        TextTransaction(t, verb);
                        t.Done(more, 0, 0, doneToken);
                        continue;
                    }
                    using (var cmd = _db.CreateCommand())
                    {
                        cmd.CommandText = sql;
                        if (pars != null)
                            foreach (var p in pars)
                                if (sql.IndexOf(p.Key, StringComparison.OrdinalIgnoreCase) >= 0)
                                    cmd.Parameters.Add(new SqliteParameter(p.Key, p.Value ?? DBNull.Value));
                        using (var rd = cmd.ExecuteReader())
                        {
                            if (rd.FieldCount > 0)
                            {
                                long rows = Results.Write(t, rd);
                                t.Done(0x10 | more, 0xC1, rows, doneToken);
                            }
                            else
                            {
                                int n = rd.RecordsAffected;
                                ushort cur = Dialect.CurCmd(sql);
                                t.Done((n >= 0 && cur != 0 ? 0x10 : 0) | more, cur, Math.Max(n, 0), doneToken);
                            }
                        }
                    }
                }
                catch (Exception ex)
                {
                    var se = ex as SqliteException;
                    // Every statement error is reported at severity 16, with the failing statement
                    // text appended to the message, which SQL Server does not do.
                    t.Error(Dialect.ErrorNumber(se), 16, Dialect.Message(ex) + " [" + sql + "]");
                    t.Done(2, 0, 0, doneToken);
                    return false;
                }
            }
            return true;
        }

        void TextTransaction(TokenWriter t, string verb)
        {
            if (verb == "BEGIN") { Begin(t); return; }
            long old = _txId;
            _txId = 0;
            if (old == 0) throw new InvalidOperationException("The " + verb + " TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            Exec(verb);
            t.EnvChangeBytes(verb == "COMMIT" ? (byte)9 : (byte)10, new byte[0], BitConverter.GetBytes(old));
        }
    }

    internal sealed class TdsReader
    {
        readonly byte[] _m;
        int _at;
        public TdsReader(byte[] m, int at) { _m = m; _at = at; }
        public bool End => _at >= _m.Length;
        public int Byte() => _m[_at++];
        public int UShort() { int v = BitConverter.ToUInt16(_m, _at); _at += 2; return v; }
        public byte[] Take(int n) { var b = new byte[n]; Buffer.BlockCopy(_m, _at, b, 0, n); _at += n; return b; }
        public string Chars(int n) { string s = Encoding.Unicode.GetString(_m, _at, n * 2); _at += n * 2; return s; }

        // TYPE_INFO followed by the value, as SqlClient writes RPC parameters.
        public object TypedValue()
        {
            int type = Byte();
            switch (type)
            {
                case 0x26: { Byte(); int n = Byte(); var b = Take(n); return n == 0 ? null : n == 1 ? b[0] : n == 2 ? BitConverter.ToInt16(b, 0) : n == 4 ? (object)BitConverter.ToInt32(b, 0) : BitConverter.ToInt64(b, 0); }
                case 0x30: return Take(1)[0];
                case 0x34: return BitConverter.ToInt16(Take(2), 0);
                case 0x38: return BitConverter.ToInt32(Take(4), 0);
                case 0x7F: return BitConverter.ToInt64(Take(8), 0);
                case 0x32: return Take(1)[0] != 0;
                case 0x3E: return BitConverter.ToDouble(Take(8), 0);
                case 0x68: { Byte(); int n = Byte(); return n == 0 ? null : (object)(Take(1)[0] != 0); }
                case 0x6D: { Byte(); int n = Byte(); var b = Take(n); return n == 0 ? null : n == 4 ? BitConverter.ToSingle(b, 0) : (object)BitConverter.ToDouble(b, 0); }
                case 0x6A:
                case 0x6C:
                    {
                        Byte(); Byte(); int scale = Byte(); int n = Byte();
                        if (n == 0) return null;
                        bool positive = Byte() == 1;
                        var mag = Take(n - 1);
                        var bits = new int[4];
                        for (int i = 0; i < 3 && i * 4 < mag.Length; i++) bits[i] = BitConverter.ToInt32(mag, i * 4);
                        return new decimal(bits[0], bits[1], bits[2], !positive, (byte)scale);
                    }
                case 0x6E: { Byte(); int n = Byte(); var b = Take(n); if (n == 0) return null; long v = n == 4 ? BitConverter.ToInt32(b, 0) : ((long)BitConverter.ToInt32(b, 0) << 32) | BitConverter.ToUInt32(b, 4); return v / 10000m; }
                case 0x6F:
                    {
                        Byte(); int n = Byte(); var b = Take(n);
                        if (n == 0) return null;
                        if (n == 4) return new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2));
                        return new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(BitConverter.ToUInt32(b, 4) * 10 / 3.0);
                    }
                case 0x28: { int n = Byte(); if (n == 0) return null; var b = Take(3); return new DateTime(1, 1, 1).AddDays(b[0] | b[1] << 8 | b[2] << 16); }
                case 0x2A:
                    {
                        int scale = Byte(); int n = Byte(); if (n == 0) return null;
                        var b = Take(n); int tl = n - 3; long ticks = 0;
                        for (int i = tl - 1; i >= 0; i--) ticks = (ticks << 8) | b[i];
                        for (int i = scale; i < 7; i++) ticks *= 10;
                        int days = b[tl] | b[tl + 1] << 8 | b[tl + 2] << 16;
                        return new DateTime(1, 1, 1).AddDays(days).AddTicks(ticks);
                    }
                case 0x24: { Byte(); int n = Byte(); return n == 0 ? null : (object)new Guid(Take(n)); }
                case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD:
                    {
                        int max = UShort();
                        bool text = type != 0xA5 && type != 0xAD;
                        if (text) Take(5); // collation
                        byte[] data;
                        if (max == 0xFFFF)
                        {
                            long total = BitConverter.ToInt64(Take(8), 0);
                            if (total == -1) return null;
                            var ms = new MemoryStream();
                            while (true) { int c = BitConverter.ToInt32(Take(4), 0); if (c == 0) break; ms.Write(Take(c), 0, c); }
                            data = ms.ToArray();
                        }
                        else
                        {
                            int n = UShort();
                            if (n == 0xFFFF) return null;
                            data = Take(n);
                        }
                        if (!text) return data;
                        return type == 0xE7 || type == 0xEF ? Encoding.Unicode.GetString(data) : Encoding.GetEncoding(932).GetString(data);
                    }
                default:
                    throw new NotSupportedException("parameter type 0x" + type.ToString("X2"));
            }
        }
    }

    internal sealed class TokenWriter
    {
        readonly MemoryStream _ms = new MemoryStream();
        public byte[] ToArray() => _ms.ToArray();
        public void Byte(int b) => _ms.WriteByte((byte)b);
        public void Bytes(byte[] b) => _ms.Write(b, 0, b.Length);
        public void UShort(int v) { Byte(v); Byte(v >> 8); }
        public void Int(int v) => Bytes(BitConverter.GetBytes(v));
        public void Long(long v) => Bytes(BitConverter.GetBytes(v));
        public void Unicode(string s) => Bytes(Encoding.Unicode.GetBytes(s));
        public void BVarChar(string s) { Byte(s.Length); Unicode(s); }
        public void USVarChar(string s) { UShort(s.Length); Unicode(s); }

        public void EnvChange(byte type, string nv, string ov)
        {
            var t = new TokenWriter();
            t.Byte(type); t.BVarChar(nv); t.BVarChar(ov);
            var b = t.ToArray();
            Byte(0xE3); UShort(b.Length); Bytes(b);
        }

        public void EnvChangeBytes(byte type, byte[] nv, byte[] ov)
        {
            Byte(0xE3); UShort(3 + nv.Length + ov.Length); Byte(type);
            Byte(nv.Length); Bytes(nv); Byte(ov.Length); Bytes(ov);
        }

        public void Done(int status, int curCmd, long rows, byte token)
        {
            Byte(token); UShort(status); UShort(curCmd); Long(rows);
        }

        public void Error(int number, int severity, string message)
        {
            if (message.Length > 4000) message = message.Substring(0, 4000);
            var t = new TokenWriter();
            t.Int(number); t.Byte(1); t.Byte(severity);
            t.USVarChar(message); t.BVarChar("SqlServerStandIn"); t.BVarChar(""); t.Int(1);
            var b = t.ToArray();
            Byte(0xAA); UShort(b.Length); Bytes(b);
        }
    }
}
