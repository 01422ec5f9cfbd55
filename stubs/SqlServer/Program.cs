// Stand-in for SQL Server, which cannot be had here: a small server that speaks the TDS protocol
// to System.Data.SqlClient on 127.0.0.1 and runs each statement on SQLite (Microsoft.Data.Sqlite),
// translating only the T-SQL forms that Entertainment Manager sends.
// Usage: SqlServer <port> <database file> [<schema script run when the file is new>]
using System.Globalization;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

static class Program
{
    static SqliteConnection con;
    static readonly object oLock = new object();
    static readonly byte[] arrCollation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };
    static readonly string[] arrDateFormats = { "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd", "MM-dd-yyyy", "MM-dd-yyyy HH:mm:ss", "dd MMM yyyy", "MM/dd/yyyy HH:mm:ss", "MM/dd/yyyy", "dd/MM/yyyy" };

    static int Main(string[] args)
    {
        bool bNew = !File.Exists(args[1]);
        con = new SqliteConnection("Data Source=" + args[1]);
        con.Open();
        con.CreateFunction("SOUNDEX", (string s) => Soundex(s));
        con.CreateFunction("TSQL_CONVERT", (object o, long iStyle) => ConvertStyle(o, iStyle));
        con.CreateFunction("TSQL_DATETIME", (object o) => o is string s && ParseDate(s, out var d) ? FormatDate(d) : o);
        if (bNew && args.Length > 2) RunSchema(File.ReadAllText(args[2]));
        var oListener = new TcpListener(IPAddress.Loopback, int.Parse(args[0]));
        oListener.Start();
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" + args[0]);
        while (true)
        {
            TcpClient oClient = oListener.AcceptTcpClient();
            new Thread(() => Serve(oClient)) { IsBackground = true }.Start();
        }
    }

    // ---- T-SQL to SQLite ----

    static void RunSchema(string sScript)
    {
        foreach (string sBatch in Regex.Split(sScript, @"^\s*GO\s*$", RegexOptions.Multiline | RegexOptions.IgnoreCase))
        {
            if (sBatch.Trim().Length == 0) continue;
            string sSQL = Regex.Replace(sBatch, "--[^\n]*", "");
            foreach (string sStatement in SplitStatements(Translate(sSQL)))
                using (var cmd = new SqliteCommand(sStatement, con)) cmd.ExecuteNonQuery();
            // SQL Server keeps dates as dates whatever text they were given in; here they are
            // kept as ISO text, so the text of a datetime column is made ISO as it is written.
            Match m = Regex.Match(sSQL, @"CREATE\s+TABLE\s+(\w+)", RegexOptions.IgnoreCase);
            if (!m.Success) continue;
            foreach (Match c in Regex.Matches(sSQL, @"[(,]\s*(\w+)\s+datetime\b", RegexOptions.IgnoreCase))
            {
                string sTable = m.Groups[1].Value, sColumn = c.Groups[1].Value;
                foreach (string sEvent in new[] { "INSERT", "UPDATE OF " + sColumn })
                    using (var cmd = new SqliteCommand("CREATE TRIGGER " + sTable + "_" + sColumn + "_" + sEvent.Length + " AFTER " + sEvent + " ON " + sTable +
                        " BEGIN UPDATE " + sTable + " SET " + sColumn + " = TSQL_DATETIME(" + sColumn + ") WHERE rowid = NEW.rowid; END", con)) cmd.ExecuteNonQuery();
            }
        }
    }

    static string Translate(string sSQL)
    {
        // Text compares without regard to case, as SQL Server's default collation does.
        sSQL = Regex.Replace(sSQL, @"\bint\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase);
        // The length in nvarchar(n) is dropped and SQLite does not limit text length, so over-long
        // text is stored whole, where SQL Server rejects it with a truncation error. NOCASE folds
        // only ASCII letters, unlike SQL Server's case-insensitive collations, which fold accented
        // letters too.
        sSQL = Regex.Replace(sSQL, @"\bnvarchar\s*\(\s*(\d+|max)\s*\)", "NVARCHAR COLLATE NOCASE", RegexOptions.IgnoreCase);
        // CONVERT to a sized varchar loses its size here, so the result is not cut to that length
        // as SQL Server would cut it.
        sSQL = Regex.Replace(sSQL, @"\bCONVERT\s*\(\s*n?varchar\s*(\(\s*\d+\s*\))?\s*,", "TSQL_CONVERT(", RegexOptions.IgnoreCase);
        // SQLite's datetime gives whole seconds, while GETDATE and CURRENT_TIMESTAMP in SQL Server
        // carry milliseconds.
        sSQL = Regex.Replace(sSQL, @"\b(current_timestamp|GETDATE\s*\(\s*\))", "datetime('now','localtime')", RegexOptions.IgnoreCase);
        // A table that has never had a row has no sqlite_sequence entry, so this gives NULL where
        // SQL Server's IDENT_CURRENT gives the seed.
        sSQL = Regex.Replace(sSQL, @"\bIDENT_CURRENT\s*\(\s*'([^']*)'\s*\)", "(SELECT seq FROM sqlite_sequence WHERE name = '$1')", RegexOptions.IgnoreCase);
        // Always 1, whatever increment the table was declared with; SQL Server returns the
        // declared increment.
        sSQL = Regex.Replace(sSQL, @"\bIDENT_INCR\s*\(\s*'[^']*'\s*\)", "1", RegexOptions.IgnoreCase);
        sSQL = Regex.Replace(sSQL, @"\bdbo\.", "", RegexOptions.IgnoreCase);
        sSQL = Regex.Replace(sSQL, @"\bWHEN\s+'True'", "WHEN 1", RegexOptions.IgnoreCase);
        return Regex.Replace(sSQL, @"\bWHEN\s+'False'", "WHEN 0", RegexOptions.IgnoreCase);
    }

    static List<string> SplitStatements(string sSQL)
    {
        var lst = new List<string>();
        var sb = new StringBuilder();
        bool bQuoted = false;
        foreach (char c in sSQL)
        {
            if (c == '\'') bQuoted = !bQuoted;
            if (c == ';' && !bQuoted) { Add(lst, sb); continue; }
            sb.Append(c);
        }
        Add(lst, sb);
        return lst;
    }

    static void Add(List<string> lst, StringBuilder sb)
    {
        if (sb.ToString().Trim().Length > 0) lst.Add(sb.ToString());
        sb.Clear();
    }

    static string Soundex(string s)
    {
        if (s == null) return null;
        const string sCodes = "01230120022455012623010202";
        var sb = new StringBuilder();
        char cLast = '\0';
        foreach (char ch in s.ToUpperInvariant())
        {
            if (ch < 'A' || ch > 'Z') continue;
            char cCode = sCodes[ch - 'A'];
            if (sb.Length == 0) sb.Append(ch);
            else if (cCode != '0' && cCode != cLast) sb.Append(cCode);
            if (ch != 'H' && ch != 'W') cLast = cCode;
            if (sb.Length == 4) break;
        }
        return sb.Length == 0 ? "" : sb.ToString().PadRight(4, '0');
    }

    static bool ParseDate(string s, out DateTime d)
    {
        return DateTime.TryParseExact(s, arrDateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)
            || DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out d);
    }

    static string FormatDate(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);

    static object ConvertStyle(object o, long iStyle)
    {
        if (o == null || o is DBNull) return null;
        if (!(o is string s) || !ParseDate(s, out var d)) return Convert.ToString(o, CultureInfo.InvariantCulture);
        switch (iStyle)
        {
            case 106: return d.ToString("dd MMM yyyy", CultureInfo.InvariantCulture);
            case 110: return d.ToString("MM-dd-yyyy", CultureInfo.InvariantCulture);
            case 103: return d.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture);
            case 101: return d.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture);
            default: return d.ToString("MMM d yyyy h:mmtt", CultureInfo.InvariantCulture);
        }
    }

    // ---- TDS ----

    static void Serve(TcpClient oClient)
    {
        using (oClient)
        using (NetworkStream oStream = oClient.GetStream())
        {
            try
            {
                while (true)
                {
                    byte iType = ReadMessage(oStream, out byte[] arrData);
                    var oOut = new MemoryStream();
                    switch (iType)
                    {
                        case 0x12: WritePrelogin(oOut); break;
                        // Any login is accepted and no user name or password is checked, unlike
                        // SQL Server.
                        case 0x10: WriteLogin(oOut); break;
                        case 0x01:
                            int iText = SkipHeaders(arrData);
                            RunBatch(Encoding.Unicode.GetString(arrData, iText, arrData.Length - iText), null, oOut, false);
                            break;
                        case 0x03: RunRpc(arrData, oOut); break;
                        case 0x06: WriteDone(oOut, 0xFD, 0x20, 0, 0); break;
                        // Other requests, such as beginning or committing a transaction, are
                        // answered as done but change nothing, so a rollback here undoes no work.
                        default: WriteDone(oOut, 0xFD, 0, 0, 0); break;
                    }
                    SendMessage(oStream, oOut.ToArray());
                }
            }
            catch (EndOfStreamException) { }
            catch (IOException) { }
        }
    }

    static byte ReadMessage(Stream oStream, out byte[] arrData)
    {
        var oData = new MemoryStream();
        byte[] arrHeader = new byte[8];
        while (true)
        {
            ReadExactly(oStream, arrHeader, 8);
            int iLength = (arrHeader[2] << 8 | arrHeader[3]) - 8;
            byte[] arrPacket = new byte[iLength];
            ReadExactly(oStream, arrPacket, iLength);
            oData.Write(arrPacket, 0, iLength);
            // An attention may arrive alone; the end-of-message bit closes every other message.
            if ((arrHeader[1] & 0x01) != 0 || arrHeader[0] == 0x06) break;
        }
        arrData = oData.ToArray();
        return arrHeader[0];
    }

    static void ReadExactly(Stream oStream, byte[] arrBuffer, int iCount)
    {
        int iRead = 0;
        while (iRead < iCount)
        {
            int n = oStream.Read(arrBuffer, iRead, iCount - iRead);
            if (n == 0) throw new EndOfStreamException();
            iRead += n;
        }
    }

    static void SendMessage(Stream oStream, byte[] arrData)
    {
        const int iMax = 4096 - 8;
        int iOffset = 0;
        byte iPacket = 1;
        do
        {
            int n = Math.Min(iMax, arrData.Length - iOffset);
            bool bLast = iOffset + n >= arrData.Length;
            byte[] arrHeader = { 0x04, (byte)(bLast ? 1 : 0), (byte)((n + 8) >> 8), (byte)((n + 8) & 0xFF), 0, 0, iPacket++, 0 };
            oStream.Write(arrHeader, 0, 8);
            oStream.Write(arrData, iOffset, n);
            iOffset += n;
        } while (iOffset < arrData.Length);
        oStream.Flush();
    }

    static int SkipHeaders(byte[] arrData) => arrData.Length >= 4 ? BitConverter.ToInt32(arrData, 0) : 0;

    static void WritePrelogin(MemoryStream o)
    {
        byte[][] arrOptions = { new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[4], new byte[] { 0 } };
        int iOffset = arrOptions.Length * 5 + 1;
        for (int i = 0; i < arrOptions.Length; i++)
        {
            o.WriteByte((byte)i);
            o.WriteByte((byte)(iOffset >> 8)); o.WriteByte((byte)iOffset);
            o.WriteByte(0); o.WriteByte((byte)arrOptions[i].Length);
            iOffset += arrOptions[i].Length;
        }
        o.WriteByte(0xFF);
        foreach (byte[] arrOption in arrOptions) o.Write(arrOption);
    }

    static void WriteLogin(MemoryStream o)
    {
        var t = new MemoryStream();
        t.WriteByte(1); t.Write(new byte[] { 0x74, 0, 0, 4 });
        WriteBVarchar(t, "Microsoft SQL Server"); t.Write(new byte[] { 15, 0, 0x07, 0xD0 });
        WriteToken(o, 0xAD, t.ToArray());
        t = new MemoryStream();
        t.WriteByte(1); WriteBVarchar(t, "EntertainmentManager"); WriteBVarchar(t, "master");
        WriteToken(o, 0xE3, t.ToArray());
        t = new MemoryStream();
        t.WriteByte(7); t.WriteByte(5); t.Write(arrCollation); t.WriteByte(0);
        WriteToken(o, 0xE3, t.ToArray());
        WriteDone(o, 0xFD, 0, 0, 0);
    }

    static void WriteToken(MemoryStream o, byte iToken, byte[] arrBody)
    {
        o.WriteByte(iToken);
        o.Write(BitConverter.GetBytes((ushort)arrBody.Length));
        o.Write(arrBody);
    }

    static void WriteBVarchar(Stream o, string s)
    {
        o.WriteByte((byte)s.Length);
        o.Write(Encoding.Unicode.GetBytes(s));
    }

    static void WriteDone(Stream o, byte iToken, ushort iStatus, ushort iCommand, long iCount)
    {
        o.WriteByte(iToken);
        o.Write(BitConverter.GetBytes(iStatus));
        o.Write(BitConverter.GetBytes(iCommand));
        o.Write(BitConverter.GetBytes(iCount));
    }

    static void WriteError(Stream o, string sMessage)
    {
        var t = new MemoryStream();
        // Every failure is reported as error 50000, severity 16, state 1, with SQLite's message.
        // SQL Server gives each kind of error its own number (2627 for a duplicate key, for
        // instance), so code testing SqlException.Number sees only 50000 here.
        t.Write(BitConverter.GetBytes(50000)); t.WriteByte(1); t.WriteByte(16);
        t.Write(BitConverter.GetBytes((ushort)sMessage.Length)); t.Write(Encoding.Unicode.GetBytes(sMessage));
        WriteBVarchar(t, "127.0.0.1"); WriteBVarchar(t, ""); t.Write(BitConverter.GetBytes(1));
        o.WriteByte(0xAA); o.Write(BitConverter.GetBytes((ushort)t.Length)); o.Write(t.ToArray());
    }

    static void RunRpc(byte[] a, MemoryStream oOut)
    {
        int p = SkipHeaders(a);
        ushort iNameLength = BitConverter.ToUInt16(a, p); p += 2;
        if (iNameLength == 0xFFFF) p += 2; else p += iNameLength * 2;
        p += 2;
        var lstValues = new List<KeyValuePair<string, object>>();
        while (p < a.Length && a[p] != 0x80 && a[p] != 0xFF)
        {
            string sName = Encoding.Unicode.GetString(a, p + 1, a[p] * 2); p += 1 + a[p] * 2;
            p++;
            lstValues.Add(new KeyValuePair<string, object>(sName, ReadValue(a, ref p)));
        }
        // sp_executesql: the statement, the declaration of the parameters, then their values.
        string sSQL = Convert.ToString(lstValues[0].Value);
        RunBatch(sSQL, lstValues.Skip(2).ToList(), oOut, true);
    }

    static object ReadValue(byte[] a, ref int p)
    {
        byte iType = a[p++];
        int iLength;
        switch (iType)
        {
            case 0x26: case 0x68: case 0x6D: case 0x6F: case 0x6E: case 0x24:
                p++; iLength = a[p++];
                return iLength == 0 ? null : FixedValue(iType, a, ref p, iLength);
            case 0x30: return (long)a[p++];
            case 0x32: return (long)a[p++];
            case 0x34: p += 2; return (long)BitConverter.ToInt16(a, p - 2);
            case 0x38: p += 4; return (long)BitConverter.ToInt32(a, p - 4);
            case 0x7F: p += 8; return BitConverter.ToInt64(a, p - 8);
            case 0x3E: p += 8; return BitConverter.ToDouble(a, p - 8);
            case 0x3D: return FixedValue(0x6F, a, ref p, 8);
            case 0x6A: case 0x6C:
                {
                    p += 2; byte iScale = a[p++]; iLength = a[p++];
                    if (iLength == 0) return null;
                    decimal d = 0, dFactor = 1;
                    for (int i = 1; i < iLength; i++) { d += a[p + i] * dFactor; dFactor *= 256; }
                    d /= (decimal)Math.Pow(10, iScale);
                    // Decimal and numeric parameters become double here, losing the exactness SQL
                    // Server keeps.
                    double dValue = (double)(a[p] == 1 ? d : -d); p += iLength;
                    return dValue;
                }
            case 0x28:
                iLength = a[p++];
                if (iLength == 0) return null;
                p += 3; return FormatDate(new DateTime(1, 1, 1).AddDays(a[p - 3] | a[p - 2] << 8 | a[p - 1] << 16));
            case 0x2A:
                {
                    byte iScale = a[p++]; iLength = a[p++];
                    if (iLength == 0) return null;
                    long iTime = 0;
                    for (int i = iLength - 4; i >= 0; i--) iTime = iTime * 256 + a[p + i];
                    int iDays = a[p + iLength - 3] | a[p + iLength - 2] << 8 | a[p + iLength - 1] << 16;
                    p += iLength;
                    return FormatDate(new DateTime(1, 1, 1).AddDays(iDays).AddTicks(iTime * (long)Math.Pow(10, 7 - iScale)));
                }
            case 0xE7: case 0xEF: case 0xA7: case 0xAF: case 0xA5: case 0xAD:
                {
                    ushort iMax = BitConverter.ToUInt16(a, p); p += 2;
                    if (iType != 0xA5 && iType != 0xAD) p += 5;
                    byte[] arrBytes;
                    if (iMax == 0xFFFF)
                    {
                        ulong iTotal = BitConverter.ToUInt64(a, p); p += 8;
                        if (iTotal == ulong.MaxValue) return null;
                        var oChunks = new MemoryStream();
                        for (int iChunk; (iChunk = BitConverter.ToInt32(a, p)) != 0; p += iChunk) { p += 4; oChunks.Write(a, p, iChunk); }
                        p += 4;
                        arrBytes = oChunks.ToArray();
                    }
                    else
                    {
                        ushort iBytes = BitConverter.ToUInt16(a, p); p += 2;
                        if (iBytes == 0xFFFF) return null;
                        arrBytes = a.Skip(p).Take(iBytes).ToArray(); p += iBytes;
                    }
                    if (iType == 0xA5 || iType == 0xAD) return arrBytes;
                    return iType == 0xE7 || iType == 0xEF ? Encoding.Unicode.GetString(arrBytes) : Encoding.Latin1.GetString(arrBytes);
                }
            default: throw new NotSupportedException("Parameter type 0x" + iType.ToString("X2"));
        }
    }

    static object FixedValue(byte iType, byte[] a, ref int p, int iLength)
    {
        int iStart = p;
        p += iLength;
        switch (iType)
        {
            case 0x26: case 0x68:
                return iLength == 1 ? a[iStart] : iLength == 2 ? BitConverter.ToInt16(a, iStart) : iLength == 4 ? BitConverter.ToInt32(a, iStart) : BitConverter.ToInt64(a, iStart);
            case 0x6D: return iLength == 4 ? BitConverter.ToSingle(a, iStart) : BitConverter.ToDouble(a, iStart);
            case 0x6F:
                if (iLength == 4) return FormatDate(new DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(a, iStart)).AddMinutes(BitConverter.ToUInt16(a, iStart + 2)));
                return FormatDate(new DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(a, iStart)).AddMilliseconds(BitConverter.ToUInt32(a, iStart + 4) * 10.0 / 3));
            case 0x24: return new Guid(a.Skip(iStart).Take(16).ToArray()).ToString();
            default: return iLength == 4 ? BitConverter.ToInt32(a, iStart) / 10000.0 : (((long)BitConverter.ToInt32(a, iStart) << 32) | BitConverter.ToUInt32(a, iStart + 4)) / 10000.0;
        }
    }

    static void RunBatch(string sBatch, List<KeyValuePair<string, object>> lstParameters, MemoryStream oOut, bool bRpc)
    {
        byte iDone = bRpc ? (byte)0xFF : (byte)0xFD;
        // One lock runs the batches of all connections one at a time, where SQL Server runs them
        // side by side.
        lock (oLock)
        {
            List<string> lstStatements = SplitStatements(Translate(sBatch));
            try
            {
                foreach (string sStatement in lstStatements)
                {
                    using var cmd = new SqliteCommand(sStatement, con);
                    foreach (var kv in lstParameters ?? new List<KeyValuePair<string, object>>())
                        if (sStatement.Contains(kv.Key, StringComparison.OrdinalIgnoreCase)) cmd.Parameters.AddWithValue(kv.Key, kv.Value ?? DBNull.Value);
                    using SqliteDataReader oReader = cmd.ExecuteReader();
                    bool bLast = sStatement == lstStatements[^1] && !bRpc;
                    ushort iStatus = (ushort)(0x10 | (bLast ? 0 : 1));
                    if (oReader.FieldCount > 0)
                    {
                        long iRows = WriteResults(oReader, oOut);
                        WriteDone(oOut, iDone, iStatus, 0xC1, iRows);
                    }
                    else
                    {
                        while (oReader.NextResult()) { }
                        WriteDone(oOut, iDone, iStatus, 0xC3, Math.Max(oReader.RecordsAffected, 0));
                    }
                }
                if (lstStatements.Count == 0 && !bRpc) WriteDone(oOut, 0xFD, 0, 0, 0);
                if (bRpc)
                {
                    oOut.WriteByte(0x79); oOut.Write(BitConverter.GetBytes(0));
                    WriteDone(oOut, 0xFE, 0, 0xE0, 0);
                }
            }
            catch (Exception ex) when (ex is SqliteException || ex is InvalidOperationException || ex is FormatException)
            {
                WriteError(oOut, ex.Message);
                WriteDone(oOut, bRpc ? (byte)0xFE : (byte)0xFD, 0x02, 0, 0);
            }
        }
    }

    // Each column goes back with the type its declaration gives (int, bit, float, datetime,
    // nvarchar); an expression takes the type of its values.
    static long WriteResults(SqliteDataReader oReader, MemoryStream o)
    {
        var lstRows = new List<object[]>();
        while (oReader.Read())
        {
            object[] arrRow = new object[oReader.FieldCount];
            for (int i = 0; i < arrRow.Length; i++) arrRow[i] = oReader.IsDBNull(i) ? null : oReader.GetValue(i);
            lstRows.Add(arrRow);
        }
        char[] arrTypes = new char[oReader.FieldCount];
        o.WriteByte(0x81);
        o.Write(BitConverter.GetBytes((ushort)arrTypes.Length));
        for (int i = 0; i < arrTypes.Length; i++)
        {
            arrTypes[i] = ColumnType(oReader, i, lstRows);
            o.Write(BitConverter.GetBytes(0)); o.Write(BitConverter.GetBytes((ushort)1));
            switch (arrTypes[i])
            {
                case 'i': o.WriteByte(0x26); o.WriteByte(4); break;
                case 'l': o.WriteByte(0x26); o.WriteByte(8); break;
                case 'b': o.WriteByte(0x68); o.WriteByte(1); break;
                case 'f': o.WriteByte(0x6D); o.WriteByte(8); break;
                case 'd': o.WriteByte(0x6F); o.WriteByte(8); break;
                default: o.WriteByte(0xE7); o.Write(BitConverter.GetBytes((ushort)0xFFFF)); o.Write(arrCollation); break;
            }
            WriteBVarchar(o, oReader.GetName(i));
        }
        foreach (object[] arrRow in lstRows)
        {
            o.WriteByte(0xD1);
            for (int i = 0; i < arrRow.Length; i++) WriteCell(o, arrTypes[i], arrRow[i]);
        }
        return lstRows.Count;
    }

    static char ColumnType(SqliteDataReader oReader, int i, List<object[]> lstRows)
    {
        string sDeclared = "";
        try { sDeclared = oReader.GetDataTypeName(i).ToUpperInvariant(); } catch (Exception) { }
        // An integer column goes back as bigint only when a value does not fit an int.
        char iInteger = lstRows.Any(r => r[i] is long n && (n > int.MaxValue || n < int.MinValue)) ? 'l' : 'i';
        if (sDeclared.Contains("BIGINT")) return 'l';
        if (sDeclared.Contains("INT")) return iInteger;
        if (sDeclared == "BIT") return 'b';
        // Decimal and numeric columns go back as float, so a reader gets double where SQL Server
        // would give decimal.
        if (sDeclared.Contains("FLOAT") || sDeclared.Contains("REAL") || sDeclared.Contains("DECIMAL") || sDeclared.Contains("NUMERIC")) return 'f';
        if (sDeclared.Contains("DATE")) return 'd';
        if (sDeclared.Contains("CHAR") || sDeclared.Contains("TEXT")) return 's';
        object oFirst = lstRows.Select(r => r[i]).FirstOrDefault(v => v != null);
        if (oFirst is long) return iInteger;
        if (oFirst is double) return 'f';
        return 's';
    }

    static void WriteCell(MemoryStream o, char iType, object oValue)
    {
        if (iType == 's')
        {
            if (oValue == null) { o.Write(BitConverter.GetBytes(ulong.MaxValue)); return; }
            byte[] arrText = Encoding.Unicode.GetBytes(Convert.ToString(oValue, CultureInfo.InvariantCulture));
            o.Write(BitConverter.GetBytes((ulong)arrText.Length));
            if (arrText.Length > 0) { o.Write(BitConverter.GetBytes(arrText.Length)); o.Write(arrText); }
            o.Write(BitConverter.GetBytes(0));
            return;
        }
        var c = new MemoryStream();
        try { WriteFixed(c, iType, oValue); } catch (FormatException) { c.SetLength(0); c.WriteByte(0); }
        o.Write(c.ToArray());
    }

    static void WriteFixed(MemoryStream o, char iType, object oValue)
    {
        // Text in a datetime column that does not parse comes back as NULL, while SQL Server would
        // have refused such text when it was written.
        if (oValue == null || (iType == 'd' && !ParseDate(Convert.ToString(oValue, CultureInfo.InvariantCulture), out _))) { o.WriteByte(0); return; }
        switch (iType)
        {
            case 'i': o.WriteByte(4); o.Write(BitConverter.GetBytes(Convert.ToInt32(oValue, CultureInfo.InvariantCulture))); break;
            case 'l': o.WriteByte(8); o.Write(BitConverter.GetBytes(Convert.ToInt64(oValue, CultureInfo.InvariantCulture))); break;
            case 'b': o.WriteByte(1); o.WriteByte(Convert.ToBoolean(Convert.ToInt64(oValue, CultureInfo.InvariantCulture)) ? (byte)1 : (byte)0); break;
            case 'f': o.WriteByte(8); o.Write(BitConverter.GetBytes(Convert.ToDouble(oValue, CultureInfo.InvariantCulture))); break;
            case 'd':
                ParseDate(Convert.ToString(oValue, CultureInfo.InvariantCulture), out DateTime d);
                TimeSpan t = d - new DateTime(1900, 1, 1);
                o.WriteByte(8);
                o.Write(BitConverter.GetBytes(t.Days));
                o.Write(BitConverter.GetBytes((uint)Math.Round((t - TimeSpan.FromDays(t.Days)).TotalMilliseconds * 0.3)));
                break;
        }
    }
}
