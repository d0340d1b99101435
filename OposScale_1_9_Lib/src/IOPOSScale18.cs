/*
 * Declares the managed interop view of a COM scale object, so .NET code can call it through a
 * runtime-callable wrapper. The runtime binds every member to the COM interface named by the GUID.
 * Strings are marshaled as BSTR and decimal prices as OLE CURRENCY. Methods return an int value
 * and hand back extra results through ref or out parameters. Properties get, and set where a
 * setter is declared, values held by the COM object.
 */
namespace OposScale_1_9_Lib
{
  using System;
  using System.Runtime.CompilerServices;
  using System.Runtime.InteropServices;
  
  /// <summary>
  /// The GUID must match the COM interface's IID; casting a wrapper whose object does not implement
  /// that IID throws InvalidCastException.
  /// </summary>
  [Guid("CCB92171-B81E-11D2-AB74-0040054C3719")]
  [TypeLibType((short) 4160)]
  [ComImport]
  public interface IOPOSScale18 : IOPOSScale
  {
    /// <summary>
    /// For a ComImport interface, declaration order fixes the vtable slot each call uses.
    /// Inserting, removing or reordering members shifts every later slot, so calls reach the wrong
    /// COM method even though the DispIds stay correct. Members of the inherited IOPOSScale add no
    /// slots to this layout.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1)]
    [TypeLibFunc((short) 64)]
    void SOData([In] int Status);
    
    /// <summary>
    /// Both ref parameters are marshaled in and copied back out, so the callee may replace pData
    /// and pString. The marshaler allocates and frees the BSTR for pString on each call.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(2)]
    [TypeLibFunc((short) 64)]
    void SODirectIO([In] int EventNumber, [In, Out] ref int pData, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string pString);
    
    /// <summary>
    /// Only pErrorResponse is copied back after the call; the three codes before it are passed in
    /// by value.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(3)]
    [TypeLibFunc((short) 64)]
    void SOError([In] int ResultCode, [In] int ResultCodeExtended, [In] int ErrorLocus, [In, Out] ref int pErrorResponse);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(4)]
    [TypeLibFunc((short) 64)]
    void SOOutputCompleteDummy([In] int OutputID);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(5)]
    [TypeLibFunc((short) 64)]
    void SOStatusUpdate([In] int Data);

    /// <summary>
    /// PreserveSig is not set, so the int is the COM retval. A failing HRESULT is thrown as an
    /// exception rather than returned.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(9)]
    [TypeLibFunc((short) 64)]
    int SOProcessID();

    /// <summary>
    /// The DispId is repeated on the getter, so the accessor and the property resolve to the same
    /// dispatch member.
    /// </summary>
    [DispId(49)]
    int OpenResult	{ [MethodImpl(MethodImplOptions.InternalCall), DispId(49)] get; }
    
    [DispId(13)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string CheckHealthText { [MethodImpl(MethodImplOptions.InternalCall), DispId(13)] [return: MarshalAs(UnmanagedType.BStr)] get; }
    
    [DispId(14)]
    bool Claimed { [MethodImpl(MethodImplOptions.InternalCall), DispId(14)] get; }
    
    /// <summary>
    /// The setter's parameter is In only: the value goes to the COM object and nothing is copied
    /// back. A failing HRESULT from the set is raised as an exception.
    /// </summary>
    [DispId(17)]
    bool DeviceEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(17)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(17)] [param: In] set; }

    [DispId(18)]
    bool FreezeEvents { [MethodImpl(MethodImplOptions.InternalCall), DispId(18)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(18)] [param: In] set; }
    
    [DispId(22)]
    int ResultCode { [MethodImpl(MethodImplOptions.InternalCall), DispId(22)] get; }
    
    [DispId(23)]
    int ResultCodeExtended { [MethodImpl(MethodImplOptions.InternalCall), DispId(23)] get; }
    
    [DispId(24)]
    int State { [MethodImpl(MethodImplOptions.InternalCall), DispId(24)] get; }
    
    [DispId(25)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ControlObjectDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(25)][return: MarshalAs(UnmanagedType.BStr)] get; }
    
    [DispId(26)]
    int ControlObjectVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(26)] get; }
    
    [DispId(27)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string ServiceObjectDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(27)][return: MarshalAs(UnmanagedType.BStr)] get; }
    
    [DispId(28)]
    int ServiceObjectVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(28)] get; }
    
    [DispId(29)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string DeviceDescription { [MethodImpl(MethodImplOptions.InternalCall), DispId(29)][return: MarshalAs(UnmanagedType.BStr)] get; }
    
    [DispId(30)]
    [return: MarshalAs(UnmanagedType.BStr)]
    string DeviceName { [MethodImpl(MethodImplOptions.InternalCall), DispId(30)][return: MarshalAs(UnmanagedType.BStr)] get; }
    
    /// <summary>
    /// Level is passed by value, and the int result comes back as the COM retval.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(31)]
    int CheckHealth([In] int Level);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(32)]
    int ClaimDevice([In] int Timeout);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(33)]
    int ClearInput();
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(35)]
    int Close();
    
    /// <summary>
    /// This uses the same in/out marshaling as SODirectIO, but here the callee's int result is
    /// returned to the caller as well.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(36)]
    int DirectIO([In] int Command, [In, Out] ref int pData, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string pString);
    
    /// <summary>
    /// DeviceName is converted to a fresh BSTR for the call; a null string crosses as a null BSTR.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(37)]
    int Open([In, MarshalAs(UnmanagedType.BStr)] string DeviceName);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(38)]
    int ReleaseDevice();
    
    [DispId(57)]
    int MaximumWeight { [MethodImpl(MethodImplOptions.InternalCall), DispId(57)] get; }
    
    [DispId(61)]
    int WeightUnit { [MethodImpl(MethodImplOptions.InternalCall), DispId(61)] get; }
    
    [DispId(62)]
    int WeightUnits { [MethodImpl(MethodImplOptions.InternalCall), DispId(62)] get; }
    
    /// <summary>
    /// pWeightData is out only, so no value is sent in. The value the COM object writes is read
    /// back after the call, separately from the int returned.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(71)]
    int ReadWeight(out int pWeightData, [In] int Timeout);
    
    /// <summary>
    /// The getter and setter share DispId 11, so late-bound reads and writes address the same
    /// property.
    /// </summary>
    [DispId(11)]
    int BinaryConversion { [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(11)] [param: In] set; }
    
    [DispId(51)]
    bool CapDisplay { [MethodImpl(MethodImplOptions.InternalCall), DispId(51)] get; }
    
    [DispId(10)]
    bool AutoDisable { [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(10)] [param: In] set; }
    
    [DispId(12)]
    int CapPowerReporting { [MethodImpl(MethodImplOptions.InternalCall), DispId(12)] get; }
    
    [DispId(15)]
    int DataCount { [MethodImpl(MethodImplOptions.InternalCall), DispId(15)] get; }
    
    [DispId(16)]
    bool DataEventEnabled { [MethodImpl(MethodImplOptions.InternalCall), DispId(16)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(16)] [param: In] set; }
    
    [DispId(20)]
    int PowerNotify { [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(20)] [param: In] set; }
    
    [DispId(21)]
    int PowerState { [MethodImpl(MethodImplOptions.InternalCall), DispId(21)] get; }
    
    [DispId(50)]
    bool AsyncMode { [MethodImpl(MethodImplOptions.InternalCall), DispId(50)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(50)] [param: In] set; }
    
    [DispId(52)]
    bool CapDisplayText { [MethodImpl(MethodImplOptions.InternalCall), DispId(52)] get; }
    
    [DispId(53)]
    bool CapPriceCalculating { [MethodImpl(MethodImplOptions.InternalCall), DispId(53)] get; }
    
    [DispId(54)]
    bool CapTareWeight { [MethodImpl(MethodImplOptions.InternalCall), DispId(54)] get; }
    
    [DispId(55)]
    bool CapZeroScale { [MethodImpl(MethodImplOptions.InternalCall), DispId(55)] get; }
    
    [DispId(56)]
    int MaxDisplayTextChars { [MethodImpl(MethodImplOptions.InternalCall), DispId(56)] get; }
    
    /// <summary>
    /// CURRENCY carries the decimal as a 64-bit integer scaled by 10,000, so 1.25 crosses as 12500,
    /// and only four decimal places can be represented.
    /// </summary>
    [DispId(58)]
    [return: MarshalAs(UnmanagedType.Currency)]
    decimal SalesPrice { [MethodImpl(MethodImplOptions.InternalCall), DispId(58)][return: MarshalAs(UnmanagedType.Currency)] get; }
    
    [DispId(59)]
    int TareWeight { [MethodImpl(MethodImplOptions.InternalCall), DispId(59)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(59)] [param: In] set; }
    
    /// <summary>
    /// The setter marshals the decimal to CURRENCY as well. Values outside CURRENCY's range cannot
    /// be converted, and digits past the fourth decimal place cannot be carried.
    /// </summary>
    [DispId(60)]
    [return: MarshalAs(UnmanagedType.Currency)]
    decimal UnitPrice { [MethodImpl(MethodImplOptions.InternalCall), DispId(60)][return: MarshalAs(UnmanagedType.Currency)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(60)] [param: In, MarshalAs(UnmanagedType.Currency)] set; }
    
    /// <summary>
    /// Data is sent in as a BSTR and nothing is copied back; the int return is the only result.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(70)]
    int DisplayText([In, MarshalAs(UnmanagedType.BStr)] string Data);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(72)]
    int ZeroScale();
    
    [DispId(39)]
    bool CapStatisticsReporting { [MethodImpl(MethodImplOptions.InternalCall), DispId(39)] get; }
    
    [DispId(40)]
    bool CapUpdateStatistics { [MethodImpl(MethodImplOptions.InternalCall), DispId(40)] get; }
    
    /// <summary>
    /// StatisticsBuffer travels in only, as a BSTR, so changes the callee makes to it are not seen
    /// by the caller.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(41)]
    int ResetStatistics([In, MarshalAs(UnmanagedType.BStr)] string StatisticsBuffer);
    
    /// <summary>
    /// pStatisticsBuffer is marshaled both ways: the caller's string is sent in, and the string the
    /// COM object leaves there replaces it on return.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(42)]
    int RetrieveStatistics([In, Out, MarshalAs(UnmanagedType.BStr)] ref string pStatisticsBuffer);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(43)]
    int UpdateStatistics([In, MarshalAs(UnmanagedType.BStr)] string StatisticsBuffer);
    
    [DispId(44)]
    bool CapCompareFirmwareVersion { [MethodImpl(MethodImplOptions.InternalCall), DispId(44)] get; }
    
    [DispId(45)]
    bool CapUpdateFirmware { [MethodImpl(MethodImplOptions.InternalCall), DispId(45)] get; }
    
    /// <summary>
    /// The comparison outcome arrives through pResult, while the int return is a separate value
    /// from the same call.
    /// </summary>
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(46)]
    int CompareFirmwareVersion([In, MarshalAs(UnmanagedType.BStr)] string FirmwareFileName, out int pResult);
    
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(47)]
    int UpdateFirmware([In, MarshalAs(UnmanagedType.BStr)] string FirmwareFileName);
    
    [DispId(63)]
    bool CapStatusUpdate { [MethodImpl(MethodImplOptions.InternalCall), DispId(63)] get; }
    
    /// <summary>
    /// This property is read-only, with no setter declared, unlike StatusNotify below.
    /// </summary>
    [DispId(64)]
    int ScaleLiveWeight { [MethodImpl(MethodImplOptions.InternalCall), DispId(64)] get; }
    
    /// <summary>
    /// The setter's In-only parameter sends the int to the COM object without reading anything
    /// back.
    /// </summary>
    [DispId(65)]
    int StatusNotify { [MethodImpl(MethodImplOptions.InternalCall), DispId(65)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(65)] [param: In] set; }
  }
}
