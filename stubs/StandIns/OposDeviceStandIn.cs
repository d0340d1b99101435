// Stands in for an OPOS device with its control and service object, not
// to be had here: what the scanner and scale stand-ins share. Open looks the profile up under
// HKLM\SOFTWARE\OLEForRetail\ServiceOPOS\<category>\<name>; input comes from files named after the
// profile in the folder $OPOS_STANDIN_DIR (default: the program's folder), read every 100 ms while
// the device is enabled. Data and input errors wait in a queue until DataEventEnabled is set and
// events are not frozen; delivering data turns DataEventEnabled off. Events reach the wrapper
// through the SO methods, as a service object raises them, on the UI thread (StandInEvents).
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Text;
using Microsoft.Win32;

namespace OposStandIns
{
    public abstract class OposDeviceStandIn : StandInEvents
    {
        protected const int OPOS_SUCCESS = 0, OPOS_E_CLOSED = 101, OPOS_E_CLAIMED = 102, OPOS_E_NOTCLAIMED = 103,
            OPOS_E_DISABLED = 105, OPOS_E_ILLEGAL = 106, OPOS_E_NOEXIST = 109, OPOS_E_FAILURE = 111,
            OPOS_E_TIMEOUT = 112, OPOS_E_BUSY = 113;
        protected const int OPOS_S_CLOSED = 1, OPOS_S_IDLE = 2, OPOS_S_BUSY = 3;
        protected const int OPOS_EL_INPUT = 2, OPOS_ER_CLEAR = 12;

        /// <summary>Claimed devices (category\name) of this process, and each device's statistics.</summary>
        private static readonly HashSet<string> claims = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        private static readonly Dictionary<string, Dictionary<string, double>> statistics =
            new Dictionary<string, Dictionary<string, double>>(StringComparer.OrdinalIgnoreCase);

        private readonly string category;
        private readonly System.Windows.Forms.Timer poll = new System.Windows.Forms.Timer { Interval = 100 };
        private readonly Queue<KeyValuePair<bool, Action>> input = new Queue<KeyValuePair<bool, Action>>();
        private readonly Queue<Action> held = new Queue<Action>();
        private Dictionary<string, string> profile;
        private string name;
        private bool enabled, dataEventEnabled, freezeEvents, autoDisable;
        private DateTime enabledSince;

        protected OposDeviceStandIn(string category, Type events) : base(events)
        {
            this.category = category;
            poll.Tick += (sender, e) => Poll();
        }

        /// <summary>A value of the profile key read at Open, or null.</summary>
        protected string Profile(string valueName)
        {
            string value = null;
            if (profile != null) profile.TryGetValue(valueName, out value);
            return value;
        }

        /// <summary>The input file of the open profile with the given extension.</summary>
        protected string InputFile(string extension)
        {
            string dir = Environment.GetEnvironmentVariable("OPOS_STANDIN_DIR");
            return Path.Combine(string.IsNullOrEmpty(dir) ? AppDomain.CurrentDomain.BaseDirectory : dir, name + extension);
        }

        protected int Result(int code)
        {
            ResultCode = code;
            return code;
        }

        /// <summary>0 when the device is open (and claimed, and enabled, as asked), else the error.</summary>
        protected int Check(bool claim, bool enable)
        {
            if (name == null) return OPOS_E_CLOSED;
            if (claim && !Claimed) return OPOS_E_NOTCLAIMED;
            if (enable && !enabled) return OPOS_E_DISABLED;
            return OPOS_SUCCESS;
        }

        protected void Count(string statistic, double amount = 1)
        {
            Dictionary<string, double> counters;
            string key = category + "\\" + name;
            if (!statistics.TryGetValue(key, out counters)) statistics[key] = counters = new Dictionary<string, double>();
            double value;
            counters.TryGetValue(statistic, out value);
            counters[statistic] = value + amount;
        }

        /// <summary>Queues data (which then counts in DataCount) or an input error; deliver runs when it is delivered.</summary>
        protected void Enqueue(bool data, Action deliver)
        {
            input.Enqueue(new KeyValuePair<bool, Action>(data, deliver));
            if (data && autoDisable) Enable(false);
            Deliver();
        }

        /// <summary>Runs now, or when events are thawed.</summary>
        protected void Hold(Action deliver)
        {
            held.Enqueue(deliver);
            Deliver();
        }

        private void Deliver()
        {
            while (!freezeEvents && held.Count > 0) held.Dequeue()();
            while (!freezeEvents && dataEventEnabled && input.Count > 0)
            {
                KeyValuePair<bool, Action> next = input.Dequeue();
                if (next.Key) dataEventEnabled = false;
                next.Value();
            }
        }

        /// <summary>Called every 100 ms while the device is enabled.</summary>
        protected abstract void Poll();

        /// <summary>Called when Open succeeded, to set the device's own properties back.</summary>
        protected abstract void OnOpen();

        /// <summary>Called when the device is enabled or disabled.</summary>
        protected virtual void OnEnabled(bool on)
        {
        }

        /// <summary>Drops queued input (and any read in progress).</summary>
        protected virtual void OnClearInput()
        {
            input.Clear();
        }

        public int ResultCode { get; private set; }

        public int ResultCodeExtended => 0;

        public int OpenResult { get; private set; }

        public virtual int State => name == null ? OPOS_S_CLOSED : OPOS_S_IDLE;

        public bool Claimed { get; private set; }

        public int DataCount => input.Count(i => i.Key);

        public string DeviceName { get; private set; } = "";

        public string DeviceDescription { get; private set; } = "";

        public string ServiceObjectDescription { get; private set; } = "";

        public int ServiceObjectVersion { get; private set; }

        public abstract string ControlObjectDescription { get; }

        /// <summary>1.9.0, the release of the interfaces the stand-ins implement (major*1000000+minor*1000+build).</summary>
        public int ControlObjectVersion => 1009000;

        public string CheckHealthText => "";

        public bool CapStatisticsReporting => true;

        public bool CapUpdateStatistics => false;

        /// <summary>OPOS_PR_NONE: no power reporting, so PowerState stays OPOS_PS_UNKNOWN.</summary>
        public int CapPowerReporting => 0;

        public int PowerState => 2000;

        public int PowerNotify
        {
            get { return 0; }
            set { Result(name == null ? OPOS_E_CLOSED : OPOS_E_ILLEGAL); }
        }

        public int BinaryConversion { get; set; }

        public bool AutoDisable
        {
            get { return autoDisable; }
            set
            {
                if (Result(Check(false, false)) == OPOS_SUCCESS) autoDisable = value;
            }
        }

        public bool DeviceEnabled
        {
            get { return enabled; }
            set
            {
                if (Result(Check(true, false)) == OPOS_SUCCESS) Enable(value);
            }
        }

        private void Enable(bool on)
        {
            if (on == enabled) return;
            enabled = on;
            if (on) enabledSince = DateTime.Now;
            else Count("HoursPoweredCount", (DateTime.Now - enabledSince).TotalHours);
            poll.Enabled = on;
            OnEnabled(on);
        }

        public bool DataEventEnabled
        {
            get { return dataEventEnabled; }
            set
            {
                if (Result(Check(false, false)) != OPOS_SUCCESS) return;
                dataEventEnabled = value;
                Deliver();
            }
        }

        public bool FreezeEvents
        {
            get { return freezeEvents; }
            set
            {
                if (Result(Check(false, false)) != OPOS_SUCCESS) return;
                freezeEvents = value;
                Deliver();
            }
        }

        public int Open(string DeviceName)
        {
            if (name != null) return Result(OPOS_E_ILLEGAL);
            using (RegistryKey key = DeviceName.Length == 0 ? null
                : Registry.LocalMachine.OpenSubKey(@"SOFTWARE\OLEForRetail\ServiceOPOS\" + category + "\\" + DeviceName))
            {
                if (key == null) return Result(OpenResult = OPOS_E_NOEXIST);
                profile = key.GetValueNames().ToDictionary(n => n, n => Convert.ToString(key.GetValue(n)), StringComparer.OrdinalIgnoreCase);
            }
            name = DeviceName;
            this.DeviceName = (Profile("Model") ?? category) + " (" + name + ")";
            DeviceDescription = Profile("Description") ?? "";
            ServiceObjectDescription = Profile("") + " stand-in reading " + Path.GetFileName(InputFile(category == "Scale" ? ".weight" : ".scan"));
            int[] version = (Profile("Version") ?? "").Split('.').Select(p => { int v; int.TryParse(p, out v); return v; }).Concat(new int[3]).ToArray();
            ServiceObjectVersion = Profile("Version") == null ? ControlObjectVersion : version[0] * 1000000 + version[1] * 1000 + version[2];
            dataEventEnabled = freezeEvents = autoDisable = false;
            OnOpen();
            OpenResult = OPOS_SUCCESS;
            return Result(OPOS_SUCCESS);
        }

        public int Close()
        {
            if (name == null) return Result(OPOS_E_CLOSED);
            if (Claimed) ReleaseDevice();
            OnClearInput();
            held.Clear();
            name = null;
            return Result(OPOS_SUCCESS);
        }

        public int ClaimDevice(int Timeout)
        {
            if (name == null) return Result(OPOS_E_CLOSED);
            if (Claimed) return Result(OPOS_SUCCESS);
            if (!claims.Add(category + "\\" + name)) return Result(OPOS_E_CLAIMED);
            Claimed = true;
            return Result(OPOS_SUCCESS);
        }

        public int ReleaseDevice()
        {
            if (Result(Check(true, false)) != OPOS_SUCCESS) return ResultCode;
            Enable(false);
            claims.Remove(category + "\\" + name);
            Claimed = false;
            return Result(OPOS_SUCCESS);
        }

        public int ClearInput()
        {
            if (Result(Check(true, false)) == OPOS_SUCCESS) OnClearInput();
            return ResultCode;
        }

        public int CheckHealth(int Level)
        {
            return Result(OPOS_E_ILLEGAL);
        }

        /// <summary>Has no commands of its own: data and string come back as they were sent.</summary>
        public int DirectIO(int Command, ref int pData, ref string pString)
        {
            return Result(Check(false, false));
        }

        /// <summary>
        /// The UnifiedPOS statistics XML of this device: all its statistics for "" or "U_", else the
        /// ones named in the comma-separated list.
        /// </summary>
        public int RetrieveStatistics(ref string pStatisticsBuffer)
        {
            if (Result(Check(true, true)) != OPOS_SUCCESS) return ResultCode;
            Count("HoursPoweredCount", (DateTime.Now - enabledSince).TotalHours);
            enabledSince = DateTime.Now;
            string[] asked = (pStatisticsBuffer ?? "").Split(',').Select(s => s.Trim()).Where(s => s.Length > 0 && s != "U_").ToArray();
            StringBuilder xml = new StringBuilder("<?xml version=\"1.0\" ?>");
            xml.Append("<UPOSStat version=\"1.9.0\" xmlns:xsi=\"http://www.w3.org/2001/XMLSchema-instance\" xsi:noNamespaceSchemaLocation=\"UPOSStat.xsd\">");
            xml.Append("<Equipment><UnifiedPOSVersion>1.9</UnifiedPOSVersion><DeviceCategory UPOS=\"" + category + "\"/>");
            xml.Append("<ManufacturerName>OposStandIns</ManufacturerName><ModelName>" + DeviceName + "</ModelName></Equipment>");
            foreach (KeyValuePair<string, double> counter in statistics[category + "\\" + name])
            {
                if (asked.Length == 0 || asked.Contains(counter.Key) || asked.Contains("U_" + counter.Key))
                    xml.Append("<Parameter><Name>" + counter.Key + "</Name><Value>" + (long)counter.Value + "</Value></Parameter>");
            }
            pStatisticsBuffer = xml.Append("</UPOSStat>").ToString();
            return ResultCode;
        }

        public int ResetStatistics(string StatisticsBuffer)
        {
            return Result(OPOS_E_ILLEGAL);
        }

        public int UpdateStatistics(string StatisticsBuffer)
        {
            return Result(OPOS_E_ILLEGAL);
        }

        public abstract void SOData(int Status);

        public abstract void SODirectIO(int EventNumber, ref int pData, ref string pString);

        public abstract void SOError(int ResultCode, int ResultCodeExtended, int ErrorLocus, ref int pErrorResponse);

        public abstract void SOStatusUpdate(int Data);

        public void SOOutputCompleteDummy(int OutputID)
        {
        }

        public int SOProcessID()
        {
            return Process.GetCurrentProcess().Id;
        }
    }
}
