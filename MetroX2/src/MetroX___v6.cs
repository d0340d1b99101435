/*
 * Declares a second managed view with the same member set as MetroX___v5, with identical names,
 * order, signatures and DispIds, under its own IID. Casting a COM object to this interface makes
 * the runtime query that IID. Calls then go through the vtable slots in declaration order or, for
 * late-bound callers, through the DispIds. Keeping the declaration order and DispIds in step with
 * the component matters more than the names, which early-bound calls do not use to dispatch.
 */
namespace MetroX2
{
    using System;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// ComImport tells the runtime the interface already exists in COM, so it generates no
    /// implementation and uses the Guid as the IID. FHidden only sets a type-library flag and does
    /// not change how calls are made.
    /// </summary>
    [ComImport()]
    [System.Runtime.InteropServices.TypeLibType(TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.Guid("6234F6D0-4950-4EAE-B840-D5773BE3E5F3")]
    public interface MetroX___v6
    {
        
        /// <summary>
        /// Each read or write of ComPort is a call into the component; the interface holds no
        /// storage of its own, so two reads may differ if the component changes the value between
        /// them.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027075)]
        short ComPort
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027075)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027075)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// strConfigString and strScannerConfig cross as BSTRs in both directions. A null string
        /// goes in as a null BSTR, and whatever string the component leaves in the parameter
        /// replaces the caller's after the call. The Optional attribute only marks strScannerConfig
        /// as optional in metadata; the parameter stays ref and In/Out.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809348)]
        short Create([In()] [Out()] ref short intPort, [In()] [Out()] ref short intMapSize, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string strConfigString, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string strScannerConfig);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809350)]
        bool GetSettings();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809352)]
        void ResetUI();
        
        [System.Runtime.InteropServices.DispId(1745027074)]
        string ScannerConfig
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027074)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027074)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [System.Runtime.InteropServices.DispId(1745027073)]
        short MapSize
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027073)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027073)]
            [param: In()]
            set;
        }
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809357)]
        bool SendSettings();
        
        [System.Runtime.InteropServices.DispId(1745027072)]
        string SetupString
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027072)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027072)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The answer comes back as VARIANT_BOOL and is converted to bool; an error HRESULT raises
        /// an exception instead of returning false.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809367)]
        bool IsUsbScanner();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809374)]
        bool SendSettingsEx([In()] bool bSendSUB);
        
        /// <summary>
        /// In on a by-value bool restates the default direction: the flag is copied to the
        /// component and nothing returns through it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809382)]
        bool Initialize([In()] bool UseMSComm);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809384)]
        bool GetSettings2([In()] bool bIsFocusBT);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809390)]
        bool SendSettingsEx2([In()] bool bSendSUB, [In()] bool bIsFocusBT);
        
        /// <summary>
        /// With a void result and no PreserveSig, the only sign of failure is the exception the
        /// runtime throws for an error HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809395)]
        void InitializeIfNecessary();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809398)]
        bool GetSettings3([In()] bool bIsFocusBT, [In()] bool bGetExtendedParsing);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809406)]
        bool SendSettingsEx3([In()] bool bSendSUB, [In()] bool bIsFocusBT, [In()] bool bSetExtendedParsing);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809409)]
        bool GetSettings4([In()] bool bHasMultipleInterfaces, [In()] bool bIsFocusBT, [In()] bool bGetExtendedParsing);
        
        /// <summary>
        /// The SendSettingsEx forms extend the base one-flag call step by step: Ex2 appends
        /// bIsFocusBT, Ex3 appends bSetExtendedParsing, Ex4 puts bHasMultipleInterfaces first, and
        /// Ex5 puts a short iScannerType ahead of that. As a result, bSendSUB moves from first to
        /// third position across the series.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809415)]
        bool SendSettingsEx4([In()] bool bHasMultipleInterfaces, [In()] bool bSendSUB, [In()] bool bIsFocusBT, [In()] bool bSetExtendedParsing);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809418)]
        bool GetSettings5([In()] short iScannerType, [In()] bool bHasMultipleInterfaces, [In()] bool bIsFocusBT, [In()] bool bGetExtendedParsing);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809424)]
        bool SendSettingsEx5([In()] short iScannerType, [In()] bool bHasMultipleInterfaces, [In()] bool bSendSUB, [In()] bool bIsFocusBT, [In()] bool bSetExtendedParsing);
    }
}
