/*
 * Declares the managed view of a COM dual interface for a weighing scale control, so .NET code can
 * call the COM object through a runtime-callable wrapper. Each member carries a DispId that
 * late-bound IDispatch callers use, while early-bound calls go through vtable slots taken from
 * declaration order, so members must not be reordered, inserted or removed. Every method and
 * accessor is InternalCall, so the runtime supplies the body by forwarding to the COM object and
 * no managed logic runs here. The interface derives from IOPOSScale.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace OposScale_1_9_Lib
{
	/// <summary>
	/// 4160 combines TypeLibTypeFlags.FDual (64) and FDispatchable (4096), which marks the
	/// interface as dual: reachable both through IDispatch and through the vtable. The Guid is the
	/// interface ID used in QueryInterface and must match the COM registration.
	/// </summary>
	[TypeLibType(4160)]
	[Guid("CCB91171-B81E-11D2-AB74-0040054C3719")]
	[ComImport]
	public interface IOPOSScale15 : IOPOSScale
	{
		/// <summary>
		/// TypeLibFunc(64) is TypeLibFuncFlags.FHidden, so this SO-prefixed member is hidden from
		/// type-library browsers but is still callable and still occupies its vtable slot.
		/// </summary>
		[TypeLibFunc(64)]
		[DispId(1)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SOData([In] int Status);

		/// <summary>
		/// Both pData and pString are in/out: the callee reads the caller's values, and whatever it
		/// writes back replaces the caller's variables. The string crosses as a BSTR.
		/// </summary>
		[TypeLibFunc(64)]
		[DispId(2)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SODirectIO([In] int EventNumber,
			[In] [Out] ref int pData,
			[In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string pString);

		/// <summary>
		/// pErrorResponse is in/out, so the value the callee stores there is written back into the
		/// caller's variable after the call.
		/// </summary>
		[TypeLibFunc(64)]
		[DispId(3)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SOError([In] int ResultCode,
			[In] int ResultCodeExtended,
			[In] int ErrorLocus,
			[In] [Out] ref int pErrorResponse);

		[TypeLibFunc(64)]
		[DispId(4)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SOOutputCompleteDummy([In] int OutputID);

		[TypeLibFunc(64)]
		[DispId(5)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void SOStatusUpdate([In] int Data);

		/// <summary>
		/// DispId 9 follows 5 here. Dispatch IDs need not be contiguous, but each must equal the ID
		/// the COM object assigns, or IDispatch calls reach the wrong member.
		/// </summary>
		[TypeLibFunc(64)]
		[DispId(9)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int SOProcessID();

		[DispId(49)]
		int OpenResult { [DispId(49)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(13)]
		string CheckHealthText { [DispId(13)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(14)]
		bool Claimed { [DispId(14)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// Read-write properties repeat the property's DispId on each accessor, and the two IDs
		/// must agree for the getter and setter to bind to the same dispatch member.
		/// </summary>
		[DispId(17)]
		bool DeviceEnabled { [DispId(17)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(17)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(18)]
		bool FreezeEvents { [DispId(18)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(18)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(22)]
		int ResultCode { [DispId(22)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(23)]
		int ResultCodeExtended { [DispId(23)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(24)]
		int State { [DispId(24)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(25)]
		string ControlObjectDescription { [DispId(25)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(26)]
		int ControlObjectVersion { [DispId(26)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(27)]
		string ServiceObjectDescription { [DispId(27)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(28)]
		int ServiceObjectVersion { [DispId(28)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(29)]
		string DeviceDescription { [DispId(29)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }

		[DispId(30)]
		string DeviceName { [DispId(30)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.BStr)] get; }

		/// <summary>
		/// PreserveSig is not set, so a failing HRESULT from the COM call is raised as an
		/// exception, and the int returned here is the method's retval rather than the HRESULT.
		/// </summary>
		[DispId(31)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int CheckHealth([In] int Level);

		[DispId(32)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ClaimDevice([In] int Timeout);

		[DispId(33)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ClearInput();

		[DispId(35)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int Close();

		/// <summary>
		/// pData and pString are in/out, as in SODirectIO, so a command can both pass values in and
		/// receive results through them.
		/// </summary>
		[DispId(36)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int DirectIO([In] int Command,
			[In] [Out] ref int pData,
			[In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string pString);

		[DispId(37)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int Open([In] [MarshalAs(UnmanagedType.BStr)] string DeviceName);

		[DispId(38)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ReleaseDevice();

		[DispId(57)]
		int MaximumWeight { [DispId(57)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(61)]
		int WeightUnit { [DispId(61)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(62)]
		int WeightUnits { [DispId(62)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// pWeightData is out-only: no value flows in, and the caller's variable receives what the
		/// COM object writes.
		/// </summary>
		[DispId(71)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ReadWeight(out int pWeightData, [In] int Timeout);

		[DispId(11)]
		int BinaryConversion { [DispId(11)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(11)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(51)]
		bool CapDisplay { [DispId(51)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(10)]
		bool AutoDisable { [DispId(10)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(10)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(12)]
		int CapPowerReporting { [DispId(12)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(15)]
		int DataCount { [DispId(15)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(16)]
		bool DataEventEnabled { [DispId(16)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(16)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(20)]
		int PowerNotify { [DispId(20)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(20)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(21)]
		int PowerState { [DispId(21)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(50)]
		bool AsyncMode { [DispId(50)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(50)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		[DispId(52)]
		bool CapDisplayText { [DispId(52)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(53)]
		bool CapPriceCalculating { [DispId(53)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(54)]
		bool CapTareWeight { [DispId(54)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(55)]
		bool CapZeroScale { [DispId(55)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(56)]
		int MaxDisplayTextChars { [DispId(56)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// Currency marshaling passes the value as a COM CURRENCY, a 64-bit integer scaled by
		/// 10,000, so only four decimal places carry across. For example, 2.5 crosses as 25000.
		/// </summary>
		[DispId(58)]
		decimal SalesPrice { [DispId(58)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Currency)] get; }

		[DispId(59)]
		int TareWeight { [DispId(59)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(59)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }

		/// <summary>
		/// Both the getter and the setter use Currency, so values written here are limited to the
		/// same four-decimal scaled form as SalesPrice.
		/// </summary>
		[DispId(60)]
		decimal UnitPrice { [DispId(60)][MethodImpl(MethodImplOptions.InternalCall)][return: MarshalAs(UnmanagedType.Currency)] get; [DispId(60)] [MethodImpl(MethodImplOptions.InternalCall)][param: In][param: MarshalAs(UnmanagedType.Currency)] set; }

		[DispId(70)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int DisplayText([In] [MarshalAs(UnmanagedType.BStr)] string Data);

		[DispId(72)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ZeroScale();

		[DispId(39)]
		bool CapStatisticsReporting { [DispId(39)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(40)]
		bool CapUpdateStatistics { [DispId(40)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(41)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ResetStatistics([In] [MarshalAs(UnmanagedType.BStr)] string StatisticsBuffer);

		/// <summary>
		/// The buffer is in/out: the caller's string is sent to the COM object, and the returned
		/// BSTR replaces it.
		/// </summary>
		[DispId(42)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int RetrieveStatistics([In] [Out] [MarshalAs(UnmanagedType.BStr)] ref string pStatisticsBuffer);

		[DispId(43)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int UpdateStatistics([In] [MarshalAs(UnmanagedType.BStr)] string StatisticsBuffer);

		[DispId(44)]
		bool CapCompareFirmwareVersion { [DispId(44)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(45)]
		bool CapUpdateFirmware { [DispId(45)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// pResult is an out value separate from the int return, so a caller gets both values from
		/// a single call.
		/// </summary>
		[DispId(46)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int CompareFirmwareVersion([In] [MarshalAs(UnmanagedType.BStr)] string FirmwareFileName,
			out int pResult);

		[DispId(47)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int UpdateFirmware([In] [MarshalAs(UnmanagedType.BStr)] string FirmwareFileName);

		[DispId(63)]
		bool CapStatusUpdate { [DispId(63)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		[DispId(64)]
		int ScaleLiveWeight { [DispId(64)][MethodImpl(MethodImplOptions.InternalCall)] get; }

		/// <summary>
		/// StatusNotify is the last member, so it holds the final vtable slot. New members appended
		/// after it keep the earlier slots unchanged.
		/// </summary>
		[DispId(65)]
		int StatusNotify { [DispId(65)][MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(65)] [MethodImpl(MethodImplOptions.InternalCall)][param: In] set; }
	}
}
