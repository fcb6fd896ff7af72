/*
 * Imports syslog records for one alarm rule from per-minute zipped CSV log files into the
 * database. Main first builds a passphrase from literal fragments using cerchio, linea, rombo and
 * decypher, and uses it to decrypt the stored key. It then loads host and regex configuration and
 * walks every minute from the requested start instant through today, handing each extracted CSV to
 * AnalizzaLogFile. Shared static state (db, dbpw, config, Key, Is_MSSQL) must be set up in Main
 * before AnalizzaLogFile or VerificaKey use it. VerificaKey separately asks a remote service
 * whether a mail's activation is still valid.
 */
using System;
using System.Collections.Generic;
using System.Collections;
using System.IO;
using System.IO.Compression;
using System.Net;
using System.Threading;
using System.Text.RegularExpressions;
using System.Diagnostics;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using CommonLibrary;
using CommonLibrary.ITAssetTool.DataType;


namespace ImportLog
{
    /// <summary>
    /// Static entry module whose fields act as process-wide state, filled in by Main and read by
    /// the other methods.
    /// </summary>
    internal static class Module1
    {
        private static CommonLibrary.DatabasePassword dbpw;
        private static CommonLibrary.Database db;
        /// <summary>
        /// Shared AES helper, used in Main to decrypt the configured key and in AnalizzaLogFile to
        /// decrypt each log line.
        /// </summary>
        public static CommonLibrary.AES_Encryptor AES = new CommonLibrary.AES_Encryptor();
        /// <summary>
        /// Receives the decrypted configuration key in Main; remains empty if configuration loading
        /// throws.
        /// </summary>
        public static string Key = "";
        public static string Sql_password = "";
        /// <summary>
        /// Set to true only when the configuration has both an SQL user and an SQL password; it
        /// selects the database backend in Database.GetInstance.
        /// </summary>
        public static bool Is_MSSQL = false;
        private static CommonLibrary.ITAssetTool.DataType.ZALVAVIAConfig config;
        /// <summary>
        /// Last fragment appended to the passphrase text before it goes through decypher.
        /// </summary>
        private static string tocco = "YOUR_KEY_SUFFIX_PLACEHOLDER";
        private static string Id_rule = "";
        /// <summary>
        /// Start instant of the import, taken from the epoch value in args[0].
        /// </summary>
        private static DateTime data;
        private static string data_import = "";
        private static string pippa = "";

        [STAThread]
        public static void Main(string[] args)
        {

            // The passphrase is assembled in steps: fragments picked by cerchio, joined by linea,
            // with % and ! swapped by rombo, and finally character-shifted by decypher.
            var wolf = cerchio("cMnoNodMoMoocAMdA", 1);
            var value1 = "-1" + wolf + "-1";
            var tsd = rombo(linea("B1dMo1cdeMmOgOcBAMScdAAMMdM", value1, "1-4b-1"));
            wolf = cerchio("B2ad9ce9AA9AedcceA9bedabddcAAccde", 9);
            var ewe = decypher(tsd + wolf +"-1"+ tocco);
            // Two arguments are required: args[0] is the start time as an epoch integer and
            // args[1] is the rule id.
            if (Information.IsNothing(args) || args.Length < 2)
            {
                Console.WriteLine("Non hai specificato nessun allarme da importare, avvia con un allarme dall'interfaccia web");
                return;
            }
            My.MyProject.Application.ChangeCulture("it");
            // Only one instance may import at a time; a later-started copy exits here.
            if (AlreadyRunning())
            {
                Console.WriteLine($"{DateAndTime.Now} - Programma già in esecuzione");
                return;
            }
            dbpw = DatabasePassword.GetInstance();
            try
            {
                // The schema is upgraded before the configuration is read, so GetConfig sees the
                // current layout.
                dbpw.UpdateDB(dbpw.GetDbVersion());
                config = dbpw.GetConfig();
                Key = AES.AES_Decrypt(config.KEY, ewe);
                // A non-short-circuit & is used, so both Length calls run and both must be
                // non-zero for MSSQL mode.
                if (config.SQLUser.Length > 0 & config.SQLPassword.Length > 0)
                    Is_MSSQL = true;
            }
            catch (Exception ex)
            {
                // Failures are only logged, so the code continues with whatever config and Key
                // values were set before the exception.
                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.FAIL, DateAndTime.Now + " - " + ex.Message, 0);
            }
            db = Database.GetInstance(Is_MSSQL, config);
            db.UpdateDB(db.GetDbVersion());
            var timeSpan = DateAndTime.Now.Subtract(data);
            timeSpan.TotalMinutes.ToString("0");
            var tabVarList = new List<TabVar>();
            var syslogConfigList = new List<SyslogConfig>();
            var tabVarList1 = new List<TabVar>();
            Id_rule = args[1];
            data_import = args[0];
            try
            {
                tabVarList = db.GetTabVar("Hosts", null, null, null, "");
                // The rule lookup uses the "Regex_" prefix plus the id. The matching regex TabVar
                // rows are then read for the first rule's IdGroup, and tabVarList1[0] gives the
                // device name shown below.
                syslogConfigList = db.GetSyslogConfig("Regex_" + Id_rule, 0);
                if (syslogConfigList.Count > 0)
                    tabVarList1 = db.GetTabVar("Regex", null, null, syslogConfigList[0].IdGroup, "");
            }
            catch (Exception ex)
            {
                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.FAIL, DateAndTime.Now + " - " + ex.Message, 0);
            }
            // With no regex variables nothing is imported, but the alarm entry is still removed at
            // the end.
            if (tabVarList1.Count > 0)
            {
                data = ManagementDate.EpochToDateTime(Conversions.ToInteger(data_import));
                Console.WriteLine(DateAndTime.Now + " - Avvio Programma");
                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.LOG, DateAndTime.Now + " - Avvio Programma", 0);
                Console.WriteLine("");
                Console.WriteLine("--- ALLARME SYSLOG ---");
                Console.WriteLine("- Nome Dispositivo = " + tabVarList1[0].Value);
                Console.WriteLine("- Regola = " + syslogConfigList[0].Description);
                Console.WriteLine("- Data dal = " + Conversions.ToString(data));
                Console.WriteLine("");
                // The import needs exactly one rule. With more than one, it returns before the
                // purge and before the alarm entry is removed.
                if (syslogConfigList.Count != 1)
                {
                    Console.WriteLine("Non ci sono regole valide tra le associazioni dell'allarme principale");
                    CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.FAIL, DateAndTime.Now + " - Programma Terminato", 0);
                    if (Environment.UserInteractive && !Console.IsInputRedirected)
                        Console.ReadKey();
                    return;
                }
                else
                {
                    // Stored records newer than the start instant are cleared for this rule, so
                    // re-importing the same range does not duplicate rows.
                    db.PurgeSyslogPIUrecenti(ManagementDate.DateTimeToEpoch(data), Id_rule.Replace("Regex_", ""));
                }
                var now = DateAndTime.Now;
                var imported = 0;
                var day = data.Date;
                // Iterates calendar days from the start date through today, inclusive. Every day
                // is scanned from 00:00, so the first day is scanned in full and not from the
                // start time.
                while (day <= now.Date)
                {
                    var year = day.Year;
                    var month = day.Month;
                    var dayOfMonth = day.Day;
                    var hour = 0;
                    do
                    {
                        var minute = 0;
                        do
                        {
                            imported = 0;
                            // File names join minute, hour, day, month and year, each zero-padded
                            // to two digits; for example, hour 9 minute 5 gives the prefix
                            // "log0509". The zip and csv names differ only in extension.
                            var filepath = Environment.CurrentDirectory + "\\import\\log" + minute.ToString().PadLeft(2, '0') + hour.ToString().PadLeft(2, '0') + dayOfMonth.ToString().PadLeft(2, '0') + month.ToString().PadLeft(2, '0') + year.ToString().PadLeft(2, '0') + ".zip";
                            var path = Environment.CurrentDirectory + "\\import\\log" + minute.ToString().PadLeft(2, '0') + hour.ToString().PadLeft(2, '0') + dayOfMonth.ToString().PadLeft(2, '0') + month.ToString().PadLeft(2, '0') + year.ToString().PadLeft(2, '0') + ".csv";
                            var destinationDirectoryName = Environment.CurrentDirectory + "\\import\\";
                            try
                            {
                                if (File.Exists(filepath))
                                {
                                    // The archive is expected to contain the csv named by path.
                                    // Extraction throws if that file already exists in the
                                    // directory, which is why every branch deletes the csv after
                                    // use.
                                    ZipFile.ExtractToDirectory(filepath, destinationDirectoryName);
                                    Thread.Sleep(50);
                                    if (File.Exists(path))
                                    {
                                        // AnalizzaLogFile returns an object holding the count of
                                        // inserted records.
                                        imported = Conversions.ToInteger(AnalizzaLogFile(path, tabVarList, syslogConfigList));
                                        Thread.Sleep(500);
                                        My.MyProject.Computer.FileSystem.DeleteFile(path);
                                        Thread.Sleep(500);
                                        Console.WriteLine(dayOfMonth.ToString().PadLeft(2, '0') + "/" + month.ToString().PadLeft(2, '0') + "/" + Conversions.ToString(year) + " - " + hour.ToString().PadLeft(2, '0') + ":" + minute.ToString().PadLeft(2, '0') + " - " + Conversions.ToString(imported) + " importati");
                                    }
                                }
                            }
                            catch (Exception ex)
                            {
                                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.FAIL, DateAndTime.Now + " - " + ex.Message, 0);
                                // After a failure, any extracted csv is deleted so that the next
                                // extraction of the same name does not collide.
                                if (File.Exists(path))
                                {
                                    Thread.Sleep(150);
                                    My.MyProject.Computer.FileSystem.DeleteFile(path);
                                }
                            }
                            minute = minute + 1;
                        }
                        while (minute <= 59);
                        hour = hour + 1;
                    }
                    while (hour <= 23);
                    Thread.Sleep(100);
                    day = day.AddDays(1);
                }
            }
            // Deletes the "Allarme" variable for this start time and rule id. It runs on every
            // path except the early returns above.
            db.RemoveTabVar("Allarme", data_import, Id_rule.Replace("Regex_", ""));
        }

        /// <summary>
        /// Swaps one marker character: if the text contains any %, every % becomes ! and existing !
        /// are left alone; otherwise every ! becomes %. For example, "a%b!" becomes "a!b!", while
        /// "a!b" becomes "a%b".
        /// </summary>
        public static string rombo(object var) {
            if (var.ToString().Contains("%")) {
                var = var.ToString().Replace("%", "!");
            } else {
                var = var.ToString().Replace("!", "%");
            }
            return Conversions.ToString(var);
        }

        /// <summary>
        /// Splits the text on 'o' and returns the piece at Round((numero + 2) / 2). Math.Round uses
        /// banker's rounding, so numero 1 gives 3/2 = 1.5, which rounds to 2 (the third piece). A
        /// result beyond the piece count throws IndexOutOfRangeException.
        /// </summary>
        public static string cerchio(object var, object numero) {
            string[] src = var.ToString().Split('o');
            int index = Conversions.ToInteger(Operators.AddObject(numero, (object)2));
            return src[(int)System.Math.Round((double)index / 2.0)];
        }

        /// <summary>
        /// Builds var1, then "-" + var2 when var3 differs from var1, then "-" + var3 unless var1
        /// equals var2 (otherwise a lone "-"), and always a trailing "-". For example, ("A", "B",
        /// "C") gives "A-B-C-".
        /// </summary>
        public static string linea(object var1, object var2, object var3) {
            var str = Conversions.ToString(var1);
            if (Operators.ConditionalCompareObjectNotEqual(var3, var1, false))
                str = Conversions.ToString(Operators.AddObject((object)(str + "-"), var2));
            return (!Conversions.ToBoolean(Operators.AndObject(Operators.CompareObjectEqual(var2, var1, false), Operators.CompareObjectEqual(var1, var2, false))) ? str + "-" + Conversions.ToString(var3) : str + "-") + "-";
        }

        /// <summary>
        /// After rombo, each 1-based position is shifted: even positions drop one character code
        /// and odd positions gain one, so "ab" becomes "ba". An even-position result of '/' (47) is
        /// written as '!', and an odd-position result of ':' (58) is written as '%'.
        /// </summary>
        public static string decypher(string to_cypher) {
            to_cypher = rombo(to_cypher);
            string str;
            string toCypher = "";
            int num2 = Strings.Len(to_cypher);
            for (int start = 1; start <= num2; ++start) {
                // A position is even when halving it leaves no fractional part.
                if (Conversion.Int((double)start / 2.0) == (double)start / 2.0) {
                    if (checked(Strings.Asc(Strings.Mid(to_cypher, start, 1)) - 1) == 47) {
                        toCypher += "!";
                    } else {
                        toCypher += Conversions.ToString(Strings.Chr(checked(Strings.Asc(Strings.Mid(to_cypher, start, 1)) - 1)));
                    }
                } else if (checked(Strings.Asc(Strings.Mid(to_cypher, start, 1)) + 1) == 58) {
                    toCypher += "%";
                } else {
                    toCypher += Conversions.ToString(Strings.Chr(checked(Strings.Asc(Strings.Mid(to_cypher, start, 1)) + 1)));
                }
            }
            str = toCypher;
            return str;
        }

        /// <summary>
        /// Returns true only if another process with the same name started strictly earlier than
        /// this one. The current process compares equal to itself, so it never counts against
        /// itself, and when two copies run the older one keeps going.
        /// </summary>
        private static bool AlreadyRunning() {
            bool AlreadyRunning;
            var currentProcess = Process.GetCurrentProcess();
            var processesByName = Process.GetProcessesByName(currentProcess.ProcessName);
            if (processesByName.Length == 1) {
                AlreadyRunning = false;
            } else {
                int index = 0;
                int num = processesByName.Length - 1;
                while (index <= num) {
                    if (DateTime.Compare(processesByName[index].StartTime, currentProcess.StartTime) < 0) {
                        AlreadyRunning = true;
                        return AlreadyRunning;
                    }
                    index += 1;
                }
                AlreadyRunning = false;
            }
            return AlreadyRunning;
        }

        /// <summary>
        /// Each line is decrypted with a fixed key and split on commas. Field 0 is the host, field
        /// 1 the timestamp, field 2 is passed through as AddSyslog's third argument, and the rest
        /// is the message. Insert statements from db.AddSyslog are collected in one string and
        /// executed together after the whole file is read.
        /// </summary>
        public static object AnalizzaLogFile(string filepath, List<TabVar> SyslogHost, List<SyslogConfig> syslogConfig) {
            var imported = 0;
            string line;
            using (StreamReader reader = new StreamReader(filepath)) {
                line = "";
                var arrayList = new ArrayList();
                int lineCount = 0;
                var queries = "";
                do {
                    line = reader.ReadLine();
                    line = AES.AES_Decrypt(line, "YOUR_LOG_FILE_KEY_PLACEHOLDER");
                    if (line != null) {
                        arrayList.Add(line);
                        checked { ++lineCount; }
                        try {
                            // Fields from index 3 onward are re-joined with commas, so a message
                            // that itself contains commas is kept intact.
                            var fields = line.Split(',');
                            var message = "";
                            int upperBound = fields.Length - 1;
                            checked {
                                for (int index = 1; index <= upperBound; ++index) {
                                    try {
                                        if (index >= 3) {
                                            if (message.Length == 0) {
                                                message = fields[index];
                                            } else {
                                                message = message + "," + fields[index];
                                            }
                                        }
                                    } catch (Exception ex) {
                                        ProjectData.SetProjectError(ex);
                                        ProjectData.ClearProjectError();
                                    }
                                }
                                foreach (TabVar tabVar in SyslogHost) {
                                    // A host row applies only when its Value equals the line's
                                    // host and its Field, which names a rule group, is not empty.
                                    if (Operators.CompareString(fields[0], tabVar.Value, false) == 0 & Operators.CompareString(tabVar.Field, "", false) != 0) {
                                        foreach (SyslogConfig syslogConfig1 in syslogConfig) {
                                            if (Operators.CompareString(syslogConfig1.IdGroup, tabVar.Field, false) == 0) {
                                                var input = syslogConfig1.RegEx;
                                                // A line is counted once for each rule in the host's
                                                // group whose regex matches the message, so one line
                                                // can produce several records.
                                                if (Regex.Match(message, input).Success) {
                                                    // The timestamp text in field 1 is parsed as a date
                                                    // under the current culture, set to Italian in Main,
                                                    // and converted to epoch seconds.
                                                    queries += db.AddSyslog(fields[0], "'" + syslogConfig1.IdInterno + "'", fields[2], 1, message, ManagementDate.DateTimeToEpoch(Conversions.ToDate(fields[1])));
                                                    ++imported;
                                                }
                                            }
                                        }
                                    }
                                }
                            }

                        } catch (Exception ex) {
                            ProjectData.SetProjectError(ex);
                            CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.FAIL, DateAndTime.Now + " - Errore in analisi: " + ex.Message, 0);
                            ProjectData.ClearProjectError();
                        }
                    }
                }
                while (line != null);
                reader.Close();
                // When nothing matched, no batch is sent to the database.
                if (queries.Length > 0)
                    db.AddSyslogFile(queries);
            }
            return imported;
        }

        /// <summary>
        /// Queries the licensing service for the mail using the system proxy, default credentials
        /// and a 30-second timeout. It returns true as soon as a response line holds an expiry date
        /// of today or later.
        /// </summary>
        public static bool VerificaKey(string mail, bool no_internet_chk = false) {
            bool flag = false;
            var request = (HttpWebRequest)WebRequest.Create("https://licensing.example/IT-Asset-Tool/chiave_condivisa.php" + "email=" + mail);
            var systemWebProxy = System.Net.WebRequest.GetSystemWebProxy();
            request.Proxy = systemWebProxy;
            request.Proxy.Credentials = CredentialCache.DefaultNetworkCredentials;
            request.Credentials = System.Net.CredentialCache.DefaultNetworkCredentials;
            request.Timeout = 30000;
            Stream responseStream;
            try {
                responseStream = request.GetResponse().GetResponseStream();
            } catch (Exception ex) {
                ProjectData.SetProjectError(ex);
                if (!no_internet_chk) {
                    config = dbpw.GetConfig();
                    // MSSQL is chosen here when an instance name and user are configured, unlike
                    // Main, which checks user and password.
                    if (config.MSSqlIstance.ToString().Length > 0 & config.SQLUser.Length > 0) {
                        db = Database.GetInstance(true, config);
                    } else {
                        db = Database.GetInstance(false, config);
                    }
                    db.GetTabVar("ChiaveLogin", "mail", null, null, "");
                    Console.WriteLine(DateAndTime.Now + " - Impossibile verificare la chiave di attivazione");
                    CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.FAIL, "Impossibile verificare la chiave di attivazione", 150);
                    ProjectData.ClearProjectError();
                    return false;
                }
                Console.WriteLine(DateAndTime.Now + " - Impossibile verificare la chiave di attivazione");
                CommonLibrary.Logger.Log(CommonLibrary.Logger.ErrorLevel.FAIL, "Impossibile verificare la chiave di attivazione", 150);
                ProjectData.ClearProjectError();
                return true;
            }
            using (StreamReader reader = new StreamReader(responseStream)) {
                var text = "";
                while (text != null) {
                    text = reader.ReadLine();
                    // Lines that are empty, numeric, a lone quote or the "<!--0-->" marker, and
                    // the end of the stream, all stop the loop with false. Any other line is read
                    // as year-month-day, with text after a space in the day part ignored.
                    if (text != null & Operators.CompareString(text, "'", false) != 0 & Operators.CompareString(text, "<!--0-->", false) != 0 & !Versioned.IsNumeric((object)text) & Operators.CompareString(text, "", false) != 0) {
                        var strArray1 = Strings.Split(text, "-");
                        var Expression = strArray1[0];
                        var str1 = strArray1[1];
                        var strArray2 = Strings.Split(strArray1[2], " ");
                        // Checked from coarse to fine: a later year, then a later month in the
                        // current year, then a day on or after today in the current month. A line
                        // that fails all three moves on to the next line.
                        if (Conversions.ToDouble(Expression) > (double)DateAndTime.Now.Year) {
                            flag = true;
                            break;
                        }
                        if (Conversions.ToDouble(str1) > (double)DateAndTime.Now.Month & Conversions.ToDouble(Expression) == (double)DateAndTime.Now.Year) {
                            flag = true;
                            break;
                        }
                        if (Conversions.ToDouble(strArray2[0]) >= (double)DateAndTime.Now.Day & Conversions.ToDouble(str1) == (double)DateAndTime.Now.Month & Conversions.ToDouble(Expression) == (double)DateAndTime.Now.Year) {
                            flag = true;
                            break;
                        }
                        continue;
                    }
                    flag = false;
                    break;
                }
            }
            return flag;
        }
    }
}
