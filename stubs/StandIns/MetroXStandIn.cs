// Stands in for the scanner-programming ActiveX control (MetroXClass) and the scanner on a serial
// port that it programs, not to be had here. COM<n>.cfg in the folder
// $OPOS_STANDIN_DIR (default: the program's folder) is the configuration memory of the scanner on
// port n (ComPort): GetSettings returns the file's text in ScannerConfig (hex byte pairs, then the
// 6-character software number); no file: no scanner on that port, and GetSettings and SendSettings
// return false. SendSettings programs the scanner as it would be: the hex byte pairs in
// ScannerConfig that follow the command prefixes ("!@#3," and "APM") replace the memory's bytes,
// and the software number stays, so a later GetSettings reads the programmed memory. Failures
// are told by those results, which is how callers see them; errToss, whose error object nobody
// reads, is not raised, but its connection point is there for the wrapper's sink.
using System;
using System.IO;
using System.Runtime.InteropServices;
using MetroX2;

namespace OposStandIns
{
    [Guid("322BDDBC-0CF6-11D3-B2B2-006008A34217")]
    public class MetroXStandIn : StandInEvents, MetroX___v7
    {
        public MetroXStandIn() : base(typeof(__MetroX))
        {
        }

        public string SetupString { get; set; } = "";

        public short MapSize { get; set; }

        public string ScannerConfig { get; set; } = "";

        public short ComPort { get; set; }

        /// <summary>The configuration memory of the scanner on ComPort.</summary>
        private string ConfigFile
        {
            get
            {
                string dir = Environment.GetEnvironmentVariable("OPOS_STANDIN_DIR");
                return Path.Combine(string.IsNullOrEmpty(dir) ? AppDomain.CurrentDomain.BaseDirectory : dir, "COM" + ComPort + ".cfg");
            }
        }

        public bool GetSettings()
        {
            if (!File.Exists(ConfigFile)) return false;
            ScannerConfig = File.ReadAllText(ConfigFile);
            return true;
        }

        public bool SendSettings()
        {
            if (!File.Exists(ConfigFile)) return false;
            string memory = File.ReadAllText(ConfigFile);
            string bytes = ScannerConfig;
            foreach (string prefix in new[] { "!@#3,", "APM" })
                if (bytes.StartsWith(prefix)) bytes = bytes.Substring(prefix.Length);
            File.WriteAllText(ConfigFile, bytes + memory.Substring(memory.Length - 6));
            return true;
        }

        /// <summary>The control's progress display; the stand-in shows none, so there is nothing to reset.</summary>
        public void ResetUI()
        {
        }

        // Not called by the program.
        short MetroX___v7.Create(ref short intPort, ref short intMapSize, ref string strConfigString, ref string strScannerConfig) => throw new NotImplementedException();
        bool MetroX___v7.IsUsbScanner() => throw new NotImplementedException();
        bool MetroX___v7.SendSettingsEx(bool bSendSUB) => throw new NotImplementedException();
        bool MetroX___v7.Initialize(bool UseMSComm) => throw new NotImplementedException();
        bool MetroX___v7.GetSettings2(bool bIsFocusBT) => throw new NotImplementedException();
        bool MetroX___v7.SendSettingsEx2(bool bSendSUB, bool bIsFocusBT) => throw new NotImplementedException();
        void MetroX___v7.InitializeIfNecessary() => throw new NotImplementedException();
        bool MetroX___v7.GetSettings3(bool bIsFocusBT, bool bGetExtendedParsing) => throw new NotImplementedException();
        bool MetroX___v7.SendSettingsEx3(bool bSendSUB, bool bIsFocusBT, bool bSetExtendedParsing) => throw new NotImplementedException();
        bool MetroX___v7.GetSettings4(bool bHasMultipleInterfaces, bool bIsFocusBT, bool bGetExtendedParsing) => throw new NotImplementedException();
        bool MetroX___v7.SendSettingsEx4(bool bHasMultipleInterfaces, bool bSendSUB, bool bIsFocusBT, bool bSetExtendedParsing) => throw new NotImplementedException();
        bool MetroX___v7.GetSettings5(short iScannerType, bool bHasMultipleInterfaces, bool bIsFocusBT, bool bGetExtendedParsing) => throw new NotImplementedException();
        bool MetroX___v7.SendSettingsEx5(short iScannerType, bool bHasMultipleInterfaces, bool bSendSUB, bool bIsFocusBT, bool bSetExtendedParsing) => throw new NotImplementedException();
    }
}
