using System.Runtime.InteropServices;

namespace OposScanner_1_9_Lib
{
    /// <summary>
    /// Dual and dispatchable COM interface of the OPOS scanner control object, with the members the
    /// Windows Forms wrapper forwards to. DispIds are the ones the wrapper's members carry; the int
    /// results of the methods are OPOS result codes.
    /// </summary>
    [ComImport]
    [Guid("CCB93181-B81E-11D2-AB74-0040054C3719")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IOPOSScanner
    {
        /// <summary>
        /// Hidden: the service object calls these on the control object to have it
        /// raise the matching events.
        /// </summary>
        [DispId(1)] [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void SOData([In] int Status);

        [DispId(2)] [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void SODirectIO([In] int EventNumber, [In, Out] ref int pData, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string pString);

        [DispId(3)] [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void SOError([In] int ResultCode, [In] int ResultCodeExtended, [In] int ErrorLocus, [In, Out] ref int pErrorResponse);

        [DispId(4)] [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void SOOutputCompleteDummy([In] int OutputID);

        [DispId(5)] [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void SOStatusUpdate([In] int Data);

        [DispId(9)] [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        int SOProcessID();

        [DispId(49)]
        int OpenResult { get; }

        [DispId(13)]
        string CheckHealthText { [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(14)]
        bool Claimed { get; }

        [DispId(16)]
        bool DataEventEnabled { get; [param: In] set; }

        [DispId(17)]
        bool DeviceEnabled { get; [param: In] set; }

        [DispId(18)]
        bool FreezeEvents { get; [param: In] set; }

        [DispId(22)]
        int ResultCode { get; }

        [DispId(23)]
        int ResultCodeExtended { get; }

        [DispId(24)]
        int State { get; }

        [DispId(25)]
        string ControlObjectDescription { [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(26)]
        int ControlObjectVersion { get; }

        [DispId(27)]
        string ServiceObjectDescription { [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(28)]
        int ServiceObjectVersion { get; }

        [DispId(29)]
        string DeviceDescription { [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(30)]
        string DeviceName { [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(31)]
        int CheckHealth([In] int Level);

        [DispId(32)]
        int ClaimDevice([In] int Timeout);

        [DispId(33)]
        int ClearInput();

        [DispId(35)]
        int Close();

        [DispId(36)]
        int DirectIO([In] int Command, [In, Out] ref int pData, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string pString);

        [DispId(37)]
        int Open([In, MarshalAs(UnmanagedType.BStr)] string DeviceName);

        [DispId(38)]
        int ReleaseDevice();

        /// <summary>The label as read, with any prefix and suffix the device sends.</summary>
        [DispId(51)]
        string ScanData { [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(10)]
        bool AutoDisable { get; [param: In] set; }

        [DispId(11)]
        int BinaryConversion { get; [param: In] set; }

        [DispId(15)]
        int DataCount { get; }

        /// <summary>While true, ScanDataLabel and ScanDataType hold the decoded label and its type.</summary>
        [DispId(50)]
        bool DecodeData { get; [param: In] set; }

        [DispId(52)]
        string ScanDataLabel { [return: MarshalAs(UnmanagedType.BStr)] get; }

        [DispId(53)]
        int ScanDataType { get; }

        [DispId(12)]
        int CapPowerReporting { get; }

        [DispId(20)]
        int PowerNotify { get; [param: In] set; }

        [DispId(21)]
        int PowerState { get; }

        [DispId(39)]
        bool CapStatisticsReporting { get; }

        [DispId(40)]
        bool CapUpdateStatistics { get; }

        [DispId(41)]
        int ResetStatistics([In, MarshalAs(UnmanagedType.BStr)] string StatisticsBuffer);

        /// <summary>In/out: the names asked for go in, the statistics XML comes back.</summary>
        [DispId(42)]
        int RetrieveStatistics([In, Out, MarshalAs(UnmanagedType.BStr)] ref string pStatisticsBuffer);

        [DispId(43)]
        int UpdateStatistics([In, MarshalAs(UnmanagedType.BStr)] string StatisticsBuffer);
    }

    /// <summary>
    /// Outgoing (event) interface of the scanner control object; DispIds follow the SO methods that
    /// raise the events.
    /// </summary>
    [ComImport]
    [Guid("CCB90183-B81E-11D2-AB74-0040054C3719")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IOPOSScannerEvents
    {
        [DispId(1)]
        void DataEvent([In] int Status);

        [DispId(2)]
        void DirectIOEvent([In] int EventNumber, [In, Out] ref int pData, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string pString);

        [DispId(3)]
        void ErrorEvent([In] int ResultCode, [In] int ResultCodeExtended, [In] int ErrorLocus, [In, Out] ref int pErrorResponse);

        [DispId(5)]
        void StatusUpdateEvent([In] int Data);
    }
}
