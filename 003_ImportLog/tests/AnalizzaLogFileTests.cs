using System;
using System.Collections.Generic;
using System.Data.SQLite;
using System.IO;
using System.Reflection;
using System.Runtime.Serialization;
using CommonLibrary;
using CommonLibrary.ITAssetTool.DataType;
using Xunit;

namespace ImportLog.Tests
{
    // AnalizzaLogFile, behind Main's wall (the passphrase routine): the Database is made without its constructor
    // (which runs the routine) and given only what that constructor would set, a connection to a SQLite file of the test's own.
    public class AnalizzaLogFileTests : IDisposable
    {
        private const string LogKey = "YOUR_LOG_FILE_KEY_PLACEHOLDER"; // the key AnalizzaLogFile decrypts with
        private static readonly Type Module1 = Type.GetType("ImportLog.Module1, ImportLog", true);
        private readonly string dir = Path.Combine(Path.GetTempPath(), "importlog-" + Guid.NewGuid().ToString("N"));
        private readonly SQLiteConnection conn;
        private readonly string connString;

        public AnalizzaLogFileTests()
        {
            Directory.CreateDirectory(dir);
            connString = "Data Source=" + Path.Combine(dir, "test.db");
            conn = new SQLiteConnection(connString);
            conn.Open();
            using (var cmd = new SQLiteCommand(SyslogTable, conn)) cmd.ExecuteNonQuery();
            var db = (Database)FormatterServices.GetUninitializedObject(typeof(Database));
            typeof(Database).GetField("Connessione_", BindingFlags.NonPublic | BindingFlags.Instance).SetValue(db, conn);
            Module1.GetField("db", BindingFlags.NonPublic | BindingFlags.Static).SetValue(null, db);
        }

        public void Dispose()
        {
            conn.Dispose();
            try { Directory.Delete(dir, true); } catch (IOException) { }
        }

        private const string SyslogTable = "CREATE TABLE Syslog (Source TEXT, Facility TEXT, Level TEXT, Priority TEXT, Message TEXT, DatePC INTEGER)";

        private int Analyse(params string[] lines)
        {
            var aes = new AES_Encryptor();
            var csv = Path.Combine(dir, "log001218122026.csv");
            File.WriteAllLines(csv, Array.ConvertAll(lines, l => aes.AES_Encrypt(l, LogKey)));
            var hosts = new List<TabVar> { new TabVar("1", "Hosts", "7", "10.0.0.5") };
            var rules = new List<SyslogConfig> { new SyslogConfig("3", "disk failures", "7", "1", "disk \\w+ failed", "", "0", "0") };
            return Convert.ToInt32(Module1.GetMethod("AnalizzaLogFile").Invoke(null, new object[] { csv, hosts, rules }));
        }

        private List<string> Stored()
        {
            var rows = new List<string>();
            using (var c = new SQLiteConnection(connString))
            using (var cmd = new SQLiteCommand("SELECT Source, Message FROM Syslog", c))
            {
                c.Open();
                using (var r = cmd.ExecuteReader())
                    while (r.Read()) rows.Add(r.GetString(0) + " " + r.GetString(1));
            }
            return rows;
        }

        [Fact]
        public void StoresTheMatchingLineAndSkipsTheOther()
        {
            var n = Analyse("10.0.0.5,2026-12-18 10:00:00,err,disk sda failed, retrying",
                            "10.0.0.5,2026-12-18 10:01:00,info,link up");
            Assert.Equal(1, n);
            Assert.Equal(new[] { "10.0.0.5 disk sda failed, retrying" }, Stored());
        }

        [Fact]
        public void SkipsALineFromAnUnknownHost()
        {
            Assert.Equal(0, Analyse("10.0.0.9,2026-12-18 10:00:00,err,disk sda failed"));
            Assert.Empty(Stored());
        }

        [Fact]
        public void LogsAndSkipsAMalformedLine()
        {
            Logger.SetLogLevel(1);
            var n = Analyse("10.0.0.5,no date,err,disk sdb failed",
                            "10.0.0.5,2026-12-18 10:02:00,err,disk sdc failed");
            Assert.Equal(1, n);
            Assert.Equal(new[] { "10.0.0.5 disk sdc failed" }, Stored());
            var log = Path.Combine(Environment.CurrentDirectory, string.Format("Log_{0:yyyy_MM_dd}.txt", DateTime.Now));
            using (var s = new StreamReader(new FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)))
                Assert.Contains("Errore in analisi", s.ReadToEnd());
        }
    }
}
