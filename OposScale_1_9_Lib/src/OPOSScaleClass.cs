/*
 * Wraps an OPOS scale control as a COM object so managed code can open, claim and enable a scale,
 * read weights, set tare and unit price, display text, and drive statistics and firmware calls.
 * Every member is an extern with no managed body, and the runtime forwards each call to the COM
 * object created for this class. All device state lives in that object, because the wrapper
 * declares no fields. The public methods answer calls made on the class itself, while those
 * operations and every property are also reachable by casting to IOPOSScale14, IOPOSScale15 or
 * IOPOSScale18. Under OPOS a caller runs Open, then ClaimDevice, then sets DeviceEnabled to true
 * before reading weight, and finishes with ReleaseDevice and Close.
 */
namespace OposScale_1_9_Lib {
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// ComImport with this GUID makes new OPOSScaleClass() ask COM to create the object registered
    /// under that class id, and construction throws a COMException if no such class is registered.
    /// FCanCreate marks the class as creatable. ClassInterfaceType.None keeps the runtime from
    /// generating a class interface, so COM sees only the listed interfaces. ComSourceInterfaces
    /// names _IOPOSScaleEvents as the outgoing interface, and _IOPOSScaleEvents_Event exposes it as
    /// .NET events, where adding a handler advises the COM connection point.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("CCB90172-B81E-11D2-AB74-0040054C3719")]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComSourceInterfacesAttribute(typeof(_IOPOSScaleEvents))]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate)]
    public class OPOSScaleClass : IOPOSScale, OPOSScale, _IOPOSScaleEvents_Event, IOPOSScale14, IOPOSScale15, IOPOSScale18 {
        
        /// <summary>
        /// InternalCall on an extern means the runtime supplies the body by calling into the COM
        /// object. FHidden only hides the member from type-library browsers and does not block
        /// calls. Status goes in by value and the method returns nothing, so the caller learns
        /// nothing back from it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(1)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        public virtual extern void SOData([InAttribute()] int Status);
        
        /// <summary>
        /// pData and pString are both In/Out, so the COM side may rewrite either one. The string
        /// crosses as a BSTR each way, and after the call the caller's variable can hold a
        /// different string object from the one passed in.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(2)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        public virtual extern void SODirectIO([InAttribute()] int EventNumber, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// ResultCode, ResultCodeExtended and ErrorLocus are inputs only. pErrorResponse is the one
        /// ref value: the caller sets it before the call and reads it back afterwards, because the
        /// COM side may change it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(3)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        public virtual extern void SOError([InAttribute()] int ResultCode, [InAttribute()] int ResultCodeExtended, [InAttribute()] int ErrorLocus, [InAttribute()] [OutAttribute()] ref int pErrorResponse);
        
        /// <summary>
        /// OutputID passes by value and the call returns nothing, so any effect stays inside the
        /// COM object.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        public virtual extern void SOOutputCompleteDummy([InAttribute()] int OutputID);
        
        /// <summary>
        /// Data passes by value into a hidden void call, like SOData.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(5)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        public virtual extern void SOStatusUpdate([InAttribute()] int Data);
        
        /// <summary>
        /// Takes no input and returns an int produced by the COM object. Like the other SO members,
        /// it is hidden from type-library browsers but can still be called.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(9)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        public virtual extern int SOProcessID();
        
        /// <summary>
        /// Level chooses how deep the check goes under OPOS. The returned int is only a status
        /// code. The descriptive result text is read afterwards from CheckHealthText, which the
        /// class exposes only through an interface cast.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(31)]
        public virtual extern int CheckHealth([InAttribute()] int Level);
        
        /// <summary>
        /// Timeout is in milliseconds. For example, 1000 lets the call wait up to one second for
        /// another holder to release the scale. Under OPOS the claim has to succeed before
        /// DeviceEnabled can be set to true.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(32)]
        public virtual extern int ClaimDevice([InAttribute()] int Timeout);
        
        /// <summary>
        /// Discards input the control has queued but not yet delivered. Under OPOS, DataCount reads
        /// zero afterwards.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(33)]
        public virtual extern int ClearInput();
        
        /// <summary>
        /// Ends the session started by Open. Under OPOS, later device calls report failure through
        /// their returned code until Open succeeds again.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(35)]
        public virtual extern int Close();
        
        /// <summary>
        /// Passes a device-specific Command with two In/Out values. The meaning of pData and
        /// pString depends entirely on that command, and both may come back changed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(36)]
        public virtual extern int DirectIO([InAttribute()] int Command, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// DeviceName is marshalled as a BSTR and names the configured device to bind to. When Open
        /// fails, OpenResult gives more detail than the returned code.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(37)]
        public virtual extern int Open([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string DeviceName);
        
        /// <summary>
        /// Gives up the exclusive claim taken by ClaimDevice. Under OPOS, Claimed then reads false.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(38)]
        public virtual extern int ReleaseDevice();
        
        /// <summary>
        /// pWeightData is filled by the COM side. Under OPOS the weight carries three implied
        /// decimal places in the units of WeightUnit, so 1.250 kilograms arrives as 1250. With
        /// AsyncMode true the call returns at once and the weight arrives later in a data event.
        /// DispId 71 sits before DisplayText's 70; late binding uses the id, not the declaration
        /// order.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(71)]
        public virtual extern int ReadWeight(out int pWeightData, [InAttribute()] int Timeout);
        
        /// <summary>
        /// Data is marshalled as a BSTR. Under OPOS it is only accepted when CapDisplayText is
        /// true, and text longer than MaxDisplayTextChars is rejected.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(70)]
        public virtual extern int DisplayText([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Data);
        
        /// <summary>
        /// Asks the scale to set its current reading as zero. Under OPOS this is only supported
        /// when CapZeroScale is true.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(72)]
        public virtual extern int ZeroScale();
        
        /// <summary>
        /// StatisticsBuffer names the statistics to reset and goes in as a BSTR only.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(41)]
        public virtual extern int ResetStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// A single ref BSTR carries both directions: the caller puts the request in, and the COM
        /// side replaces it with the retrieved statistics.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(42)]
        public virtual extern int RetrieveStatistics([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string pStatisticsBuffer);
        
        /// <summary>
        /// StatisticsBuffer carries the names and values to write. Under OPOS this depends on
        /// CapUpdateStatistics.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(43)]
        public virtual extern int UpdateStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// Two results come back. The return value says whether the comparison ran, and pResult
        /// says how the file compares with the device firmware.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(46)]
        public virtual extern int CompareFirmwareVersion([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName, out int pResult);
        
        /// <summary>
        /// FirmwareFileName is marshalled as a BSTR path. Under OPOS the call is only valid when
        /// CapUpdateFirmware is true.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(47)]
        public virtual extern int UpdateFirmware([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName);
        
        /// <summary>
        /// Explicit implementation, reachable only through a reference typed as IOPOSScale14. That
        /// cast makes the runtime QueryInterface the COM object, and it throws InvalidCastException
        /// if the object lacks the interface. No DispId appears here because the call goes through
        /// the interface's own layout.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale14.SOData([InAttribute()] int Status);
        
        /// <summary>
        /// Same In/Out pair as the class-level SODirectIO, reached through the IOPOSScale14 pointer
        /// instead.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale14.SODirectIO([InAttribute()] int EventNumber, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// Only pErrorResponse flows back, as in the class-level SOError.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale14.SOError([InAttribute()] int ResultCode, [InAttribute()] int ResultCodeExtended, [InAttribute()] int ErrorLocus, [InAttribute()] [OutAttribute()] ref int pErrorResponse);
        
        /// <summary>
        /// Hidden void call through IOPOSScale14 with OutputID passed by value.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale14.SOOutputCompleteDummy([InAttribute()] int OutputID);
        
        /// <summary>
        /// Hidden void call through IOPOSScale14; nothing returns to the caller.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale14.SOStatusUpdate([InAttribute()] int Data);
        
        /// <summary>
        /// Returns the COM object's int through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern int IOPOSScale14.SOProcessID();
        
        /// <summary>
        /// Read-only. Under OPOS it explains the outcome of the last Open in more detail than
        /// Open's return value.
        /// </summary>
        extern int IOPOSScale14.OpenResult {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Each read converts the returned BSTR into a new managed string. The text reflects the
        /// most recent CheckHealth.
        /// </summary>
        extern string IOPOSScale14.CheckHealthText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Read-only. Under OPOS it turns true after ClaimDevice succeeds and false after
        /// ReleaseDevice or Close.
        /// </summary>
        extern bool IOPOSScale14.Claimed {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Setting it to true starts device operation. For an exclusive device such as a scale,
        /// OPOS requires a successful claim first. Failure is reported through ResultCode, not
        /// through a return value.
        /// </summary>
        extern bool IOPOSScale14.DeviceEnabled {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// While true, OPOS holds events in the control's queue instead of delivering them. Setting
        /// it back to false lets the held events fire.
        /// </summary>
        extern bool IOPOSScale14.FreezeEvents {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Status of the most recent operation, which matters most after property sets because they
        /// return nothing.
        /// </summary>
        extern int IOPOSScale14.ResultCode {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Gives further detail when ResultCode alone does not explain a failure.
        /// </summary>
        extern int IOPOSScale14.ResultCodeExtended {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only OPOS state of the control, such as whether it is closed, idle, busy or in
        /// error.
        /// </summary>
        extern int IOPOSScale14.State {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Descriptive text from the COM object, converted from a BSTR on each read.
        /// </summary>
        extern string IOPOSScale14.ControlObjectDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Version packed into a single int rather than text.
        /// </summary>
        extern int IOPOSScale14.ControlObjectVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Describes the service the control loaded during Open, so it is meaningful only after
        /// Open succeeds.
        /// </summary>
        extern string IOPOSScale14.ServiceObjectDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Packed int version of the loaded service, read after Open.
        /// </summary>
        extern int IOPOSScale14.ServiceObjectVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Text describing the physical device, converted from a BSTR on each read.
        /// </summary>
        extern string IOPOSScale14.DeviceDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Under OPOS, the name the device was opened with, converted from a BSTR on each read.
        /// </summary>
        extern string IOPOSScale14.DeviceName {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Same health check as the class method, but called through the IOPOSScale14 pointer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.CheckHealth([InAttribute()] int Level);
        
        /// <summary>
        /// Claim with a millisecond Timeout through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.ClaimDevice([InAttribute()] int Timeout);
        
        /// <summary>
        /// Clears queued input through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.ClearInput();
        
        /// <summary>
        /// Closes through IOPOSScale14. The same object is closed for every view, because all views
        /// wrap one COM instance.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.Close();
        
        /// <summary>
        /// Device-specific command with In/Out pData and pString through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.DirectIO([InAttribute()] int Command, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// Opens through IOPOSScale14, with DeviceName sent as a BSTR.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.Open([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string DeviceName);
        
        /// <summary>
        /// Releases the claim through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.ReleaseDevice();
        
        /// <summary>
        /// Uses the same three implied decimals as ReadWeight. For example, 15000 means 15 of
        /// WeightUnit.
        /// </summary>
        extern int IOPOSScale14.MaximumWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only int naming the unit in which weights are reported.
        /// </summary>
        extern int IOPOSScale14.WeightUnit {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only int, distinct from WeightUnit, supplied by the COM object.
        /// </summary>
        extern int IOPOSScale14.WeightUnits {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Reads weight into pWeightData through IOPOSScale14, with Timeout in milliseconds.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.ReadWeight(out int pWeightData, [InAttribute()] int Timeout);
        
        /// <summary>
        /// Under OPOS it controls how binary data is packed into string parameters such as
        /// DirectIO's pString. Change it only when both sides agree on the packing.
        /// </summary>
        extern int IOPOSScale14.BinaryConversion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-only flag for whether the scale has a display.
        /// </summary>
        extern bool IOPOSScale14.CapDisplay {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// When true, OPOS disables the device after each data event. A caller that wants another
        /// reading must set DeviceEnabled again.
        /// </summary>
        extern bool IOPOSScale14.AutoDisable {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-only int telling how much power reporting the device supports. PowerNotify is only
        /// worth setting when this allows it.
        /// </summary>
        extern int IOPOSScale14.CapPowerReporting {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Number of queued data events not yet delivered, read-only.
        /// </summary>
        extern int IOPOSScale14.DataCount {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Under OPOS a queued data event fires only while this is true, and the control sets it
        /// back to false after each delivery. A caller that wants the next event must set it true
        /// again.
        /// </summary>
        extern bool IOPOSScale14.DataEventEnabled {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Under OPOS this may only be set while DeviceEnabled is false, so set it before enabling.
        /// </summary>
        extern int IOPOSScale14.PowerNotify {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-only int giving the current power state as reported by the device.
        /// </summary>
        extern int IOPOSScale14.PowerState {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// When true, ReadWeight returns immediately and the weight is delivered as a data event.
        /// When false, ReadWeight blocks up to its Timeout.
        /// </summary>
        extern bool IOPOSScale14.AsyncMode {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-only. DisplayText is only usable when this is true.
        /// </summary>
        extern bool IOPOSScale14.CapDisplayText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only. When true, the scale uses UnitPrice to produce SalesPrice.
        /// </summary>
        extern bool IOPOSScale14.CapPriceCalculating {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only. TareWeight can only be set when this is true.
        /// </summary>
        extern bool IOPOSScale14.CapTareWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only. Under OPOS ZeroScale is only accepted when this is true.
        /// </summary>
        extern bool IOPOSScale14.CapZeroScale {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Upper limit on the length of the string DisplayText will take.
        /// </summary>
        extern int IOPOSScale14.MaxDisplayTextChars {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returned as COM CURRENCY, a 64-bit integer scaled by 10,000. A price of 2.5 travels as
        /// 25000 and arrives as the decimal 2.5.
        /// </summary>
        extern decimal IOPOSScale14.SalesPrice {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            get;
        }
        
        /// <summary>
        /// Uses the same three implied decimals as weights, so a 0.2 unit tare is written as 200.
        /// </summary>
        extern int IOPOSScale14.TareWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Currency is marshalled in both directions. The setter turns the decimal into a CURRENCY
        /// with four fractional digits, so any finer fraction is not carried. A value outside the
        /// CURRENCY range cannot be sent.
        /// </summary>
        extern decimal IOPOSScale14.UnitPrice {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.Currency)]
            set;
        }
        
        /// <summary>
        /// Text display through IOPOSScale14, limited by MaxDisplayTextChars.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.DisplayText([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Data);
        
        /// <summary>
        /// Zeroes the scale through IOPOSScale14, subject to CapZeroScale.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.ZeroScale();
        
        /// <summary>
        /// Read-only. RetrieveStatistics is only useful when this is true.
        /// </summary>
        extern bool IOPOSScale14.CapStatisticsReporting {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only. Guards UpdateStatistics and ResetStatistics under OPOS.
        /// </summary>
        extern bool IOPOSScale14.CapUpdateStatistics {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Resets the named statistics through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.ResetStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// One ref BSTR serves as both request and reply, as in the class-level RetrieveStatistics.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.RetrieveStatistics([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string pStatisticsBuffer);
        
        /// <summary>
        /// Writes statistics through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.UpdateStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// Read-only. Check it before calling CompareFirmwareVersion.
        /// </summary>
        extern bool IOPOSScale14.CapCompareFirmwareVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only. Check it before calling UpdateFirmware.
        /// </summary>
        extern bool IOPOSScale14.CapUpdateFirmware {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Return value and pResult carry separate answers through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.CompareFirmwareVersion([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName, out int pResult);
        
        /// <summary>
        /// Starts a firmware update from the named file through IOPOSScale14.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale14.UpdateFirmware([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName);
        
        /// <summary>
        /// Read-only. StatusNotify and ScaleLiveWeight are only meaningful when this is true.
        /// </summary>
        extern bool IOPOSScale14.CapStatusUpdate {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only int describing the live reading state when status updates are enabled.
        /// </summary>
        extern int IOPOSScale14.ScaleLiveWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Under OPOS this is set while the device is disabled, and it enables status-update events
        /// that report live weight changes.
        /// </summary>
        extern int IOPOSScale14.StatusNotify {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// The member set starts again for IOPOSScale15. A cast to IOPOSScale15 triggers its own
        /// QueryInterface, so an object may answer to one of these interfaces and not another.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale15.SOData([InAttribute()] int Status);
        
        /// <summary>
        /// In/Out pData and pString through IOPOSScale15, marshalled like the other SODirectIO
        /// members.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale15.SODirectIO([InAttribute()] int EventNumber, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// Three inputs plus the ref pErrorResponse through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale15.SOError([InAttribute()] int ResultCode, [InAttribute()] int ResultCodeExtended, [InAttribute()] int ErrorLocus, [InAttribute()] [OutAttribute()] ref int pErrorResponse);
        
        /// <summary>
        /// Hidden void call with OutputID through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale15.SOOutputCompleteDummy([InAttribute()] int OutputID);
        
        /// <summary>
        /// Hidden void call with Data through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale15.SOStatusUpdate([InAttribute()] int Data);
        
        /// <summary>
        /// Int returned through IOPOSScale15 with no input.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern int IOPOSScale15.SOProcessID();
        
        /// <summary>
        /// Open outcome detail read through the IOPOSScale15 pointer. The value comes from the
        /// shared COM object, not from this view.
        /// </summary>
        extern int IOPOSScale15.OpenResult {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// BSTR text from the last CheckHealth, read through IOPOSScale15.
        /// </summary>
        extern string IOPOSScale15.CheckHealthText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Claim status read through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.Claimed {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Enabling through IOPOSScale15 follows the same claim-first rule as the other views.
        /// </summary>
        extern bool IOPOSScale15.DeviceEnabled {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Holds events while true, set through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.FreezeEvents {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Last operation's status through IOPOSScale15. Read it straight after a property set to
        /// see whether the set took effect.
        /// </summary>
        extern int IOPOSScale15.ResultCode {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Extended status through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.ResultCodeExtended {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Control state through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.State {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Control description as a BSTR through IOPOSScale15.
        /// </summary>
        extern string IOPOSScale15.ControlObjectDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Packed control version through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.ControlObjectVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Loaded service description through IOPOSScale15, meaningful after Open.
        /// </summary>
        extern string IOPOSScale15.ServiceObjectDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Packed service version through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.ServiceObjectVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Device description through IOPOSScale15.
        /// </summary>
        extern string IOPOSScale15.DeviceDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Device name through IOPOSScale15.
        /// </summary>
        extern string IOPOSScale15.DeviceName {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Health check through IOPOSScale15. Its text lands in CheckHealthText.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.CheckHealth([InAttribute()] int Level);
        
        /// <summary>
        /// Claim with a millisecond timeout through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.ClaimDevice([InAttribute()] int Timeout);
        
        /// <summary>
        /// Clears queued input through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.ClearInput();
        
        /// <summary>
        /// Closes through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.Close();
        
        /// <summary>
        /// Device-specific command through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.DirectIO([InAttribute()] int Command, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// Opens by name through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.Open([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string DeviceName);
        
        /// <summary>
        /// Releases the claim through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.ReleaseDevice();
        
        /// <summary>
        /// Capacity with three implied decimals, read through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.MaximumWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Reporting unit through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.WeightUnit {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only int through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.WeightUnits {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Weight read through IOPOSScale15. It returns at once when AsyncMode is true.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.ReadWeight(out int pWeightData, [InAttribute()] int Timeout);
        
        /// <summary>
        /// Binary packing mode through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.BinaryConversion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Display presence flag through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapDisplay {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Self-disable after each data event, set through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.AutoDisable {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Power reporting capability through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.CapPowerReporting {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Queued event count through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.DataCount {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Must be set true again after each data event, here through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.DataEventEnabled {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Set before enabling the device, here through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.PowerNotify {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Power state through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.PowerState {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Switches ReadWeight between blocking and event delivery, through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.AsyncMode {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Gate for DisplayText, read through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapDisplayText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Price calculation capability through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapPriceCalculating {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Gate for TareWeight, read through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapTareWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Gate for ZeroScale, read through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapZeroScale {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Display text length limit through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.MaxDisplayTextChars {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// CURRENCY scaled by 10,000, converted to decimal, through IOPOSScale15.
        /// </summary>
        extern decimal IOPOSScale15.SalesPrice {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            get;
        }
        
        /// <summary>
        /// Tare in thousandths of the weight unit through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.TareWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// CURRENCY marshalled both ways through IOPOSScale15, keeping four fractional digits.
        /// </summary>
        extern decimal IOPOSScale15.UnitPrice {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.Currency)]
            set;
        }
        
        /// <summary>
        /// Text display through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.DisplayText([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Data);
        
        /// <summary>
        /// Zeroing through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.ZeroScale();
        
        /// <summary>
        /// Statistics reporting capability through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapStatisticsReporting {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Statistics update capability through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapUpdateStatistics {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Statistics reset through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.ResetStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// Statistics request and reply in one ref BSTR through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.RetrieveStatistics([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string pStatisticsBuffer);
        
        /// <summary>
        /// Statistics write through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.UpdateStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// Firmware comparison capability through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapCompareFirmwareVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Firmware update capability through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapUpdateFirmware {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Firmware comparison with an out pResult through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.CompareFirmwareVersion([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName, out int pResult);
        
        /// <summary>
        /// Firmware update through IOPOSScale15.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale15.UpdateFirmware([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName);
        
        /// <summary>
        /// Status update capability through IOPOSScale15.
        /// </summary>
        extern bool IOPOSScale15.CapStatusUpdate {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Live weight state through IOPOSScale15.
        /// </summary>
        extern int IOPOSScale15.ScaleLiveWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Status event switch through IOPOSScale15, set while the device is disabled.
        /// </summary>
        extern int IOPOSScale15.StatusNotify {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// The same members start a third time for IOPOSScale18. Holding an IOPOSScale18 reference
        /// keeps a separate interface pointer, but it drives the same device state as the other
        /// views.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale18.SOData([InAttribute()] int Status);
        
        /// <summary>
        /// In/Out pData and pString through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale18.SODirectIO([InAttribute()] int EventNumber, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// Ref pErrorResponse through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale18.SOError([InAttribute()] int ResultCode, [InAttribute()] int ResultCodeExtended, [InAttribute()] int ErrorLocus, [InAttribute()] [OutAttribute()] ref int pErrorResponse);
        
        /// <summary>
        /// OutputID by value through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale18.SOOutputCompleteDummy([InAttribute()] int OutputID);
        
        /// <summary>
        /// Data by value through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern void IOPOSScale18.SOStatusUpdate([InAttribute()] int Data);
        
        /// <summary>
        /// Int with no input through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        extern int IOPOSScale18.SOProcessID();
        
        /// <summary>
        /// Open outcome detail through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.OpenResult {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Health text through IOPOSScale18.
        /// </summary>
        extern string IOPOSScale18.CheckHealthText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Claim status through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.Claimed {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Device enable through IOPOSScale18, which needs the claim first.
        /// </summary>
        extern bool IOPOSScale18.DeviceEnabled {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Event hold through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.FreezeEvents {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Last status through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.ResultCode {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Extended status through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.ResultCodeExtended {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Control state through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.State {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Control description through IOPOSScale18.
        /// </summary>
        extern string IOPOSScale18.ControlObjectDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Packed control version through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.ControlObjectVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Service description through IOPOSScale18.
        /// </summary>
        extern string IOPOSScale18.ServiceObjectDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Packed service version through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.ServiceObjectVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Device description through IOPOSScale18.
        /// </summary>
        extern string IOPOSScale18.DeviceDescription {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Device name through IOPOSScale18.
        /// </summary>
        extern string IOPOSScale18.DeviceName {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Health check through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.CheckHealth([InAttribute()] int Level);
        
        /// <summary>
        /// Claim through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.ClaimDevice([InAttribute()] int Timeout);
        
        /// <summary>
        /// Input clear through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.ClearInput();
        
        /// <summary>
        /// Close through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.Close();
        
        /// <summary>
        /// Device-specific command through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.DirectIO([InAttribute()] int Command, [InAttribute()] [OutAttribute()] ref int pData, [MarshalAsAttribute(UnmanagedType.BStr)] [InAttribute()] [OutAttribute()] ref string pString);
        
        /// <summary>
        /// Open through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.Open([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string DeviceName);
        
        /// <summary>
        /// Release through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.ReleaseDevice();
        
        /// <summary>
        /// Capacity through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.MaximumWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Reporting unit through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.WeightUnit {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only int through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.WeightUnits {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Weight read through IOPOSScale18, with a value such as 1250 standing for 1.250 units.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.ReadWeight(out int pWeightData, [InAttribute()] int Timeout);
        
        /// <summary>
        /// Binary packing mode through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.BinaryConversion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Display presence through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapDisplay {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Auto-disable setting through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.AutoDisable {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Power reporting capability through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.CapPowerReporting {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Queued event count through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.DataCount {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Data event gate through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.DataEventEnabled {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Power notification switch through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.PowerNotify {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Power state through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.PowerState {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Asynchronous read mode through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.AsyncMode {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Text display capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapDisplayText {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Price calculation capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapPriceCalculating {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Tare capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapTareWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Zeroing capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapZeroScale {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Display length limit through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.MaxDisplayTextChars {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Calculated price as CURRENCY through IOPOSScale18.
        /// </summary>
        extern decimal IOPOSScale18.SalesPrice {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            get;
        }
        
        /// <summary>
        /// Tare in thousandths through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.TareWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
        
        /// <summary>
        /// Unit price as CURRENCY both ways through IOPOSScale18.
        /// </summary>
        extern decimal IOPOSScale18.UnitPrice {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            [param: MarshalAsAttribute(UnmanagedType.Currency)]
            set;
        }
        
        /// <summary>
        /// Text display through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.DisplayText([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string Data);
        
        /// <summary>
        /// Zeroing through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.ZeroScale();
        
        /// <summary>
        /// Statistics reporting capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapStatisticsReporting {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Statistics update capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapUpdateStatistics {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Statistics reset through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.ResetStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// Statistics request and reply through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.RetrieveStatistics([InAttribute()] [OutAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string pStatisticsBuffer);
        
        /// <summary>
        /// Statistics write through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.UpdateStatistics([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// Firmware comparison capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapCompareFirmwareVersion {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Firmware update capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapUpdateFirmware {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Firmware comparison through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.CompareFirmwareVersion([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName, out int pResult);
        
        /// <summary>
        /// Firmware update through IOPOSScale18.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        extern int IOPOSScale18.UpdateFirmware([InAttribute()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName);
        
        /// <summary>
        /// Status update capability through IOPOSScale18.
        /// </summary>
        extern bool IOPOSScale18.CapStatusUpdate {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Live weight state through IOPOSScale18.
        /// </summary>
        extern int IOPOSScale18.ScaleLiveWeight {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Status event switch through IOPOSScale18. Like every member here, it reaches the one COM
        /// object behind this wrapper.
        /// </summary>
        extern int IOPOSScale18.StatusNotify {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            get;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [param: InAttribute()]
            set;
        }
    }
}
