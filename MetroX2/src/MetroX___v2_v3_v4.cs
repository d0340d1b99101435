#pragma warning disable CS1591

namespace MetroX2
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport means the runtime supplies no implementation: casting a COM object to this type
    /// performs a QueryInterface for the GUID below, and the cast throws InvalidCastException if
    /// the object does not answer it. Because the interface is dual, declaration order fixes each
    /// member's vtable slot after those of IDispatch. Inserting, removing or reordering members
    /// sends early-bound calls to the wrong method, even though the DispIds still match.
    /// </summary>
    [ComImport()]
    [Guid("6BAC85D5-50D1-4F26-BF26-C587F8C66654")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface MetroX___v2
    {
        /// <summary>
        /// The getter and setter share one DispId because IDispatch tells a property get from a put
        /// by its invoke flags, not by ID. The value is a 16-bit short, so nothing above 32767 can
        /// pass.
        /// </summary>
        [DispId(1745027075)]
        short ComPort {
            [DispId(1745027075)]
            get;
            [DispId(1745027075)]
            set;
        }
        
        /// <summary>
        /// All four arguments are passed by reference, so the object can overwrite the caller's
        /// variables, including replacing either string. Each string travels as a BSTR copy and is
        /// converted back into a new .NET string on return. Optional lets late-bound callers leave
        /// out strScannerConfig, and the short return carries whatever value the object reports.
        /// </summary>
        [DispId(1610809348)]
        short Create(
                        ref short intPort, 
                        ref short intMapSize, 
                        [MarshalAs(UnmanagedType.BStr)] ref string strConfigString, 
                        [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string strScannerConfig);
        
        /// <summary>
        /// In COM interop, bool returns and parameters marshal as VARIANT_BOOL by default, so the
        /// object's 0 reads as false and any nonzero value reads as true.
        /// </summary>
        [DispId(1610809350)]
        bool GetSettings();
        
        /// <summary>
        /// No member here sets PreserveSig, so a failing HRESULT from any call is thrown as an
        /// exception rather than returned. For void members such as this one, that exception is the
        /// only sign of failure.
        /// </summary>
        [DispId(1610809352)]
        void ResetUI();

        [DispId(1745027074)]
        string ScannerConfig {
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            // The setter's value is marked In, so the string is marshaled to the object only and
            // nothing is copied back from the put.
            [DispId(1745027074)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }

        [DispId(1745027073)]
        short MapSize {
            [DispId(1745027073)]
            get;
            [DispId(1745027073)]
            set;
        }
        
        [DispId(1610809357)]
        bool SendSettings();

        [DispId(1745027072)]
        string SetupString {
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027072)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }
        
        [DispId(1610809367)]
        bool IsUsbScanner();
        
        /// <summary>
        /// COM has no overloading, so each arity of SendSettingsEx is a separate member with its
        /// own DispId. Late-bound callers must therefore choose the version by name, not by
        /// argument count. New parameters appear at the front (bHasMultipleInterfaces in version 4,
        /// iScannerType in version 5) or at the end, as in versions 2 and 3.
        /// </summary>
        [DispId(1610809374)]
        bool SendSettingsEx(
                        bool bSendSUB);
        
        [DispId(1610809382)]
        bool Initialize(
                        bool UseMSComm);
        
        [DispId(1610809384)]
        bool GetSettings2(
                        bool bIsFocusBT);
        
        [DispId(1610809390)]
        bool SendSettingsEx2(
                        bool bSendSUB, 
                        bool bIsFocusBT);
        
        [DispId(1610809395)]
        void InitializeIfNecessary();
        
        [DispId(1610809398)]
        bool GetSettings3(
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809406)]
        bool SendSettingsEx3(
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
        
        [DispId(1610809409)]
        bool GetSettings4(
                        bool bHasMultipleInterfaces, 
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809415)]
        bool SendSettingsEx4(
                        bool bHasMultipleInterfaces, 
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
        
        /// <summary>
        /// The Get and Send series do not place their flags alike: SendSettingsEx5 puts bSendSUB
        /// between bHasMultipleInterfaces and bIsFocusBT, while GetSettings5 has no such flag.
        /// Positional arguments must follow each signature exactly, or a flag lands in the wrong
        /// slot with no compile error.
        /// </summary>
        [DispId(1610809418)]
        bool GetSettings5(
                        short iScannerType, 
                        bool bHasMultipleInterfaces, 
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809424)]
        bool SendSettingsEx5(
                        short iScannerType, 
                        bool bHasMultipleInterfaces, 
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
    }
    
    /// <summary>
    /// The member list repeats the previous interface slot for slot under a different GUID. Code
    /// written against one of the three can switch to another by changing only the cast, provided
    /// the object answers QueryInterface for the new GUID.
    /// </summary>
    [ComImport()]
    [Guid("C0944A65-667C-4740-8A31-959BA5BE9684")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface MetroX___v3
    {
        [DispId(1745027075)]
        short ComPort {
            [DispId(1745027075)]
            get;
            [DispId(1745027075)]
            set;
        }
        
        [DispId(1610809348)]
        short Create(
                        ref short intPort, 
                        ref short intMapSize, 
                        [MarshalAs(UnmanagedType.BStr)] ref string strConfigString, 
                        [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string strScannerConfig);
        
        [DispId(1610809350)]
        bool GetSettings();
        
        [DispId(1610809352)]
        void ResetUI();

        [DispId(1745027074)]
        string ScannerConfig {
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027074)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }

        [DispId(1745027073)]
        short MapSize {
            [DispId(1745027073)]
            get;
            [DispId(1745027073)]
            set;
        }
        
        [DispId(1610809357)]
        bool SendSettings();

        [DispId(1745027072)]
        string SetupString {
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027072)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }
        
        [DispId(1610809367)]
        bool IsUsbScanner();
        
        [DispId(1610809374)]
        bool SendSettingsEx(
                        bool bSendSUB);
        
        [DispId(1610809382)]
        bool Initialize(
                        bool UseMSComm);
        
        [DispId(1610809384)]
        bool GetSettings2(
                        bool bIsFocusBT);
        
        [DispId(1610809390)]
        bool SendSettingsEx2(
                        bool bSendSUB, 
                        bool bIsFocusBT);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so a caller learns of failure only through an
        /// exception raised from the HRESULT.
        /// </summary>
        [DispId(1610809395)]
        void InitializeIfNecessary();
        
        [DispId(1610809398)]
        bool GetSettings3(
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809406)]
        bool SendSettingsEx3(
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
        
        [DispId(1610809409)]
        bool GetSettings4(
                        bool bHasMultipleInterfaces, 
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809415)]
        bool SendSettingsEx4(
                        bool bHasMultipleInterfaces, 
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
        
        [DispId(1610809418)]
        bool GetSettings5(
                        short iScannerType, 
                        bool bHasMultipleInterfaces, 
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809424)]
        bool SendSettingsEx5(
                        short iScannerType, 
                        bool bHasMultipleInterfaces, 
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
    }

    /// <summary>
    /// This third GUID carries the same member list again. When editing, keep its order identical
    /// to the object's layout for this GUID, because matching DispIds do not protect early-bound
    /// calls whose offsets come from position.
    /// </summary>
    [ComImport()]
    [Guid("C21A551B-4F4A-40DA-9BA9-B73E759BEB51")]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface MetroX___v4
    {
        [DispId(1745027075)]
        short ComPort {
            [DispId(1745027075)]
            get;
            [DispId(1745027075)]
            set;
        }
        
        [DispId(1610809348)]
        short Create(
                        ref short intPort, 
                        ref short intMapSize, 
                        [MarshalAs(UnmanagedType.BStr)] ref string strConfigString, 
                        [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string strScannerConfig);
        
        [DispId(1610809350)]
        bool GetSettings();
        
        [DispId(1610809352)]
        void ResetUI();

        [DispId(1745027074)]
        string ScannerConfig {
            [DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027074)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }

        [DispId(1745027073)]
        short MapSize {
            [DispId(1745027073)]
            get;
            [DispId(1745027073)]
            set;
        }
        
        [DispId(1610809357)]
        bool SendSettings();

        [DispId(1745027072)]
        string SetupString {
            [DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(1745027072)]
            [param: MarshalAs(UnmanagedType.BStr)]
            [param: In()]
            set;
        }
        
        [DispId(1610809367)]
        bool IsUsbScanner();
        
        [DispId(1610809374)]
        bool SendSettingsEx(
                        bool bSendSUB);
        
        [DispId(1610809382)]
        bool Initialize(
                        bool UseMSComm);
        
        [DispId(1610809384)]
        bool GetSettings2(
                        bool bIsFocusBT);
        
        [DispId(1610809390)]
        bool SendSettingsEx2(
                        bool bSendSUB, 
                        bool bIsFocusBT);
        
        [DispId(1610809395)]
        void InitializeIfNecessary();
        
        [DispId(1610809398)]
        bool GetSettings3(
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809406)]
        bool SendSettingsEx3(
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
        
        [DispId(1610809409)]
        bool GetSettings4(
                        bool bHasMultipleInterfaces, 
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        [DispId(1610809415)]
        bool SendSettingsEx4(
                        bool bHasMultipleInterfaces, 
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
        
        [DispId(1610809418)]
        bool GetSettings5(
                        short iScannerType, 
                        bool bHasMultipleInterfaces, 
                        bool bIsFocusBT, 
                        bool bGetExtendedParsing);
        
        /// <summary>
        /// SendSettingsEx5 holds the last vtable slot of this interface. A member appended after it
        /// leaves existing slots unchanged, while one inserted anywhere above shifts every later
        /// slot by one.
        /// </summary>
        [DispId(1610809424)]
        bool SendSettingsEx5(
                        short iScannerType, 
                        bool bHasMultipleInterfaces, 
                        bool bSendSUB, 
                        bool bIsFocusBT, 
                        bool bSetExtendedParsing);
    }
}
