// Stand-in for the online booking SQL Server: a small TDS 7.4 server on 127.0.0.1 (no encryption) that hands each SQL batch to SQLite.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using Mono.Data.Sqlite;

namespace OnlineSqlServer
{
    enum ColKind { Int, BigInt, Bit, Float, DateTime, Text }

    class Program
    {
        const int PacketSize = 4096;
        static SqliteConnection db;
        static readonly object dbLock = new object();

        // Usage: OnlineSqlServer <port, 0 for any free one> <SQLite database file>
        static int Main(string[] args)
        {
            int port = args.Length > 0 ? int.Parse(args[0]) : 1433;
            string dbPath = args.Length > 1 ? args[1] : "OnlineApps.db";
            db = new SqliteConnection("Data Source=" + dbPath);
            db.Open();
            string schema = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OnlineSchema.sql"));
            schema = Regex.Replace(schema, "^--.*$", "", RegexOptions.Multiline);
            foreach (string statement in TranslateTypes(schema).Split(';'))
                if (statement.Trim().Length > 0) Execute(statement);
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine("LISTENING " + ((IPEndPoint)listener.LocalEndpoint).Port);
            Console.Out.Flush();
            while (true)
            {
                TcpClient client = listener.AcceptTcpClient();
                var t = new Thread(() => Serve(client)) { IsBackground = true };
                t.Start();
            }
        }

        static void Execute(string sql)
        {
            using (var cmd = new SqliteCommand(sql, db)) cmd.ExecuteNonQuery();
        }

        // SQL Server column types become names SQLite stores by affinity but Mono.Data.Sqlite does not convert on read.
        static string TranslateTypes(string sql)
        {
            return Regex.Replace(sql, @"\b(int|bit|datetime|money|float|nvarchar|ntext)\b", "tds_$1", RegexOptions.IgnoreCase);
        }

        static void Serve(TcpClient client)
        {
            try
            {
                using (client)
                {
                    NetworkStream stream = client.GetStream();
                    while (true)
                    {
                        byte type;
                        byte[] message = ReadMessage(stream, out type);
                        if (message == null) return;
                        var reply = new MemoryStream();
                        switch (type)
                        {
                            case 0x12: PreLoginReply(reply); break;
                            case 0x10: LoginReply(reply); break;
                            case 0x01: BatchReply(reply, message); break;
                            case 0x06: Done(reply, 0x0020, 0, 0); break;
                            default: Error(reply, "Request type " + type + " is not served by this stand-in."); break;
                        }
                        Send(stream, reply.ToArray());
                    }
                }
            }
            catch (IOException) { }
            catch (SocketException) { }
        }

        static byte[] ReadMessage(Stream s, out byte type)
        {
            var body = new MemoryStream();
            type = 0;
            while (true)
            {
                byte[] header = ReadExact(s, 8);
                if (header == null) return null;
                type = header[0];
                int length = (header[2] << 8) | header[3];
                byte[] data = ReadExact(s, length - 8);
                if (data == null) return null;
                body.Write(data, 0, data.Length);
                if ((header[1] & 0x01) != 0) return body.ToArray();
            }
        }

        static byte[] ReadExact(Stream s, int count)
        {
            var buffer = new byte[count];
            int read = 0;
            while (read < count)
            {
                int n = s.Read(buffer, read, count - read);
                if (n <= 0) return null;
                read += n;
            }
            return buffer;
        }

        static void Send(Stream s, byte[] payload)
        {
            int offset = 0;
            byte packetId = 1;
            do
            {
                int chunk = Math.Min(PacketSize - 8, payload.Length - offset);
                bool last = offset + chunk >= payload.Length;
                var packet = new byte[chunk + 8];
                packet[0] = 0x04;
                packet[1] = (byte)(last ? 0x01 : 0x00);
                packet[2] = (byte)((chunk + 8) >> 8);
                packet[3] = (byte)((chunk + 8) & 0xFF);
                packet[6] = packetId++;
                Array.Copy(payload, offset, packet, 8, chunk);
                s.Write(packet, 0, packet.Length);
                offset += chunk;
            } while (offset < payload.Length);
            s.Flush();
        }

        static void PreLoginReply(MemoryStream r)
        {
            // VERSION, ENCRYPTION = NOT_SUP, INSTOPT, THREADID, MARS, terminator
            byte[][] data = { new byte[] { 11, 0, 0, 0, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[] { 0, 0, 0, 0 }, new byte[] { 0 } };
            int offset = data.Length * 5 + 1;
            for (int i = 0; i < data.Length; i++)
            {
                r.WriteByte((byte)i);
                r.WriteByte((byte)(offset >> 8)); r.WriteByte((byte)offset);
                r.WriteByte(0); r.WriteByte((byte)data[i].Length);
                offset += data[i].Length;
            }
            r.WriteByte(0xFF);
            foreach (byte[] d in data) r.Write(d, 0, d.Length);
        }

        static void LoginReply(MemoryStream r)
        {
            EnvChange(r, 1, "OnlineApps", "master");
            var collation = new MemoryStream();
            collation.WriteByte(7); collation.WriteByte(5);
            collation.Write(new byte[] { 0x09, 0x04, 0xD0, 0x00, 0x34 }, 0, 5);
            collation.WriteByte(0);
            r.WriteByte(0xE3); WriteUShort(r, (int)collation.Length); collation.WriteTo(r);
            var ack = new MemoryStream();
            ack.WriteByte(1);
            ack.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 }, 0, 4);
            WriteBVarChar(ack, "OnlineSqlServer");
            ack.Write(new byte[] { 11, 0, 0, 0 }, 0, 4);
            r.WriteByte(0xAD); WriteUShort(r, (int)ack.Length); ack.WriteTo(r);
            EnvChange(r, 4, PacketSize.ToString(), PacketSize.ToString());
            Done(r, 0, 0, 0);
        }

        static void EnvChange(MemoryStream r, byte type, string newValue, string oldValue)
        {
            var e = new MemoryStream();
            e.WriteByte(type);
            WriteBVarChar(e, newValue);
            WriteBVarChar(e, oldValue);
            r.WriteByte(0xE3); WriteUShort(r, (int)e.Length); e.WriteTo(r);
        }

        static void BatchReply(MemoryStream r, byte[] message)
        {
            int headers = BitConverter.ToInt32(message, 0);
            string sql = Encoding.Unicode.GetString(message, headers, message.Length - headers).Trim();
            try
            {
                if (sql.StartsWith("SET ", StringComparison.OrdinalIgnoreCase)) { Done(r, 0, 0, 0); return; }
                lock (dbLock)
                {
                    using (var cmd = new SqliteCommand(sql, db))
                    using (SqliteDataReader reader = cmd.ExecuteReader())
                    {
                        if (reader.FieldCount == 0)
                        {
                            reader.Close();
                            Done(r, 0x0010, 0xC3, reader.RecordsAffected < 0 ? 0 : reader.RecordsAffected);
                            return;
                        }
                        var rows = new List<object[]>();
                        while (reader.Read())
                        {
                            var values = new object[reader.FieldCount];
                            reader.GetValues(values);
                            rows.Add(values);
                        }
                        var kinds = new ColKind[reader.FieldCount];
                        for (int i = 0; i < kinds.Length; i++) kinds[i] = KindOf(reader.GetDataTypeName(i), rows, i);
                        ColMetadata(r, reader, kinds);
                        foreach (object[] row in rows)
                        {
                            r.WriteByte(0xD1);
                            for (int i = 0; i < kinds.Length; i++) WriteValue(r, kinds[i], row[i]);
                        }
                        Done(r, 0x0010, 0xC1, rows.Count);
                    }
                }
            }
            catch (Exception ex)
            {
                r.SetLength(0);
                Error(r, ex.Message);
            }
        }

        static ColKind KindOf(string declared, List<object[]> rows, int column)
        {
            string d = (declared ?? "").ToLowerInvariant();
            if (d.Contains("bit")) return ColKind.Bit;
            if (d.Contains("datetime")) return ColKind.DateTime;
            if (d.Contains("money") || d.Contains("float")) return ColKind.Float;
            if (d.Contains("int")) return ColKind.Int;
            if (d.Contains("char") || d.Contains("text")) return ColKind.Text;
            foreach (object[] row in rows)
            {
                object v = row[column];
                if (v is long || v is int) return ColKind.BigInt;
                if (v is double) return ColKind.Float;
                if (v != null && !(v is DBNull)) return ColKind.Text;
            }
            return ColKind.Text;
        }

        static void ColMetadata(MemoryStream r, SqliteDataReader reader, ColKind[] kinds)
        {
            r.WriteByte(0x81);
            WriteUShort(r, kinds.Length);
            for (int i = 0; i < kinds.Length; i++)
            {
                r.Write(new byte[] { 0, 0, 0, 0, 0x01, 0x00 }, 0, 6);   // user type, flags: nullable
                switch (kinds[i])
                {
                    case ColKind.Int: r.WriteByte(0x26); r.WriteByte(4); break;
                    case ColKind.BigInt: r.WriteByte(0x26); r.WriteByte(8); break;
                    case ColKind.Bit: r.WriteByte(0x68); r.WriteByte(1); break;
                    case ColKind.Float: r.WriteByte(0x6D); r.WriteByte(8); break;
                    case ColKind.DateTime: r.WriteByte(0x6F); r.WriteByte(8); break;
                    default:
                        r.WriteByte(0xE7); WriteUShort(r, 0xFFFF);   // nvarchar(max)
                        r.Write(new byte[] { 0x09, 0x04, 0xD0, 0x00, 0x34 }, 0, 5);
                        break;
                }
                WriteBVarChar(r, reader.GetName(i));
            }
        }

        static readonly CultureInfo US = new CultureInfo("en-US");

        static void WriteValue(MemoryStream r, ColKind kind, object v)
        {
            bool isNull = v == null || v is DBNull;
            switch (kind)
            {
                case ColKind.Int:
                case ColKind.BigInt:
                    long n;
                    if (isNull || !TryNumber(v, out n)) { r.WriteByte(0); return; }
                    if (kind == ColKind.Int) { r.WriteByte(4); r.Write(BitConverter.GetBytes((int)n), 0, 4); }
                    else { r.WriteByte(8); r.Write(BitConverter.GetBytes(n), 0, 8); }
                    return;
                case ColKind.Bit:
                    if (isNull) { r.WriteByte(0); return; }
                    string s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim().ToLowerInvariant();
                    r.WriteByte(1); r.WriteByte((byte)(s == "true" || (s != "false" && s != "0" && s != "" && s != "0.0") ? 1 : 0));
                    return;
                case ColKind.Float:
                    double f;
                    if (isNull || !double.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), NumberStyles.Any, CultureInfo.InvariantCulture, out f)) { r.WriteByte(0); return; }
                    r.WriteByte(8); r.Write(BitConverter.GetBytes(f), 0, 8);
                    return;
                case ColKind.DateTime:
                    DateTime when;
                    if (isNull || !TryDate(v, out when)) { r.WriteByte(0); return; }
                    r.WriteByte(8);
                    r.Write(BitConverter.GetBytes((int)(when.Date - new DateTime(1900, 1, 1)).TotalDays), 0, 4);
                    r.Write(BitConverter.GetBytes((uint)Math.Round(when.TimeOfDay.TotalMilliseconds * 0.3)), 0, 4);
                    return;
                default:
                    if (isNull) { r.Write(BitConverter.GetBytes(ulong.MaxValue), 0, 8); return; }
                    byte[] text = Encoding.Unicode.GetBytes(v is DateTime ? ((DateTime)v).ToString(US) : Convert.ToString(v, CultureInfo.InvariantCulture));
                    r.Write(BitConverter.GetBytes((ulong)text.Length), 0, 8);
                    if (text.Length > 0) { r.Write(BitConverter.GetBytes(text.Length), 0, 4); r.Write(text, 0, text.Length); }
                    r.Write(BitConverter.GetBytes(0), 0, 4);
                    return;
            }
        }

        static bool TryNumber(object v, out long n)
        {
            double d;
            n = 0;
            if (v is bool) { n = (bool)v ? 1 : 0; return true; }
            string s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim();
            if (s.Equals("true", StringComparison.OrdinalIgnoreCase)) { n = 1; return true; }
            if (s.Equals("false", StringComparison.OrdinalIgnoreCase)) return true;
            if (!double.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, out d)) return false;
            n = (long)Math.Round(d);
            return true;
        }

        // Dates arrive as text in the client's format (US month/day order) or as SQLite date text.
        static bool TryDate(object v, out DateTime when)
        {
            if (v is DateTime) { when = (DateTime)v; return true; }
            string s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim();
            return DateTime.TryParse(s, US, DateTimeStyles.AllowWhiteSpaces, out when)
                || DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, out when);
        }

        static void Done(MemoryStream r, int status, int command, long count)
        {
            r.WriteByte(0xFD);
            WriteUShort(r, status);
            WriteUShort(r, command);
            r.Write(BitConverter.GetBytes(count), 0, 8);
        }

        static void Error(MemoryStream r, string message)
        {
            var e = new MemoryStream();
            e.Write(BitConverter.GetBytes(50000), 0, 4);
            e.WriteByte(1); e.WriteByte(16);
            WriteUShort(e, message.Length);
            byte[] text = Encoding.Unicode.GetBytes(message);
            e.Write(text, 0, text.Length);
            WriteBVarChar(e, "OnlineSqlServer");
            WriteBVarChar(e, "");
            e.Write(BitConverter.GetBytes(1), 0, 4);
            r.WriteByte(0xAA); WriteUShort(r, (int)e.Length); e.WriteTo(r);
            Done(r, 0x0002, 0, 0);
        }

        static void WriteUShort(Stream s, int value)
        {
            s.WriteByte((byte)(value & 0xFF));
            s.WriteByte((byte)((value >> 8) & 0xFF));
        }

        static void WriteBVarChar(Stream s, string value)
        {
            s.WriteByte((byte)value.Length);
            byte[] text = Encoding.Unicode.GetBytes(value);
            s.Write(text, 0, text.Length);
        }
    }
}
