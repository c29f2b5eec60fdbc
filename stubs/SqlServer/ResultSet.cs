// Stand-in for Microsoft SQL Server (SQL Server can't be installed here): it speaks just enough
// TDS for the program's SqlClient. This file reads a SQLite result and picks each column's SQL
// Server type: from the column's declared type when there is one, else from the values.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;
using Mono.Data.Sqlite;

namespace SqlServerStub
{
    static class ResultSet
    {
        static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

        public static Column[] Read(SqliteDataReader rd, bool schemaOnly, out List<object[]> rows)
        {
            int n = rd.FieldCount;
            var decl = new string[n];
            for (int i = 0; i < n; i++) { try { decl[i] = (rd.GetDataTypeName(i) ?? "").ToLowerInvariant(); } catch { decl[i] = ""; } }
            rows = new List<object[]>();
            while (!schemaOnly && rd.Read())
            {
                var row = new object[n];
                for (int i = 0; i < n; i++) row[i] = Raw(rd, i, decl[i]);
                rows.Add(row);
            }
            var cols = new Column[n];
            for (int i = 0; i < n; i++) cols[i] = Type(rd.GetName(i), decl[i], rows, i);
            return cols;
        }

        /// <summary>The stored value as long, double, string or byte[] (Mono.Data.Sqlite's typed getters
        /// check the storage class, so try the one the declared type suggests first).</summary>
        static object Raw(SqliteDataReader rd, int i, string decl)
        {
            if (rd.IsDBNull(i)) return null;
            if (decl.Length == 0) return rd.GetValue(i);
            Func<object> L = () => rd.GetInt64(i), D = () => rd.GetDouble(i), S = () => rd.GetString(i);
            var order = decl.Contains("int") || decl == "bit" ? new[] { L, D, S }
                      : Regex.IsMatch(decl, "money|dec|num|float|real|doub") ? new[] { D, S }
                      : new[] { S, L, D };
            foreach (var get in order) { try { return get(); } catch (InvalidCastException) { } }
            return rd.GetValue(i);
        }

        static Column Type(string name, string decl, List<object[]> rows, int i)
        {
            var c = new Column { Name = name };
            var len = Regex.Match(decl, @"\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\)");
            if (decl.Contains("bigint") && Convert(rows, i, ToLong)) c.Kind = ColKind.BigInt;
            else if (decl.Contains("int") && Convert(rows, i, ToLong)) c.Kind = FitsInt(rows, i) ? ColKind.Int : ColKind.BigInt;
            else if ((decl.StartsWith("bit") || decl.StartsWith("bool")) && Convert(rows, i, ToBool)) c.Kind = ColKind.Bit;
            else if (Regex.IsMatch(decl, "money|decimal|numeric") && Convert(rows, i, ToDecimal))
            {
                c.Kind = ColKind.Decimal;
                if (decl.Contains("money")) { c.Precision = 19; c.Scale = 4; }
                else if (len.Success) { c.Precision = byte.Parse(len.Groups[1].Value); c.Scale = len.Groups[2].Success ? byte.Parse(len.Groups[2].Value) : (byte)0; }
                int digits = rows.Select(r => r[i] == null ? 0 : decimal.Truncate(Math.Abs((decimal)r[i])).ToString(Inv).TrimStart('0').Length).DefaultIfEmpty(0).Max();
                if (digits + c.Scale > c.Precision) c.Precision = (byte)Math.Min(38, digits + c.Scale);
            }
            else if (Regex.IsMatch(decl, "float|real|doub") && Convert(rows, i, ToDouble)) c.Kind = ColKind.Float;
            else if ((decl.Contains("date") || decl.Contains("time")) && Convert(rows, i, ToDate)) c.Kind = ColKind.DateTime;
            else if (Regex.IsMatch(decl, "char|text|clob") && Convert(rows, i, ToStr)) c.Kind = StringKind(rows, i);
            else
            {
                // no usable declared type: decide from the values themselves
                var vals = rows.Select(r => r[i]).Where(v => v != null).ToList();
                if (vals.Count == 0) c.Kind = ColKind.Null;
                else if (vals.All(v => v is long)) c.Kind = FitsInt(rows, i) ? ColKind.Int : ColKind.BigInt;
                else if (vals.All(v => v is long || v is double) && Convert(rows, i, ToDouble)) c.Kind = ColKind.Float;
                else { Convert(rows, i, ToStr); c.Kind = StringKind(rows, i); }
            }
            return c;
        }

        static bool FitsInt(List<object[]> rows, int i) => rows.All(r => r[i] == null || ((long)r[i] >= int.MinValue && (long)r[i] <= int.MaxValue));
        static ColKind StringKind(List<object[]> rows, int i) => rows.Any(r => r[i] is string s && s.Length > 4000) ? ColKind.NVarCharMax : ColKind.NVarChar;

        /// <summary>Converts column i of every row, or leaves all untouched if one value doesn't convert.</summary>
        static bool Convert(List<object[]> rows, int i, Func<object, object> f)
        {
            var converted = new object[rows.Count];
            try { for (int k = 0; k < rows.Count; k++) converted[k] = rows[k][i] == null ? null : f(rows[k][i]); }
            catch (Exception) { return false; }
            for (int k = 0; k < rows.Count; k++) rows[k][i] = converted[k];
            return true;
        }

        static object ToLong(object v) => v is long l ? l
            : v is double d && d == Math.Floor(d) && Math.Abs(d) < 9e18 ? (long)d
            : v is string s ? long.Parse(s.Trim(), Inv) : throw new FormatException();

        static object ToBool(object v) => v is long l ? l != 0 : v is double d ? d != 0
            : v is string s && (s == "1" || s.Equals("true", StringComparison.OrdinalIgnoreCase)) ? true
            : v is string z && (z == "0" || z.Equals("false", StringComparison.OrdinalIgnoreCase)) ? (object)false : throw new FormatException();

        static object ToDecimal(object v) => v is long l ? (decimal)l : v is double d ? (decimal)d
            : v is string s ? decimal.Parse(s.Trim(), NumberStyles.Float, Inv) : throw new FormatException();

        static object ToDouble(object v) => v is long l ? (double)l : v is double d ? d
            : v is string s ? double.Parse(s.Trim(), NumberStyles.Float, Inv) : throw new FormatException();

        static object ToStr(object v) => v is string s ? s : v is long l ? l.ToString(Inv)
            : v is double d ? d.ToString("R", Inv) : v is byte[] b ? System.Convert.ToBase64String(b) : v.ToString();

        static readonly string[] DateFormats =
            { "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy/M/d", "yyyy/M/d H:mm:ss", "yyyyMMdd" };

        static object ToDate(object v)
        {
            if (!(v is string s)) throw new FormatException();
            s = s.Trim();
            if (DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.None, out var d)) return d;
            return DateTime.Parse(s, Inv);
        }

        /// <summary>How the stand-in stores a date: 'yyyy-MM-dd' at midnight, else with the time, so text
        /// comparison with date literals ('2024-01-31') orders like SQL Server's datetime comparison.</summary>
        public static string DateText(DateTime t) =>
            t.TimeOfDay == TimeSpan.Zero ? t.ToString("yyyy-MM-dd", Inv)
            : t.Millisecond == 0 ? t.ToString("yyyy-MM-dd HH:mm:ss", Inv) : t.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv);
    }
}
