/*
 * Managed COM interop declarations for a licensed control. There are two hidden interfaces,
 * MetroX___v0 and MetroX___v1, with identical members, DispIds and slot order but different
 * interface ids. There is also the coclass MetroXClass, which the runtime creates from its class
 * id and whose events come out through the __MetroX source interface. Every member is an
 * InternalCall with no managed body, so the runtime forwards each call to the COM object,
 * marshaling strings as BSTR and bool as a COM boolean.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Runtime.CompilerServices;
namespace MetroX2
{
	/// <summary>
	/// This imported interface has no InterfaceType attribute, so the runtime treats it as dual,
	/// and early-bound calls go through the vtable in declaration order. Reordering, inserting or
	/// removing members shifts every later slot and calls the wrong native function. The DispIds
	/// only govern late-bound dispatch.
	/// </summary>
	[ComImport,TypeLibType(TypeLibTypeFlags.FHidden),Guid("322BDDBB-0CF6-11D3-B2B2-006008A34217")]
	public interface MetroX___v0
	{
		/// <summary>
		/// The getter and setter share one DispId because IDispatch tells them apart by the invoke
		/// flag (property get versus put), not by id.
		/// </summary>
		[DispId(1745027072)]
		string SetupString
		{
			// The marshaler converts the returned BSTR to a managed string and frees the native
			// copy.
			[DispId(1745027072),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return:MarshalAs(UnmanagedType.BStr)]
			get;
			// [In] makes the string one-way, so anything the control does to its copy is not seen
			// by the caller.
			[DispId(1745027072),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			[param:MarshalAs(UnmanagedType.BStr)]
			set;
		}
		/// <summary>
		/// MapSize and ComPort are 16-bit, so only values from -32768 to 32767 can be passed.
		/// </summary>
		[DispId(1745027073)]
		short MapSize
		{
			[DispId(1745027073),MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027073),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			set;
		}
		[DispId(1745027074)]
		string ScannerConfig
		{
			[DispId(1745027074),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return:MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId(1745027074),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			[param:MarshalAs(UnmanagedType.BStr)]
			set;
		}
		[DispId(1745027075)]
		short ComPort
		{
			[DispId(1745027075),MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027075),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			set;
		}
		/// <summary>
		/// Every argument is [In][Out] by reference, so after the call the caller's port, map size
		/// and config strings hold whatever the control wrote back. The trailing scanner config is
		/// marked optional in the COM signature, and the short result is returned unchanged.
		/// </summary>
		[DispId(1610809348)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		short Create([In][Out]ref short intPort,[In][Out]ref short intMapSize,[In][Out][MarshalAs(UnmanagedType.BStr)]ref string strConfigString,[In][Out][Optional][MarshalAs(UnmanagedType.BStr)]ref string strScannerConfig);
		/// <summary>
		/// GetSettings through GetSettings5 are separate dispatch members, and each numbered form
		/// keeps the previous parameters and adds one. GetSettings2 takes bIsFocusBT, 3 appends
		/// bGetExtendedParsing, 4 puts bHasMultipleInterfaces first, and 5 puts a 16-bit
		/// iScannerType before that.
		/// </summary>
		[DispId(1610809350)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings();
		[DispId(1610809352)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void ResetUI();
		[DispId(1610809357)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettings();
		[DispId(1610809367)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool IsUsbScanner();
		/// <summary>
		/// Same pattern as GetSettings: Ex takes bSendSUB, 2 appends bIsFocusBT, 3 appends
		/// bSetExtendedParsing, 4 prepends bHasMultipleInterfaces and 5 prepends iScannerType.
		/// </summary>
		[DispId(1610809374)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx([In]bool bSendSUB);
		[DispId(1610809382)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool Initialize([In]bool UseMSComm);
		[DispId(1610809384)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings2([In]bool bIsFocusBT);
		[DispId(1610809390)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx2([In]bool bSendSUB,[In]bool bIsFocusBT);
		[DispId(1610809395)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void InitializeIfNecessary();
		[DispId(1610809398)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings3([In]bool bIsFocusBT,[In]bool bGetExtendedParsing);
		[DispId(1610809406)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx3([In]bool bSendSUB,[In]bool bIsFocusBT,[In]bool bSetExtendedParsing);
		[DispId(1610809409)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings4([In]bool bHasMultipleInterfaces,[In]bool bIsFocusBT,[In]bool bGetExtendedParsing);
		[DispId(1610809415)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx4([In]bool bHasMultipleInterfaces,[In]bool bSendSUB,[In]bool bIsFocusBT,[In]bool bSetExtendedParsing);
		[DispId(1610809418)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings5([In]short iScannerType,[In]bool bHasMultipleInterfaces,[In]bool bIsFocusBT,[In]bool bGetExtendedParsing);
		[DispId(1610809424)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx5([In]short iScannerType,[In]bool bHasMultipleInterfaces,[In]bool bSendSUB,[In]bool bIsFocusBT,[In]bool bSetExtendedParsing);
	}
	/// <summary>
	/// Duplicates MetroX___v0 member for member, with the same DispIds and slot order, but is
	/// requested from the object under its own interface id. A change to one declaration does not
	/// carry over to the other.
	/// </summary>
	[ComImport,TypeLibType(TypeLibTypeFlags.FHidden),Guid("8583A99C-9785-4894-85E0-44A0A50C8307")]
	public interface MetroX___v1
	{
		[DispId(1745027072)]
		string SetupString
		{
			[DispId(1745027072),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return:MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId(1745027072),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			[param:MarshalAs(UnmanagedType.BStr)]
			set;
		}
		[DispId(1745027073)]
		short MapSize
		{
			[DispId(1745027073),MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027073),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			set;
		}
		[DispId(1745027074)]
		string ScannerConfig
		{
			[DispId(1745027074),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[return:MarshalAs(UnmanagedType.BStr)]
			get;
			[DispId(1745027074),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			[param:MarshalAs(UnmanagedType.BStr)]
			set;
		}
		[DispId(1745027075)]
		short ComPort
		{
			[DispId(1745027075),MethodImplAttribute(MethodImplOptions.InternalCall)]
			get;
			[DispId(1745027075),MethodImplAttribute(MethodImplOptions.InternalCall)]
			[param:In]
			set;
		}
		[DispId(1610809348)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		short Create([In][Out]ref short intPort,[In][Out]ref short intMapSize,[In][Out][MarshalAs(UnmanagedType.BStr)]ref string strConfigString,[In][Out][Optional][MarshalAs(UnmanagedType.BStr)]ref string strScannerConfig);
		[DispId(1610809350)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings();
		[DispId(1610809352)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void ResetUI();
		[DispId(1610809357)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettings();
		[DispId(1610809367)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool IsUsbScanner();
		[DispId(1610809374)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx([In]bool bSendSUB);
		[DispId(1610809382)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool Initialize([In]bool UseMSComm);
		[DispId(1610809384)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings2([In]bool bIsFocusBT);
		[DispId(1610809390)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx2([In]bool bSendSUB,[In]bool bIsFocusBT);
		[DispId(1610809395)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		void InitializeIfNecessary();
		[DispId(1610809398)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings3([In]bool bIsFocusBT,[In]bool bGetExtendedParsing);
		[DispId(1610809406)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx3([In]bool bSendSUB,[In]bool bIsFocusBT,[In]bool bSetExtendedParsing);
		[DispId(1610809409)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings4([In]bool bHasMultipleInterfaces,[In]bool bIsFocusBT,[In]bool bGetExtendedParsing);
		[DispId(1610809415)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx4([In]bool bHasMultipleInterfaces,[In]bool bSendSUB,[In]bool bIsFocusBT,[In]bool bSetExtendedParsing);
		[DispId(1610809418)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool GetSettings5([In]short iScannerType,[In]bool bHasMultipleInterfaces,[In]bool bIsFocusBT,[In]bool bGetExtendedParsing);
		[DispId(1610809424)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		bool SendSettingsEx5([In]short iScannerType,[In]bool bHasMultipleInterfaces,[In]bool bSendSUB,[In]bool bIsFocusBT,[In]bool bSetExtendedParsing);
	}
	/// <summary>
	/// Because of ComImport with a class id, constructing MetroXClass asks COM to create the object
	/// instead of running managed code. ClassInterfaceType.None stops the runtime from generating a
	/// class interface. ComSourceInterfaces names __MetroX, in a null-separated,
	/// double-null-terminated string, as the interface whose events the object raises.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None),Guid("322BDDBC-0CF6-11D3-B2B2-006008A34217"),ComSourceInterfaces("MetroX2.__MetroX\0\0"),TypeLibType(TypeLibTypeFlags.FControl | TypeLibTypeFlags.FLicensed),ComImport]
	public class MetroXClass : MetroX, _MetroX, __MetroX_Event
	{
		/// <summary>
		/// These extern virtual members repeat the interface methods with the same DispIds, so
		/// calls on a MetroXClass reference are forwarded to the COM object too.
		/// </summary>
		[DispId(1610809348)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern short Create([In][Out]ref short intPort, [In][Out]ref short intMapSize, [In][Out][MarshalAs(UnmanagedType.BStr)]ref string strConfigString, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)]ref string strScannerConfig);
		[DispId(1610809350)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool GetSettings();
		[DispId(1610809352)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern void ResetUI();
		[DispId(1610809357)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool SendSettings();
		[DispId(1610809367)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool IsUsbScanner();
		[DispId(1610809374)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool SendSettingsEx([In]bool bSendSUB);
		[DispId(1610809382)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool Initialize([In]bool UseMSComm);
		[DispId(1610809384)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool GetSettings2([In]bool bIsFocusBT);
		[DispId(1610809390)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool SendSettingsEx2([In]bool bSendSUB, [In]bool bIsFocusBT);
		[DispId(1610809395)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern void InitializeIfNecessary();
		[DispId(1610809398)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool GetSettings3([In]bool bIsFocusBT, [In]bool bGetExtendedParsing);
		[DispId(1610809406)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool SendSettingsEx3([In]bool bSendSUB, [In]bool bIsFocusBT, [In]bool bSetExtendedParsing);
		[DispId(1610809409)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool GetSettings4([In]bool bHasMultipleInterfaces, [In]bool bIsFocusBT, [In]bool bGetExtendedParsing);
		[DispId(1610809415)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool SendSettingsEx4([In]bool bHasMultipleInterfaces, [In]bool bSendSUB, [In]bool bIsFocusBT, [In]bool bSetExtendedParsing);
		[DispId(1610809418)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool GetSettings5([In]short iScannerType, [In]bool bHasMultipleInterfaces, [In]bool bIsFocusBT, [In]bool bGetExtendedParsing);
		[DispId(1610809424)]
		[MethodImplAttribute(MethodImplOptions.InternalCall)]
		public virtual extern bool SendSettingsEx5([In]short iScannerType, [In]bool bHasMultipleInterfaces, [In]bool bSendSUB, [In]bool bIsFocusBT, [In]bool bSetExtendedParsing);
	}
}
