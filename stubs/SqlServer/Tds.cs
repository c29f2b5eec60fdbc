// Stand-in for Microsoft SQL Server (SQL Server can't be installed here): it speaks just enough
// TDS 7.4 for the program's System.Data.SqlClient. This file holds the wire format: packets,
// the tokens the server sends, and decoding of RPC parameter values (see /work/shared/TDS.md).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Text;

namespace SqlServerStub
{
    /// <summary>Kinds of result column the stand-in sends (TYPE_INFO per TDS.md's table).</summary>
    enum ColKind { Int, BigInt, Bit, Float, Decimal, DateTime, NVarChar, NVarCharMax, Null }

    sealed class Column
    {
        public string Name;
        public ColKind Kind;
        public byte Precision = 18, Scale = 4;
    }

    static class Tds
    {
        /// <summary>Reads one whole message (all packets up to end-of-message); null when the client went away.</summary>
        public static byte[] ReadMessage(Stream s, out byte type, out byte status)
        {
            type = status = 0;
            var body = new MemoryStream();
            var hdr = new byte[8];
            for (bool first = true; ; first = false)
            {
                if (!ReadFull(s, hdr, 8)) return null;
                int len = (hdr[2] << 8) | hdr[3];
                if (first) { type = hdr[0]; status = hdr[1]; }
                var data = new byte[len - 8];
                if (!ReadFull(s, data, data.Length)) return null;
                body.Write(data, 0, data.Length);
                if ((hdr[1] & 0x01) != 0) return body.ToArray();
            }
        }

        static bool ReadFull(Stream s, byte[] buf, int n)
        {
            for (int got = 0; got < n;)
            {
                int r = s.Read(buf, got, n - got);
                if (r <= 0) return false;
                got += r;
            }
            return true;
        }

        /// <summary>Sends a reply (type 0x04), split into packets of at most packetSize bytes.</summary>
        public static void Send(Stream s, byte[] payload, int packetSize)
        {
            int chunk = packetSize - 8, id = 1;
            for (int off = 0; off < payload.Length || off == 0; off += chunk, id++)
            {
                int n = Math.Min(chunk, payload.Length - off);
                bool last = off + n >= payload.Length;
                var packet = new byte[n + 8];
                packet[0] = 0x04; packet[1] = (byte)(last ? 1 : 0); packet[2] = (byte)((n + 8) >> 8); packet[3] = (byte)(n + 8); packet[6] = (byte)id;
                Array.Copy(payload, off, packet, 8, n);
                s.Write(packet, 0, packet.Length);
                if (last) break;
            }
            s.Flush();
        }
    }

    /// <summary>Builds a token stream (little-endian, as TDS tokens are).</summary>
    sealed class TokenWriter
    {
        public readonly MemoryStream Buf = new MemoryStream();
        readonly BinaryWriter w;
        public TokenWriter() { w = new BinaryWriter(Buf, Encoding.Unicode); }

        public void Byte(byte b) => w.Write(b);
        public void Bytes(params byte[] b) => w.Write(b);
        public void U16(int v) => w.Write((ushort)v);
        public void I32(int v) => w.Write(v);
        public void I64(long v) => w.Write(v);
        public void BVarChar(string s) { s = s ?? ""; if (s.Length > 255) s = s.Substring(0, 255); Byte((byte)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }
        public void UsVarChar(string s) { U16(s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }
        public long Mark => Buf.Length;
        public void Truncate(long mark) { w.Flush(); Buf.SetLength(mark); Buf.Position = mark; }
        public byte[] ToArray() { w.Flush(); return Buf.ToArray(); }

        /// <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF).</summary>
        public void Done(byte token, int status, int curCmd, long rows) { Byte(token); U16(status); U16(curCmd); I64(rows); }

        public void Error(int number, string message, byte cls = 16)
        {
            var t = new TokenWriter();
            t.I32(number); t.Byte(1); t.Byte(cls); t.UsVarChar(message); t.BVarChar("SQLITE-STANDIN"); t.BVarChar(""); t.I32(1);
            var body = t.ToArray();
            Byte(0xAA); U16(body.Length); Bytes(body);
        }

        /// <summary>ENVCHANGE with binary values (collation, transactions).</summary>
        public void EnvChange(byte type, byte[] newValue, byte[] oldValue)
        {
            Byte(0xE3); U16(3 + newValue.Length + oldValue.Length); Byte(type);
            Byte((byte)newValue.Length); Bytes(newValue); Byte((byte)oldValue.Length); Bytes(oldValue);
        }

        public void LoginReply()
        {
            EnvChange(7, Collation(), new byte[0]);
            const string prog = "Microsoft SQL Server";
            Byte(0xAD); U16(1 + 4 + 1 + prog.Length * 2 + 4);
            Bytes(0x01, 0x74, 0x00, 0x00, 0x04); BVarChar(prog); Bytes(0x0F, 0x00, 0x07, 0xD0);
            Done(0xFD, 0, 0, 0);
        }

        public void ColMetadata(IList<Column> cols)
        {
            Byte(0x81); U16(cols.Count);
            foreach (var c in cols)
            {
                I32(0); U16(0x0009); // UserType; flags: nullable, updateable unknown
                switch (c.Kind)
                {
                    case ColKind.Int: case ColKind.Null: Bytes(0x26, 4); break;
                    case ColKind.BigInt: Bytes(0x26, 8); break;
                    case ColKind.Bit: Bytes(0x68, 1); break;
                    case ColKind.Float: Bytes(0x6D, 8); break;
                    case ColKind.DateTime: Bytes(0x6F, 8); break;
                    case ColKind.Decimal: Bytes(0x6A, DecLen(c.Precision), c.Precision, c.Scale); break;
                    case ColKind.NVarChar: Bytes(0xE7, 0x40, 0x1F); Bytes(Collation()); break;
                    case ColKind.NVarCharMax: Bytes(0xE7, 0xFF, 0xFF); Bytes(Collation()); break;
                }
                BVarChar(c.Name);
            }
        }

        // Chinese_PRC_CI_AS (LCID 0x0804, code page 936), so VarChar parameters keep Chinese text;
        // TDS.md measured SQL_Latin1_General_CP1_CI_AS (09 04 D0 00 34), which turns them into '?'.
        static byte[] Collation() => new byte[] { 0x04, 0x08, 0xD0, 0x00, 0x00 };
        static byte DecLen(int p) => (byte)(p <= 9 ? 5 : p <= 19 ? 9 : p <= 28 ? 13 : 17);

        /// <summary>ROW token; values are already converted to the column's CLR type (or null).</summary>
        public void Row(IList<Column> cols, object[] vals)
        {
            Byte(0xD1);
            for (int i = 0; i < cols.Count; i++)
            {
                object v = vals[i];
                var c = cols[i];
                switch (c.Kind)
                {
                    case ColKind.Null: Byte(0); break;
                    case ColKind.Int: if (v == null) Byte(0); else { Byte(4); I32(Convert.ToInt32(v)); } break;
                    case ColKind.BigInt: if (v == null) Byte(0); else { Byte(8); I64(Convert.ToInt64(v)); } break;
                    case ColKind.Bit: if (v == null) Byte(0); else { Byte(1); Byte((byte)((bool)v ? 1 : 0)); } break;
                    case ColKind.Float: if (v == null) Byte(0); else { Byte(8); w.Write(Convert.ToDouble(v)); } break;
                    case ColKind.DateTime: if (v == null) Byte(0); else DateTimeValue((DateTime)v); break;
                    case ColKind.Decimal: if (v == null) Byte(0); else DecimalValue((decimal)v, c); break;
                    case ColKind.NVarChar:
                        if (v == null) U16(0xFFFF);
                        else { var b = Encoding.Unicode.GetBytes((string)v); U16(b.Length); Bytes(b); }
                        break;
                    case ColKind.NVarCharMax:
                        if (v == null) I64(-1);
                        else
                        {
                            var b = Encoding.Unicode.GetBytes((string)v);
                            I64(b.Length);
                            if (b.Length > 0) { I32(b.Length); Bytes(b); }
                            I32(0);
                        }
                        break;
                }
            }
        }

        void DateTimeValue(DateTime d)
        {
            int days = (d.Date - new DateTime(1900, 1, 1)).Days;
            long ticks = (long)Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
            if (ticks >= 25920000) { days++; ticks = 0; }
            Byte(8); I32(days); I32((int)(uint)ticks);
        }

        void DecimalValue(decimal v, Column c)
        {
            decimal scaled = decimal.Round(v, c.Scale, MidpointRounding.AwayFromZero);
            for (int i = 0; i < c.Scale; i++) scaled *= 10;
            int[] bits = decimal.GetBits(decimal.Truncate(scaled));
            int len = DecLen(c.Precision);
            Byte((byte)len); Byte((byte)(v < 0 ? 0 : 1));
            for (int i = 0; i < (len - 1) / 4; i++) I32(i < 3 ? bits[i] : 0);
        }
    }

    /// <summary>Reads RPC parameters and other request fields (little-endian).</summary>
    sealed class RequestReader
    {
        readonly byte[] b;
        public int Pos;
        public RequestReader(byte[] data, int pos = 0) { b = data; Pos = pos; }
        public bool AtEnd => Pos >= b.Length;
        public byte U8() => b[Pos++];
        public byte Peek() => b[Pos];
        public int U16() { int v = b[Pos] | (b[Pos + 1] << 8); Pos += 2; return v; }
        public int I32() { int v = BitConverter.ToInt32(b, Pos); Pos += 4; return v; }
        public long I64() { long v = BitConverter.ToInt64(b, Pos); Pos += 8; return v; }
        public byte[] Take(int n) { var r = new byte[n]; Array.Copy(b, Pos, r, 0, n); Pos += n; return r; }
        public string Chars(int n) { var s = Encoding.Unicode.GetString(b, Pos, n * 2); Pos += n * 2; return s; }
        public string BVarChar() => Chars(U8());

        /// <summary>Skips ALL_HEADERS, which starts SQLBatch, RPC and transaction manager requests.</summary>
        public void SkipAllHeaders() { int total = BitConverter.ToInt32(b, Pos); Pos += total; }

        /// <summary>Reads a TYPE_INFO followed by its value; returns a CLR value or null for NULL.</summary>
        public object TypedValue()
        {
            byte t = U8();
            switch (t)
            {
                case 0x1F: return null;                                   // NULLTYPE
                case 0x30: return (long)U8();                             // INT1
                case 0x32: return U8() != 0;                              // BIT
                case 0x34: return (long)(short)U16();                     // INT2
                case 0x38: return (long)I32();                            // INT4
                case 0x7F: return I64();                                  // INT8
                case 0x3B: { var v = BitConverter.ToSingle(b, Pos); Pos += 4; return (double)v; }
                case 0x3E: { var v = BitConverter.ToDouble(b, Pos); Pos += 8; return v; }
                case 0x3D: return DateTimeOf(8);
                case 0x3A: return DateTimeOf(4);
                case 0x3C: return MoneyOf(8);
                case 0x7A: return MoneyOf(4);
            }
            if (t == 0x26 || t == 0x68 || t == 0x6D || t == 0x6E || t == 0x6F || t == 0x24)
            {
                U8(); int len = U8();                                     // max length, actual length
                if (len == 0) return null;
                switch (t)
                {
                    case 0x26: return len == 1 ? U8() : len == 2 ? (short)U16() : len == 4 ? I32() : I64();
                    case 0x68: return U8() != 0;
                    case 0x6D: return len == 4 ? (double)BitConverter.ToSingle(Take(4), 0) : BitConverter.ToDouble(Take(8), 0);
                    case 0x6E: return MoneyOf(len);
                    case 0x6F: return DateTimeOf(len);
                    default: return new Guid(Take(16));
                }
            }
            if (t == 0x6A || t == 0x6C)                                   // DECIMALN / NUMERICN
            {
                U8(); U8(); int scale = U8(); int len = U8();
                if (len == 0) return null;
                bool positive = U8() == 1;
                var mag = Take(len - 1);
                var m = new int[4];
                for (int i = 0; i < Math.Min(12, mag.Length); i++) m[i / 4] |= mag[i] << (8 * (i % 4));
                return new decimal(m[0], m[1], m[2], !positive, (byte)scale);
            }
            if (t == 0x28 || t == 0x29 || t == 0x2A || t == 0x2B)        // DATE, TIME, DATETIME2, DATETIMEOFFSET
            {
                int scale = t == 0x28 ? 0 : U8();
                int len = U8();
                if (len == 0) return null;
                long units = 0; int tlen = t == 0x28 ? 0 : (scale <= 2 ? 3 : scale <= 4 ? 4 : 5);
                for (int i = 0; i < tlen; i++) units |= (long)U8() << (8 * i);
                var time = TimeSpan.FromTicks(units * (long)Math.Pow(10, 7 - scale));
                if (t == 0x29) return time;
                int days = U8() | (U8() << 8) | (U8() << 16);
                var d = new DateTime(1, 1, 1).AddDays(days) + time;
                if (t == 0x2B) d = d.AddMinutes((short)U16());
                return d;
            }
            if (t == 0xE7 || t == 0xEF || t == 0xA7 || t == 0xAF || t == 0xA5 || t == 0xAD)
            {
                int max = U16();
                Encoding enc = Encoding.Unicode;
                if (t == 0xA7 || t == 0xAF) enc = CodePage(Take(5));
                else if (t != 0xA5 && t != 0xAD) Pos += 5;
                byte[] data;
                if (max == 0xFFFF) data = Plp();
                else { int len = U16(); data = len == 0xFFFF ? null : Take(len); }
                if (data == null) return null;
                return t == 0xA5 || t == 0xAD ? (object)data : enc.GetString(data);
            }
            throw new NotSupportedException($"parameter type 0x{t:X2} is not supported by the stand-in");
        }

        byte[] Plp()
        {
            long total = I64();
            if (total == -1) return null;
            var ms = new MemoryStream();
            for (int n; (n = I32()) != 0;) ms.Write(Take(n), 0, n);
            return ms.ToArray();
        }

        static Encoding CodePage(byte[] collation)
        {
            int lcid = collation[0] | (collation[1] << 8) | ((collation[2] & 0x0F) << 16);
            try { return Encoding.GetEncoding(new CultureInfo(lcid).TextInfo.ANSICodePage); }
            catch { return Encoding.GetEncoding(1252); }
        }

        DateTime DateTimeOf(int len)
        {
            if (len == 4) { int d = U16(), min = U16(); return new DateTime(1900, 1, 1).AddDays(d).AddMinutes(min); }
            int days = I32(); uint ticks = (uint)I32();
            return new DateTime(1900, 1, 1).AddDays(days).AddTicks((long)Math.Round(ticks * (double)TimeSpan.TicksPerSecond / 300));
        }

        decimal MoneyOf(int len)
        {
            long v = len == 4 ? I32() : ((long)I32() << 32) | (uint)I32();
            return v / 10000m;
        }
    }
}
