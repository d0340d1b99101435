// Stands in for the OPOS scanner control object and the scanner behind it,
// not to be had here. Each line appended to NAME.scan while profile NAME is enabled is
// one label read; lines written while it is disabled are not read.
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;
using System.Text;
using OposScanner_1_9_Lib;

namespace OposStandIns
{
    [Guid("ccb90182-b81e-11d2-ab74-0040054c3719")]
    public class OposScannerStandIn : OposDeviceStandIn, IOPOSScanner
    {
        private const int SCAN_SDT_UNKNOWN = 0, SCAN_SDT_UPCA = 101, SCAN_SDT_UPCE = 102, SCAN_SDT_EAN8 = 103,
            SCAN_SDT_EAN13 = 104, SCAN_SDT_Code128 = 110;

        private long position;
        private bool decodeData;

        public OposScannerStandIn() : base("Scanner", typeof(_IOPOSScannerEvents))
        {
        }

        public override string ControlObjectDescription => "OPOS Scanner Control Object stand-in";

        public string ScanData { get; private set; } = "";

        public string ScanDataLabel { get; private set; } = "";

        public int ScanDataType { get; private set; }

        public bool DecodeData
        {
            get { return decodeData; }
            set
            {
                if (Result(Check(false, false)) == OPOS_SUCCESS) decodeData = value;
            }
        }

        /// <summary>
        /// The symbology told by the label's length, digits only: 6, or 7 with a leading 0, UPC-E;
        /// 8 EAN-8; 12 UPC-A; 13 EAN-13; anything else Code 128.
        /// </summary>
        private static int TypeOf(string label)
        {
            if (label.All(char.IsDigit))
            {
                switch (label.Length)
                {
                    case 6: return SCAN_SDT_UPCE;
                    case 7: if (label[0] == '0') return SCAN_SDT_UPCE; break;
                    case 8: return SCAN_SDT_EAN8;
                    case 12: return SCAN_SDT_UPCA;
                    case 13: return SCAN_SDT_EAN13;
                }
            }
            return SCAN_SDT_Code128;
        }

        protected override void OnOpen()
        {
            decodeData = false;
            ScanData = ScanDataLabel = "";
            ScanDataType = SCAN_SDT_UNKNOWN;
        }

        protected override void OnEnabled(bool on)
        {
            FileInfo file = new FileInfo(InputFile(".scan"));
            position = file.Exists ? file.Length : 0;
        }

        /// <summary>Reads the whole lines appended since the last poll.</summary>
        protected override void Poll()
        {
            string path = InputFile(".scan");
            if (!File.Exists(path)) return;
            byte[] added;
            using (FileStream stream = new FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite | FileShare.Delete))
            {
                if (stream.Length < position) position = 0;
                stream.Position = position;
                added = new byte[stream.Length - position];
                stream.Read(added, 0, added.Length);
            }
            int end = System.Array.LastIndexOf(added, (byte)'\n') + 1;
            position += end;
            foreach (string line in Encoding.UTF8.GetString(added, 0, end).Split('\n'))
            {
                string label = line.TrimEnd('\r');
                if (label.Length == 0 || !DeviceEnabled) continue;
                Count("GoodScanCount");
                Enqueue(true, () =>
                {
                    ScanData = label;
                    ScanDataLabel = decodeData ? label : "";
                    // ScanDataType is guessed here from the label's length and digits, unlike a
                    // real OPOS scanner, which reports the symbology it decoded; so a 12-digit
                    // Code 128 label gets UPC-A in this stub.
                    ScanDataType = decodeData ? TypeOf(label) : SCAN_SDT_UNKNOWN;
                    SOData(0);
                });
            }
        }

        public override void SOData(int Status)
        {
            Raise<_IOPOSScannerEvents>(sink => sink.DataEvent(Status));
        }

        public override void SODirectIO(int EventNumber, ref int pData, ref string pString)
        {
            int data = pData;
            string text = pString;
            Raise<_IOPOSScannerEvents>(sink => sink.DirectIOEvent(EventNumber, ref data, ref text));
        }

        public override void SOError(int ResultCode, int ResultCodeExtended, int ErrorLocus, ref int pErrorResponse)
        {
            int response = pErrorResponse;
            Raise<_IOPOSScannerEvents>(sink => sink.ErrorEvent(ResultCode, ResultCodeExtended, ErrorLocus, ref response));
        }

        public override void SOStatusUpdate(int Data)
        {
            Raise<_IOPOSScannerEvents>(sink => sink.StatusUpdateEvent(Data));
        }
    }
}
