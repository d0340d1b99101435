/*
 * Exposes a COM scale control to managed code: calls through this interface, made on a
 * runtime-callable wrapper, are turned by the runtime into COM calls with converted arguments. The
 * interface holds no managed state, so every property get, property set and method call reaches
 * the COM object, and each read fetches its value from it again. Members cover device open, claim
 * and enable, weighing, tare and zero, pricing, text display, statistics, firmware and status
 * notification. Strings cross as BSTRs and prices as COM CURRENCY, as each member's marshaling
 * attribute states. Dispatch ids and member order must match the COM side.
 */
namespace OposScale_1_9_Lib {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// This GUID is the interface id the runtime passes to QueryInterface when a wrapped COM object
    /// is cast to this interface. It must equal the id in the COM type library, or the cast fails
    /// with an InvalidCastException.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CCB90171-B81E-11D2-AB74-0040054C3719")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4160)))]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface IOPOSScale14 : IOPOSScale {
        
        /// <summary>
        /// This member and the five after it carry the same TypeLibFunc flag, which the other
        /// members lack. Because signatures are not PreserveSig, a failing HRESULT from the COM
        /// object is thrown as a managed exception rather than returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(1)]
        void SOData([In()] int Status);
        
        /// <summary>
        /// Both pData and pString are in-out. The caller's values are sent to the COM object, and
        /// whatever it writes back replaces them after the call. For example, a pData of 5 becomes
        /// 7 if the object stores 7. pString crosses as a BSTR each way, so the variable ends up
        /// holding a new string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(2)]
        void SODirectIO([In()] int EventNumber, [In()] [Out()] ref int pData, [In()] [Out()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string pString);
        
        /// <summary>
        /// Only pErrorResponse travels both ways. The three codes before it are input only, so the
        /// COM object's reply reaches the caller solely through that ref argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(3)]
        void SOError([In()] int ResultCode, [In()] int ResultCodeExtended, [In()] int ErrorLocus, [In()] [Out()] ref int pErrorResponse);
        
        /// <summary>
        /// This call takes one input-only id and returns nothing, so a caller learns of a failure
        /// only through a thrown exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(4)]
        void SOOutputCompleteDummy([In()] int OutputID);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(5)]
        void SOStatusUpdate([In()] int Data);
        
        /// <summary>
        /// The returned int is the COM method's retval output, produced after a successful HRESULT.
        /// It is not the HRESULT itself.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(64)))]
        [System.Runtime.InteropServices.DispIdAttribute(9)]
        int SOProcessID();
        
        /// <summary>
        /// The DispId appears on the property and again on its accessor. Late-bound gets and puts
        /// use that id, so the two values must stay identical.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(49)]
        int OpenResult {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(49)]
            get;
        }
        
        /// <summary>
        /// The getter's BSTR is copied into a managed string by the marshaler, and the native BSTR
        /// is then freed. The caller owns only the managed copy.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(13)]
        string CheckHealthText {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(13)]
            get;
        }
        
        /// <summary>
        /// Only a getter is declared, so assigning Claimed through this interface does not compile.
        /// Its value comes from the COM object on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(14)]
        bool Claimed {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(14)]
            get;
        }
        
        /// <summary>
        /// Getter and setter share DispId 17. A late-bound put and get target the same id and
        /// differ only in their dispatch flags.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(17)]
        bool DeviceEnabled {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(17)]
            get;
            // [param: In()] marks the assigned value as input only, so the marshaler copies
            // nothing back to the caller after the set.
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(17)]
            set;
        }
        
        /// <summary>
        /// Like DeviceEnabled, this pair shares one DispId across both accessors. Each assignment
        /// is a separate COM call, so setting it twice sends two calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(18)]
        bool FreezeEvents {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(18)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(18)]
            set;
        }
        
        /// <summary>
        /// ResultCode and ResultCodeExtended are read-only here. Each read is a fresh COM call, so
        /// reading them after another call gives the values the object holds at that moment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(22)]
        int ResultCode {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(22)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(23)]
        int ResultCodeExtended {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(23)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(24)]
        int State {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(24)]
            get;
        }
        
        /// <summary>
        /// These description and version getters each return either a BSTR copied into a managed
        /// string or a plain int. None has a setter, so they cannot be changed through this
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(25)]
        string ControlObjectDescription {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(25)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(26)]
        int ControlObjectVersion {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(26)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(27)]
        string ServiceObjectDescription {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(27)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(28)]
        int ServiceObjectVersion {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(28)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(29)]
        string DeviceDescription {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(29)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(30)]
        string DeviceName {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.BStr)]
            [System.Runtime.InteropServices.DispIdAttribute(30)]
            get;
        }
        
        /// <summary>
        /// The returned int is the COM method's [out, retval] value, not its HRESULT. A failing
        /// HRESULT surfaces as an exception, so a returned int always comes from a call that
        /// reached the object successfully.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(31)]
        int CheckHealth([In()] int Level);
        
        /// <summary>
        /// Timeout is passed by value as input only. How long the COM object waits on it is decided
        /// on the COM side.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(32)]
        int ClaimDevice([In()] int Timeout);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(33)]
        int ClearInput();
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(35)]
        int Close();
        
        /// <summary>
        /// DirectIO uses the same in-out rules as SODirectIO but also returns an int. One call
        /// therefore hands back three values: the retval, the updated pData and the replaced
        /// pString.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(36)]
        int DirectIO([In()] int Command, [In()] [Out()] ref int pData, [In()] [Out()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string pString);
        
        /// <summary>
        /// DeviceName is converted to a BSTR for the duration of the call and freed afterward. A
        /// null managed string crosses as a null BSTR rather than an empty one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(37)]
        int Open([In()] [MarshalAsAttribute(UnmanagedType.BStr)] string DeviceName);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(38)]
        int ReleaseDevice();
        
        /// <summary>
        /// MaximumWeight, WeightUnit and WeightUnits are read-only ints. Each read is fetched from
        /// the COM object, so repeated reads can differ if the object's values change.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(57)]
        int MaximumWeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(57)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(61)]
        int WeightUnit {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(61)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(62)]
        int WeightUnits {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(62)]
            get;
        }
        
        /// <summary>
        /// pWeightData is out only, so nothing is sent in and the caller's variable needs no
        /// starting value. The weight arrives there and the status in the returned int. Parameter
        /// order matches the COM signature, so swapping pWeightData and Timeout would misroute both
        /// values.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(71)]
        int ReadWeight(out int pWeightData, [In()] int Timeout);
        
        /// <summary>
        /// Getter and setter share DispId 11. The setter's value is input only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(11)]
        int BinaryConversion {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(11)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(11)]
            set;
        }
        
        /// <summary>
        /// The Cap properties are read-only booleans. A false or true here reflects what the COM
        /// object reports on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(51)]
        bool CapDisplay {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(51)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(10)]
        bool AutoDisable {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(10)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(10)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(12)]
        int CapPowerReporting {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(12)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(15)]
        int DataCount {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(15)]
            get;
        }
        
        /// <summary>
        /// Getter and setter share DispId 16. Each assignment is forwarded as its own COM call, so
        /// setting the same value twice still reaches the object twice.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(16)]
        bool DataEventEnabled {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(16)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(20)]
        int PowerNotify {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(20)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(20)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(21)]
        int PowerState {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(21)]
            get;
        }
        
        /// <summary>
        /// The AsyncMode getter and setter share DispId 50, and the setter's value is input only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(50)]
        bool AsyncMode {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(50)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(50)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(52)]
        bool CapDisplayText {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(52)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(53)]
        bool CapPriceCalculating {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(53)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(54)]
        bool CapTareWeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(54)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(55)]
        bool CapZeroScale {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(55)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(56)]
        int MaxDisplayTextChars {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(56)]
            get;
        }
        
        /// <summary>
        /// SalesPrice crosses as COM CURRENCY, a 64-bit integer scaled by 10,000. For example,
        /// 12.3456 travels as 123456 and returns as decimal 12.3456, so only four decimal places
        /// survive.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(58)]
        decimal SalesPrice {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            [System.Runtime.InteropServices.DispIdAttribute(58)]
            get;
        }
        
        /// <summary>
        /// TareWeight is an int with both accessors under DispId 59. The value is passed by value,
        /// so no tare is written back on set.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(59)]
        int TareWeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(59)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(59)]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(60)]
        decimal UnitPrice {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Currency)]
            [System.Runtime.InteropServices.DispIdAttribute(60)]
            get;
            // On set, the decimal is converted to CURRENCY. A value with more than four decimal
            // places is rounded, so 1.23456 becomes 1.2346. A value beyond CURRENCY's 64-bit range
            // cannot be represented, and the conversion fails before any value reaches the object.
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Currency)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(60)]
            set;
        }
        
        /// <summary>
        /// Data is converted to an input-only BSTR. The COM object's changes to it, if any, are not
        /// copied back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(70)]
        int DisplayText([In()] [MarshalAsAttribute(UnmanagedType.BStr)] string Data);
        
        /// <summary>
        /// ZeroScale takes no arguments. Its only output is the returned int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(72)]
        int ZeroScale();
        
        [System.Runtime.InteropServices.DispIdAttribute(39)]
        bool CapStatisticsReporting {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(39)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(40)]
        bool CapUpdateStatistics {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(40)]
            get;
        }
        
        /// <summary>
        /// ResetStatistics and UpdateStatistics take their buffer as an input-only BSTR, unlike
        /// RetrieveStatistics, whose buffer is in-out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(41)]
        int ResetStatistics([In()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        /// <summary>
        /// The caller's string is sent in, and the string the COM object writes back replaces it
        /// after the call. A null passed in crosses as a null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(42)]
        int RetrieveStatistics([In()] [Out()] [MarshalAsAttribute(UnmanagedType.BStr)] ref string pStatisticsBuffer);
        
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(43)]
        int UpdateStatistics([In()] [MarshalAsAttribute(UnmanagedType.BStr)] string StatisticsBuffer);
        
        [System.Runtime.InteropServices.DispIdAttribute(44)]
        bool CapCompareFirmwareVersion {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(44)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(45)]
        bool CapUpdateFirmware {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(45)]
            get;
        }
        
        /// <summary>
        /// Two values come back: pResult through the out argument, and the call's status through
        /// the returned int. FirmwareFileName is input only.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(46)]
        int CompareFirmwareVersion([In()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName, out int pResult);
        
        /// <summary>
        /// FirmwareFileName is passed as an input-only BSTR, and the outcome comes back only as the
        /// returned int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(47)]
        int UpdateFirmware([In()] [MarshalAsAttribute(UnmanagedType.BStr)] string FirmwareFileName);
        
        [System.Runtime.InteropServices.DispIdAttribute(63)]
        bool CapStatusUpdate {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(63)]
            get;
        }
        
        /// <summary>
        /// ScaleLiveWeight is read-only, and each read asks the COM object for its current value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(64)]
        int ScaleLiveWeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(64)]
            get;
        }
        
        /// <summary>
        /// Getter and setter share DispId 65, and the setter's value is input only. This is the
        /// last member, so a new member added below it takes the next vtable slot without shifting
        /// existing ones.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(65)]
        int StatusNotify {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(65)]
            get;
            [param: In()]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(65)]
            set;
        }
    }
}
