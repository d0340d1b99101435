// Stands in for the OPOS scale control object and the scale behind it,
// not to be had here. NAME.weight holds the weight on scale profile NAME in thousandths of its
// unit; no file, or no number in it, is no weight, so a read waits and times out. The unit follows
// the profile's WeightUnit value (0 English: pounds, 1 Metric: kilograms).
using System;
using System.IO;
using System.Runtime.InteropServices;
using System.Threading;
using OposScale_1_9_Lib;

namespace OposStandIns
{
    [Guid("CCB90172-B81E-11D2-AB74-0040054C3719")]
    public class OposScaleStandIn : OposDeviceStandIn, IOPOSScale18
    {
        private const int SCAL_WU_KILOGRAM = 2, SCAL_WU_POUND = 4;
        private const int OPOS_SN_DISABLED = 1, OPOS_SN_ENABLED = 2;

        private bool asyncMode;
        private int statusNotify, zero;
        private int? live;
        private DateTime? pending;

        public OposScaleStandIn() : base("Scale", typeof(_IOPOSScaleEvents))
        {
        }

        public override string ControlObjectDescription => "OPOS Scale Control Object stand-in";

        public override int State => pending != null ? OPOS_S_BUSY : base.State;

        public int WeightUnit => Profile("WeightUnit") == "1" ? SCAL_WU_KILOGRAM : SCAL_WU_POUND;

        public int WeightUnits => WeightUnit;

        /// <summary>30 lb or 15 kg, in thousandths.</summary>
        public int MaximumWeight => WeightUnit == SCAL_WU_POUND ? 30000 : 15000;

        public bool CapZeroScale => true;

        public bool CapStatusUpdate => true;

        /// <summary>The weight last reported by a StatusUpdateEvent.</summary>
        public int ScaleLiveWeight { get; private set; }

        public bool AsyncMode
        {
            get { return asyncMode; }
            set
            {
                if (Result(Check(false, false)) == OPOS_SUCCESS) asyncMode = value;
            }
        }

        /// <summary>Set while the scale is disabled only; while enabled, weight changes are reported.</summary>
        public int StatusNotify
        {
            get { return statusNotify; }
            set
            {
                if (Result(Check(false, false)) != OPOS_SUCCESS) return;
                if (DeviceEnabled || (value != OPOS_SN_DISABLED && value != OPOS_SN_ENABLED)) Result(OPOS_E_ILLEGAL);
                else statusNotify = value;
            }
        }

        /// <summary>The weight on the scale less the zero offset, or null for no weight.</summary>
        private int? Weight()
        {
            string path = InputFile(".weight");
            int weight;
            if (!File.Exists(path) || !int.TryParse(File.ReadAllText(path).Trim(), out weight)) return null;
            return weight - zero;
        }

        /// <summary>
        /// Waits up to Timeout ms (-1: for ever) for a weight; in AsyncMode returns at once and the
        /// weight comes as a DataEvent, or a timeout as an ErrorEvent.
        /// </summary>
        public int ReadWeight(out int pWeightData, int Timeout)
        {
            pWeightData = 0;
            if (Result(Check(true, true)) != OPOS_SUCCESS) return ResultCode;
            if (pending != null) return Result(OPOS_E_BUSY);
            DateTime deadline = Timeout < 0 ? DateTime.MaxValue : DateTime.Now.AddMilliseconds(Timeout);
            if (asyncMode)
            {
                pending = deadline;
                return Result(OPOS_SUCCESS);
            }
            int? weight;
            while ((weight = Weight()) == null && DateTime.Now < deadline) Thread.Sleep(50);
            if (weight == null) return Result(OPOS_E_TIMEOUT);
            Count("GoodWeightReadCount");
            pWeightData = weight.Value;
            return Result(OPOS_SUCCESS);
        }

        /// <summary>Makes the weight now on the scale read as zero.</summary>
        public int ZeroScale()
        {
            if (Result(Check(true, true)) != OPOS_SUCCESS) return ResultCode;
            int? weight = Weight();
            if (weight == null) return Result(OPOS_E_FAILURE);
            zero += weight.Value;
            return Result(OPOS_SUCCESS);
        }

        protected override void OnOpen()
        {
            asyncMode = false;
            statusNotify = OPOS_SN_DISABLED;
            zero = 0;
        }

        protected override void OnEnabled(bool on)
        {
            pending = null;
            live = null;
        }

        protected override void OnClearInput()
        {
            base.OnClearInput();
            pending = null;
        }

        protected override void Poll()
        {
            int? weight = Weight();
            if (pending != null && weight != null)
            {
                pending = null;
                Count("GoodWeightReadCount");
                Enqueue(true, () => SOData(weight.Value));
            }
            else if (pending != null && DateTime.Now >= pending)
            {
                pending = null;
                Enqueue(false, () =>
                {
                    int response = OPOS_ER_CLEAR;
                    SOError(OPOS_E_TIMEOUT, 0, OPOS_EL_INPUT, ref response);
                });
            }
            if (statusNotify == OPOS_SN_ENABLED && DeviceEnabled && weight != null && weight != live)
            {
                live = weight;
                Hold(() =>
                {
                    ScaleLiveWeight = weight.Value;
                    SOStatusUpdate(weight.Value);
                });
            }
        }

        public override void SOData(int Status)
        {
            Raise<_IOPOSScaleEvents>(sink => sink.DataEvent(Status));
        }

        public override void SODirectIO(int EventNumber, ref int pData, ref string pString)
        {
            int data = pData;
            string text = pString;
            Raise<_IOPOSScaleEvents>(sink => sink.DirectIOEvent(EventNumber, ref data, ref text));
        }

        public override void SOError(int ResultCode, int ResultCodeExtended, int ErrorLocus, ref int pErrorResponse)
        {
            int response = pErrorResponse;
            Raise<_IOPOSScaleEvents>(sink => sink.ErrorEvent(ResultCode, ResultCodeExtended, ErrorLocus, ref response));
        }

        public override void SOStatusUpdate(int Data)
        {
            Raise<_IOPOSScaleEvents>(sink => sink.StatusUpdateEvent(Data));
        }

        // What this scale has not: display, price calculation, tare, firmware update.
        public bool CapDisplay => false;

        public bool CapDisplayText => false;

        public bool CapPriceCalculating => false;

        public bool CapTareWeight => false;

        public bool CapCompareFirmwareVersion => false;

        public bool CapUpdateFirmware => false;

        public int MaxDisplayTextChars => 0;

        public decimal SalesPrice => 0;

        public int TareWeight
        {
            get { return 0; }
            set { Result(OPOS_E_ILLEGAL); }
        }

        public decimal UnitPrice
        {
            get { return 0; }
            set { Result(OPOS_E_ILLEGAL); }
        }

        public int DisplayText(string Data)
        {
            return Result(OPOS_E_ILLEGAL);
        }

        public int CompareFirmwareVersion(string FirmwareFileName, out int pResult)
        {
            pResult = 0;
            return Result(OPOS_E_ILLEGAL);
        }

        public int UpdateFirmware(string FirmwareFileName)
        {
            return Result(OPOS_E_ILLEGAL);
        }
    }
}
