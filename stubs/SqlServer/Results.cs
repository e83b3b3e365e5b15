// Stands in for Microsoft SQL Server: writes a SQLite result as TDS COLMETADATA and ROW tokens. A column's
// TDS type follows its declared type in the schema (int, bigint, decimal(p,s), float, nvarchar, datetime, bit);
// computed columns take the type of their values.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Text;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    internal static class Results
    {
        enum Kind { Int, BigInt, Decimal, Float, NVarChar, DateTime, Bit }

        sealed class Column
        {
            public string Name;
            public Kind Kind;
            public int Precision = 18, Scale;
            public bool Long; // nvarchar(max)
        }

        public static long Write(TokenWriter t, SqliteDataReader rd)
        {
            int n = rd.FieldCount;
            var cols = new Column[n];
            var declared = new bool[n];
            for (int i = 0; i < n; i++)
            {
                cols[i] = new Column { Name = rd.GetName(i) };
                declared[i] = FromDeclared(rd.GetDataTypeName(i), cols[i]);
            }
            var rows = new List<object[]>();
            while (rd.Read())
            {
                var row = new object[n];
                for (int i = 0; i < n; i++)
                {
                    object v;
                    try { v = rd.GetValue(i); }
                    catch (FormatException) { v = Convert.ToString(rd.GetValue(i)); }
                    row[i] = v is DBNull ? null : v;
                }
                rows.Add(row);
            }
            for (int i = 0; i < n; i++)
            {
                if (!declared[i]) FromValues(rows, i, cols[i]);
                if (cols[i].Kind == Kind.NVarChar)
                    foreach (var r in rows)
                        if (r[i] != null && Text(r[i]).Length > 4000) cols[i].Long = true;
            }

            // COLMETADATA
            t.Byte(0x81); t.UShort(n);
            foreach (var c in cols)
            {
                t.Int(0); t.UShort(0x0001 | 0x0008); // nullable, updateable unknown
                switch (c.Kind)
                {
                    // smallint and tinyint columns are also sent as 4-byte INTN here, while SQL
                    // Server describes them as INTN of length 2 and 1.
                    case Kind.Int: t.Byte(0x26); t.Byte(4); break;
                    case Kind.BigInt: t.Byte(0x26); t.Byte(8); break;
                    case Kind.Bit: t.Byte(0x68); t.Byte(1); break;
                    case Kind.Float: t.Byte(0x6D); t.Byte(8); break;
                    // date and smalldatetime columns are also sent as 8-byte DATETIMN here, while
                    // SQL Server sends date as DATEN and smalldatetime as a 4-byte DATETIMN.
                    case Kind.DateTime: t.Byte(0x6F); t.Byte(8); break;
                    case Kind.Decimal: t.Byte(0x6A); t.Byte(17); t.Byte(c.Precision); t.Byte(c.Scale); break;
                    // Every nvarchar column that is not max gets a fixed maximum length of 8000
                    // bytes, whatever its declared length, while SQL Server reports twice the
                    // declared character count.
                    default: t.Byte(0xE7); t.UShort(c.Long ? 0xFFFF : 8000); t.Bytes(new byte[] { 0x11, 0x04, 0xD0, 0x00, 0x34 }); break;
                }
                string name = c.Name.Length > 128 ? c.Name.Substring(0, 128) : c.Name;
                t.BVarChar(name);
            }
            foreach (var r in rows)
            {
                t.Byte(0xD1);
                for (int i = 0; i < n; i++) Value(t, cols[i], r[i]);
            }
            return rows.Count;
        }

        static bool FromDeclared(string decl, Column c)
        {
            if (string.IsNullOrEmpty(decl)) return false;
            string d = decl.ToLowerInvariant();
            if (d.StartsWith("bigint")) c.Kind = Kind.BigInt;
            else if (d.StartsWith("int") || d.StartsWith("smallint") || d.StartsWith("tinyint") || d == "integer") c.Kind = Kind.Int;
            else if (d.StartsWith("bit")) c.Kind = Kind.Bit;
            else if (d.StartsWith("decimal") || d.StartsWith("numeric") || d.StartsWith("money") || d.StartsWith("smallmoney"))
            {
                c.Kind = Kind.Decimal;
                // money and smallmoney become decimal(19,4) here, while SQL Server sends them with
                // the MONEYN type.
                if (d.StartsWith("money") || d.StartsWith("smallmoney")) { c.Precision = 19; c.Scale = 4; }
                int open = d.IndexOf('(');
                if (open > 0)
                {
                    var parts = d.Substring(open + 1).TrimEnd(')', ' ').Split(',');
                    int.TryParse(parts[0].Trim(), out c.Precision);
                    if (parts.Length > 1) int.TryParse(parts[1].Trim(), out c.Scale);
                }
                // Precision is capped at 28 here, while SQL Server allows decimal and numeric
                // precision up to 38.
                if (c.Precision < 1 || c.Precision > 28) c.Precision = 28;
            }
            else if (d.StartsWith("float") || d.StartsWith("real") || d.StartsWith("double")) c.Kind = Kind.Float;
            else if (d.StartsWith("datetime") || d.StartsWith("date") || d.StartsWith("smalldatetime")) c.Kind = Kind.DateTime;
            else c.Kind = Kind.NVarChar;
            return true;
        }

        static void FromValues(List<object[]> rows, int i, Column c)
        {
            bool any = false, allInt = true, allNum = true, fitsInt = true, allDec = true;
            foreach (var r in rows)
            {
                object v = r[i];
                if (v == null) continue;
                any = true;
                if (v is long || v is int || v is short || v is byte || v is bool)
                {
                    long l = Convert.ToInt64(v);
                    if (l < int.MinValue || l > int.MaxValue) fitsInt = false;
                    continue;
                }
                allInt = false;
                if (v is decimal) continue;
                allDec = false;
                if (v is double || v is float) continue;
                allNum = false;
            }
            if (!any) c.Kind = Kind.NVarChar;
            else if (allInt) c.Kind = fitsInt ? Kind.Int : Kind.BigInt;
            else if (allDec && allNum) { c.Kind = Kind.Decimal; c.Precision = 28; c.Scale = MaxScale(rows, i); }
            else if (allNum) c.Kind = Kind.Float;
            else c.Kind = Kind.NVarChar;
        }

        static int MaxScale(List<object[]> rows, int i)
        {
            int s = 0;
            foreach (var r in rows)
                if (r[i] is decimal d) s = Math.Max(s, (decimal.GetBits(d)[3] >> 16) & 0xFF);
            return Math.Min(s, 10);
        }

        static string Text(object v)
        {
            if (v is byte[] b) return Encoding.UTF8.GetString(b);
            if (v is double d) return d.ToString("R", CultureInfo.InvariantCulture);
            if (v is DateTime dt) return dt.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);
            return Convert.ToString(v, CultureInfo.InvariantCulture);
        }

        static void Value(TokenWriter t, Column c, object v)
        {
            if (v is string s && c.Kind != Kind.NVarChar)
            {
                // a text value in a typed column: convert as SQL Server would, or fail the statement
                if (s.Trim() == "") v = c.Kind == Kind.DateTime ? (object)new DateTime(1900, 1, 1) : 0;
                else if (c.Kind == Kind.DateTime) v = DateTime.Parse(s, CultureInfo.InvariantCulture);
                else v = decimal.Parse(s, NumberStyles.Float, CultureInfo.InvariantCulture);
            }
            switch (c.Kind)
            {
                case Kind.Int:
                    if (v == null) t.Byte(0); else { t.Byte(4); t.Int(Convert.ToInt32(v is double dd ? Math.Truncate(dd) : v, CultureInfo.InvariantCulture)); }
                    break;
                case Kind.BigInt:
                    if (v == null) t.Byte(0); else { t.Byte(8); t.Long(Convert.ToInt64(v is double dd ? Math.Truncate(dd) : v, CultureInfo.InvariantCulture)); }
                    break;
                case Kind.Bit:
                    if (v == null) t.Byte(0); else { t.Byte(1); t.Byte(Convert.ToDecimal(v, CultureInfo.InvariantCulture) != 0 ? 1 : 0); }
                    break;
                case Kind.Float:
                    if (v == null) t.Byte(0); else { t.Byte(8); t.Bytes(BitConverter.GetBytes(Convert.ToDouble(v, CultureInfo.InvariantCulture))); }
                    break;
                case Kind.DateTime:
                    if (v == null) t.Byte(0);
                    else
                    {
                        DateTime d = v is DateTime x ? x : DateTime.FromOADate(Convert.ToDouble(v, CultureInfo.InvariantCulture));
                        var baseDay = new DateTime(1900, 1, 1);
                        int days = (int)Math.Floor((d - baseDay).TotalDays);
                        uint ticks = (uint)Math.Round((d - baseDay.AddDays(days)).TotalMilliseconds * 0.3);
                        t.Byte(8); t.Int(days); t.Bytes(BitConverter.GetBytes(ticks));
                    }
                    break;
                case Kind.Decimal:
                    if (v == null) { t.Byte(0); break; }
                    {
                        decimal m = Math.Round(Convert.ToDecimal(v, CultureInfo.InvariantCulture), c.Scale, MidpointRounding.AwayFromZero);
                        for (int k = 0; k < c.Scale; k++) m *= 10;
                        m = decimal.Truncate(m);
                        int[] bits = decimal.GetBits(m);
                        t.Byte(17); t.Byte(m < 0 ? 0 : 1);
                        t.Int(bits[0]); t.Int(bits[1]); t.Int(bits[2]); t.Int(0);
                    }
                    break;
                default:
                    if (c.Long)
                    {
                        if (v == null) { t.Long(-1); break; }
                        byte[] b = Encoding.Unicode.GetBytes(Text(v));
                        t.Long(b.Length);
                        if (b.Length > 0) { t.Int(b.Length); t.Bytes(b); }
                        t.Int(0);
                    }
                    else if (v == null) t.UShort(0xFFFF);
                    else { byte[] b = Encoding.Unicode.GetBytes(Text(v)); t.UShort(b.Length); t.Bytes(b); }
                    break;
            }
        }
    }
}
