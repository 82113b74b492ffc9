// Stand-in for SQL Server, written for this project: the TDS 7.4 side (packets, prelogin, login, SQL batch, RPC,
// transaction manager requests, attention) and the token stream written back to the client.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Net.Sockets;
using System.Numerics;
using System.Text;

namespace SqlServerStandIn
{
    /// <summary>Builds a little-endian token stream; also remembers the error messages written into it.</summary>
    sealed class TokenWriter
    {
        readonly MemoryStream ms = new MemoryStream();
        public readonly List<string> Errors = new List<string>();
        public byte[] ToArray() => ms.ToArray();
        public void U8(int v) => ms.WriteByte((byte)v);
        public void U16(int v) { U8(v); U8(v >> 8); }
        public void U32(long v) { U16((int)(v & 0xFFFF)); U16((int)((v >> 16) & 0xFFFF)); }
        public void U64(long v) { U32(v & 0xFFFFFFFFL); U32((v >> 32) & 0xFFFFFFFFL); }
        public void Bytes(byte[] b) => ms.Write(b, 0, b.Length);
        public void BVarChar(string s) { U8(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }
        public void UsVarChar(string s) { U16(s.Length); Bytes(Encoding.Unicode.GetBytes(s)); }

        public const int DoneMore = 0x1, DoneError = 0x2, DoneCount = 0x10, DoneAttn = 0x20;
        public const int CmdSelect = 0xC1, CmdInsert = 0xC3, CmdDelete = 0xC4, CmdUpdate = 0xC5;

        public void Done(int token, int status, int curCmd, long count) { U8(token); U16(status); U16(curCmd); U64(count); }

        public void EnvChange(int type, string newValue, string oldValue)
        {
            U8(0xE3); U16(3 + 2 * newValue.Length + 2 * oldValue.Length);
            U8(type); BVarChar(newValue); BVarChar(oldValue);
        }

        public void EnvChange(int type, byte[] newValue, byte[] oldValue)
        {
            U8(0xE3); U16(3 + newValue.Length + oldValue.Length);
            U8(type); U8(newValue.Length); Bytes(newValue); U8(oldValue.Length); Bytes(oldValue);
        }

        public void Error(int number, string message, int cls = 16)
        {
            Errors.Add(message);
            const string server = "SqlServerStandIn";
            U8(0xAA); U16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4);
            U32(number); U8(1); U8(cls); UsVarChar(message); BVarChar(server); BVarChar(""); U32(1);
        }
    }

    /// <summary>Reads the fields of a client message.</summary>
    sealed class ByteReader
    {
        readonly byte[] b; public int Pos;
        public ByteReader(byte[] data, int pos = 0) { b = data; Pos = pos; }
        public bool End => Pos >= b.Length;
        public int Peek => b[Pos];
        public int U8() => b[Pos++];
        public int U16() { int v = b[Pos] | b[Pos + 1] << 8; Pos += 2; return v; }
        public uint U32() { uint v = BitConverter.ToUInt32(b, Pos); Pos += 4; return v; }
        public ulong U64() { ulong v = BitConverter.ToUInt64(b, Pos); Pos += 8; return v; }
        public byte[] Bytes(int n) { var r = new byte[n]; Array.Copy(b, Pos, r, 0, n); Pos += n; return r; }
        public string Ucs(int chars) { var s = Encoding.Unicode.GetString(b, Pos, chars * 2); Pos += chars * 2; return s; }
        public string BVarChar() => Ucs(U8());
        public void SkipAllHeaders() { int len = (int)U32(); Pos += len - 4; }
    }

    /// <summary>One client connection: reads TDS messages and answers them through an <see cref="Engine"/>.</summary>
    sealed class TdsSession
    {
        // Japanese_CI_AS: LCID 0x0411, ignore case/kana/width, sort id 0 (code page 932 for varchar data).
        public static readonly byte[] Collation = { 0x11, 0x04, 0xD0, 0x00, 0x00 };

        readonly TcpClient client;
        readonly NetworkStream stream;
        readonly string dbFile;
        Engine engine;
        int packetSize = 4096;
        byte packetId;
        bool attention;

        public TdsSession(TcpClient client, string dbFile) { this.client = client; stream = client.GetStream(); this.dbFile = dbFile; }

        public void Run()
        {
            try
            {
                engine = new Engine(dbFile) { Cancelled = PollAttention };
                while (ReadMessage(out int type, out int status, out byte[] data))
                {
                    attention = false;
                    if ((status & 0x18) != 0) engine.Reset((status & 0x10) != 0);
                    var w = new TokenWriter();
                    switch (type)
                    {
                        case 0x12: Send(0x04, PreLogin()); continue;
                        case 0x10:
                            int size = Login(data, w);
                            Send(0x04, w.ToArray());
                            packetSize = size;
                            continue;
                        case 0x01:
                            {
                                var r = new ByteReader(data);
                                r.SkipAllHeaders();
                                engine.RunBatch(r.Ucs((data.Length - r.Pos) / 2), null, w);
                                break;
                            }
                        case 0x03: Rpc(data, w); break;
                        case 0x0E: TransactionRequest(data, w); break;
                        case 0x06: w.Done(0xFD, TokenWriter.DoneAttn, 0, 0); break;
                        default:
                            w.Error(4002, "The incoming tabular data stream (TDS) protocol stream is incorrect.", 20);
                            w.Done(0xFD, TokenWriter.DoneError, 0, 0);
                            break;
                    }
                    if (attention) w.Done(0xFD, TokenWriter.DoneAttn, 0, 0);
                    Send(0x04, w.ToArray());
                }
            }
            catch (IOException) { }
            catch (Exception e) { Console.Error.WriteLine("session error: " + e); }
            finally { engine?.Close(); client.Close(); }
        }

        /// <summary>True once an attention packet has come in while a request runs (it is read here).</summary>
        bool PollAttention()
        {
            if (attention) return true;
            if (client.Available < 8) return false;
            var peek = new byte[1];
            if (client.Client.Receive(peek, 0, 1, SocketFlags.Peek) != 1 || peek[0] != 0x06) return false;
            attention = ReadMessage(out _, out _, out _);
            return attention;
        }

        bool ReadMessage(out int type, out int status, out byte[] data)
        {
            var ms = new MemoryStream();
            var h = new byte[8];
            type = status = 0; data = null;
            for (bool first = true; ; first = false)
            {
                if (!ReadExact(h, 8)) return false;
                if (first) { type = h[0]; status = h[1]; }
                var body = new byte[(h[2] << 8 | h[3]) - 8];
                if (!ReadExact(body, body.Length)) return false;
                ms.Write(body, 0, body.Length);
                if ((h[1] & 1) != 0) break;
            }
            data = ms.ToArray();
            return true;
        }

        bool ReadExact(byte[] buf, int n)
        {
            for (int got = 0; got < n;)
            {
                int k = stream.Read(buf, got, n - got);
                if (k <= 0) return false;
                got += k;
            }
            return true;
        }

        void Send(byte type, byte[] payload)
        {
            int chunk = packetSize - 8, off = 0;
            do
            {
                int n = Math.Min(chunk, payload.Length - off);
                bool last = off + n >= payload.Length;
                var p = new byte[n + 8];
                p[0] = type; p[1] = (byte)(last ? 1 : 0); p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8);
                // The SPID in every header is 52 for all sessions; SQL Server puts each session's
                // own id there.
                p[4] = 0; p[5] = 52; p[6] = ++packetId; p[7] = 0;
                Array.Copy(payload, off, p, 8, n);
                stream.Write(p, 0, p.Length);
                off += n;
            } while (off < payload.Length);
            stream.Flush();
        }

        static byte[] PreLogin()
        {
            // Options: VERSION, ENCRYPTION (ENCRYPT_NOT_SUP), INSTOPT, THREADID (empty), MARS (off).
            byte[][] values = { new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[0], new byte[] { 0 } };
            // ENCRYPTION is always answered as not supported, so no TLS is negotiated and the
            // login travels in clear; SQL Server can offer or require encryption here, and a
            // client that insists on it cannot connect to this stub.
            var w = new TokenWriter();
            int offset = values.Length * 5 + 1;
            for (int i = 0; i < values.Length; i++)
            {
                w.U8(i); w.U8(offset >> 8); w.U8(offset); w.U8(values[i].Length >> 8); w.U8(values[i].Length);
                offset += values[i].Length;
            }
            w.U8(0xFF);
            foreach (var v in values) w.Bytes(v);
            return w.ToArray();
        }

        int Login(byte[] data, TokenWriter w)
        {
            // No user name or password is read or checked, so every login succeeds; SQL Server
            // validates the login and rejects a bad one with error 18456.
            var r = new ByteReader(data);
            r.Pos = 8;
            int requested = (int)r.U32();
            r.Pos = 68;
            int dbOffset = r.U16(), dbLength = r.U16();
            r.Pos = dbOffset;
            // The database name is only echoed back in the ENVCHANGE and the same dbFile is used
            // whatever is named; SQL Server rejects a database that does not exist or cannot be
            // opened.
            string database = dbLength > 0 ? r.Ucs(dbLength) : "master";
            int newSize = requested == 0 ? 4096 : Math.Max(512, Math.Min(32767, requested));

            w.EnvChange(1, database, "master");
            // The collation sent is always this fixed Japanese_CI_AS value; SQL Server sends the
            // collation of the database.
            w.EnvChange(7, Collation, new byte[0]);
            w.EnvChange(2, "us_english", "");
            const string prog = "Microsoft SQL Server";
            w.U8(0xAD); w.U16(1 + 4 + 1 + 2 * prog.Length + 4);
            // LOGINACK always reports this fixed TDS level and server version, whatever the client
            // asked for; SQL Server reports its own build and may agree on a lower TDS level.
            w.U8(1); w.Bytes(new byte[] { 0x74, 0x00, 0x00, 0x04 }); w.BVarChar(prog); w.Bytes(new byte[] { 15, 0, 0x07, 0xD0 });
            w.EnvChange(4, newSize.ToString(CultureInfo.InvariantCulture), packetSize.ToString(CultureInfo.InvariantCulture));
            w.Done(0xFD, 0, 0, 0);
            return newSize;
        }

        void Rpc(byte[] data, TokenWriter w)
        {
            var r = new ByteReader(data);
            r.SkipAllHeaders();
            while (!r.End)
            {
                int nameLength = r.U16();
                string proc = nameLength == 0xFFFF ? ProcName(r.U16()) : r.Ucs(nameLength);
                r.U16(); // option flags
                var args = new List<KeyValuePair<string, object>>();
                string error = null;
                while (!r.End && r.Peek != 0x80 && r.Peek != 0xFF && r.Peek != 0xFE)
                {
                    string name = r.BVarChar();
                    r.U8(); // status flags (output parameters get no RETURNVALUE here)
                    try { args.Add(new KeyValuePair<string, object>(name, ReadValue(r))); }
                    catch (NotSupportedException e) { error = e.Message; break; }
                }
                if (error != null) { r.Pos = data.Length; }
                else if (!r.End) r.U8(); // batch separator
                bool more = !r.End;

                string bare = proc.Substring(proc.LastIndexOf('.') + 1).ToLowerInvariant();
                if (error != null)
                {
                    w.Error(8016, error);
                    w.Done(0xFE, TokenWriter.DoneError, 0, 0);
                }
                else if (bare == "sp_executesql" && args.Count > 0)
                {
                    var prms = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                    for (int i = 2; i < args.Count; i++) prms[args[i].Key] = args[i].Value;
                    bool ok = engine.RunBatch(Convert.ToString(args[0].Value), prms, w, inProc: true);
                    w.U8(0x79); w.U32(0);
                    w.Done(0xFE, (more ? TokenWriter.DoneMore : 0) | (ok ? 0 : TokenWriter.DoneError), 0, 0);
                }
                else if (engine.HasProcedure(bare))
                {
                    bool ok = engine.RunProcedure(bare, args, w);
                    // The return status is always 0; SQL Server sends the value from the
                    // procedure's RETURN statement.
                    w.U8(0x79); w.U32(0);
                    w.Done(0xFE, (more ? TokenWriter.DoneMore : 0) | (ok ? 0 : TokenWriter.DoneError), 0, 0);
                }
                else
                {
                    w.Error(2812, "Could not find stored procedure '" + proc + "'.");
                    w.Done(0xFE, (more ? TokenWriter.DoneMore : 0) | TokenWriter.DoneError, 0, 0);
                }
            }
        }

        static string ProcName(int id) => id switch
        {
            10 => "sp_executesql", 11 => "sp_prepare", 12 => "sp_execute", 13 => "sp_prepexec", 15 => "sp_unprepare",
            _ => "procid " + id
        };

        void TransactionRequest(byte[] data, TokenWriter w)
        {
            var r = new ByteReader(data);
            r.SkipAllHeaders();
            int request = r.U16();
            try
            {
                switch (request)
                {
                    case 5: // begin (isolation level, name)
                        // The isolation level and transaction name that follow the request type
                        // are not read; SQL Server applies both to the new transaction.
                        engine.Begin(w);
                        break;
                    case 7: // commit (name, flags [, isolation level, name of the next transaction])
                    case 8: // rollback
                        {
                            string name = r.End ? "" : r.BVarChar();
                            int flags = r.End ? 0 : r.U8();
                            if (request == 7) engine.Commit(w, all: true);
                            else engine.Rollback(name, w);
                            if ((flags & 1) != 0) engine.Begin(w);
                            break;
                        }
                    case 9: // save
                        engine.Save(r.BVarChar(), w);
                        break;
                    default:
                        throw new TsqlException(8509, "Distributed transactions are not supported by the SQL Server stand-in.");
                }
                w.Done(0xFD, 0, 0, 0);
            }
            catch (TsqlException e)
            {
                w.Error(e.Number, e.Message);
                w.Done(0xFD, TokenWriter.DoneError, 0, 0);
            }
        }

        /// <summary>Reads TYPE_INFO and the value of an RPC parameter into long/double/decimal/string/DateTime/byte[]/null.</summary>
        static object ReadValue(ByteReader r)
        {
            int type = r.U8();
            switch (type)
            {
                case 0x30: return (long)r.U8();                      // tinyint
                case 0x34: return (long)(short)r.U16();              // smallint
                case 0x38: return (long)(int)r.U32();                // int
                case 0x7F: return (long)r.U64();                     // bigint
                case 0x32: return (long)(r.U8() != 0 ? 1 : 0);       // bit
                case 0x3B: return (double)BitConverter.Int32BitsToSingle((int)r.U32());
                case 0x3E: return BitConverter.Int64BitsToDouble((long)r.U64());
                case 0x3C: return Money8(r);
                case 0x7A: return (int)r.U32() / 10000m;
                case 0x3D: return DateTime8(r);
                case 0x3A: return new DateTime(1900, 1, 1).AddDays(r.U16()).AddMinutes(r.U16());
                case 0x26: // INTN
                case 0x68: // BITN
                    {
                        r.U8();
                        int len = r.U8();
                        if (len == 0) return null;
                        long v = len == 1 ? r.U8() : len == 2 ? (short)r.U16() : len == 4 ? (int)r.U32() : (long)r.U64();
                        return type == 0x68 ? (v != 0 ? 1L : 0L) : v;
                    }
                case 0x6A: case 0x6C: // DECIMALN / NUMERICN
                    {
                        r.U8(); r.U8(); int scale = r.U8();
                        int len = r.U8();
                        if (len == 0) return null;
                        bool positive = r.U8() == 1;
                        var mag = new BigInteger(r.Bytes(len - 1), isUnsigned: true);
                        decimal d = (decimal)mag;
                        for (int i = 0; i < scale; i++) d /= 10;
                        return positive ? d : -d;
                    }
                case 0x6E: // MONEYN
                    {
                        r.U8(); int len = r.U8();
                        return len == 0 ? null : len == 4 ? (object)((int)r.U32() / 10000m) : Money8(r);
                    }
                case 0x6D: // FLTN
                    {
                        r.U8(); int len = r.U8();
                        if (len == 0) return null;
                        return len == 4 ? (double)BitConverter.Int32BitsToSingle((int)r.U32()) : BitConverter.Int64BitsToDouble((long)r.U64());
                    }
                case 0x6F: // DATETIMN
                    {
                        r.U8(); int len = r.U8();
                        if (len == 0) return null;
                        return len == 8 ? DateTime8(r) : new DateTime(1900, 1, 1).AddDays(r.U16()).AddMinutes(r.U16());
                    }
                case 0x28: // DATEN
                    {
                        int len = r.U8();
                        return len == 0 ? null : Values.DateText(DateTime.MinValue.AddDays(Int24(r)));
                    }
                case 0x29: case 0x2A: case 0x2B: // TIMEN, DATETIME2N, DATETIMEOFFSETN
                    {
                        int scale = r.U8(); int len = r.U8();
                        if (len == 0) return null;
                        int timeLen = scale <= 2 ? 3 : scale <= 4 ? 4 : 5;
                        long t = 0;
                        for (int i = 0; i < timeLen; i++) t |= (long)r.U8() << (8 * i);
                        for (int i = scale; i < 7; i++) t *= 10;
                        if (type == 0x29) return new DateTime(t).ToString("HH:mm:ss.fffffff", CultureInfo.InvariantCulture);
                        var dt = DateTime.MinValue.AddDays(Int24(r)).AddTicks(t);
                        // The offset is added to the UTC value and then dropped, so the parameter
                        // arrives as a plain local DateTime; SQL Server keeps the offset as part
                        // of the datetimeoffset value.
                        if (type == 0x2B) dt = dt.AddMinutes((short)r.U16());
                        return dt;
                    }
                case 0x24: // GUID
                    {
                        r.U8(); int len = r.U8();
                        return len == 0 ? null : new Guid(r.Bytes(16)).ToString("D").ToUpperInvariant();
                    }
                case 0xE7: case 0xEF: case 0xA7: case 0xAF: // NVARCHAR, NCHAR, VARCHAR, CHAR
                    {
                        int max = r.U16(); r.Bytes(5);
                        byte[] bytes = max == 0xFFFF ? Plp(r) : VarBytes(r);
                        if (bytes == null) return null;
                        return type == 0xE7 || type == 0xEF ? Encoding.Unicode.GetString(bytes) : Values.Ansi.GetString(bytes);
                    }
                case 0xA5: case 0xAD: // VARBINARY, BINARY
                    return r.U16() == 0xFFFF ? Plp(r) : VarBytes(r);
                case 0x63: case 0x23: case 0x22: // NTEXT, TEXT, IMAGE
                    {
                        r.U32();
                        if (type != 0x22) r.Bytes(5);
                        uint len = r.U32();
                        if (len == 0xFFFFFFFF) return null;
                        var bytes = r.Bytes((int)len);
                        return type == 0x22 ? bytes : type == 0x63 ? Encoding.Unicode.GetString(bytes) : (object)Values.Ansi.GetString(bytes);
                    }
                case 0xF1: // XML
                    {
                        if (r.U8() != 0) { r.BVarChar(); r.BVarChar(); r.Ucs(r.U16()); }
                        var bytes = Plp(r);
                        return bytes == null ? null : Encoding.Unicode.GetString(bytes);
                    }
                default:
                    // Parameter types such as sql_variant, table-valued and CLR user-defined types
                    // end up here and fail the whole RPC with error 8016; SQL Server accepts them.
                    throw new NotSupportedException("Parameter type 0x" + type.ToString("X2") + " is not supported by this stand-in.");
            }
        }

        static int Int24(ByteReader r) => r.U8() | r.U8() << 8 | r.U8() << 16;
        static decimal Money8(ByteReader r) { long hi = (int)r.U32(); long lo = r.U32(); return ((hi << 32) | lo) / 10000m; }
        static DateTime DateTime8(ByteReader r)
        {
            int days = (int)r.U32(); uint ticks = r.U32();
            return new DateTime(1900, 1, 1).AddDays(days).AddTicks((long)Math.Round(ticks * 10000000.0 / 300.0 / 10000.0) * 10000);
        }
        static byte[] VarBytes(ByteReader r) { int len = r.U16(); return len == 0xFFFF ? null : r.Bytes(len); }
        static byte[] Plp(ByteReader r)
        {
            if (r.U64() == ulong.MaxValue) return null;
            var ms = new MemoryStream();
            for (int n; (n = (int)r.U32()) != 0;) { var c = r.Bytes(n); ms.Write(c, 0, n); }
            return ms.ToArray();
        }
    }
}
