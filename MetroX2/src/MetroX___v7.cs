/*
 * Declares a third managed view of the component's interface, member for member like the other two
 * in MetroX2, and code that casts an object to it binds to this IID. Each member maps to a vtable
 * slot, in the order written here, and to a DispId used when the call goes through IDispatch.
 * Property accessors take one slot each, getter first. All calls are forwarded through the
 * runtime-callable wrapper, and failing HRESULTs come back as exceptions rather than as false or
 * zero results.
 */
namespace MetroX2
{
    using System;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// The members, their order and their DispIds repeat MetroX___v5 and MetroX___v6. The Guid
    /// alone sets this interface apart, and QueryInterface for it decides whether a cast succeeds.
    /// </summary>
    [ComImport()]
    [System.Runtime.InteropServices.TypeLibType(TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.Guid("62A61C13-E131-40B6-9C6D-6299EF47B27D")]
    public interface MetroX___v7
    {
        
        /// <summary>
        /// The setter's In attribute restates that the short is only sent; the component's copy is
        /// not returned through the parameter.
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
        /// The result reaches the caller twice: through the short return, and through whatever the
        /// component writes into the four ref arguments, each of which may differ from what was
        /// passed in.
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
        
        /// <summary>
        /// ScannerConfig and SetupString are BSTR-backed. A null string reaches the component as a
        /// null BSTR, while an empty string reaches it as an allocated zero-length BSTR, so the two
        /// are not the same value on the COM side.
        /// </summary>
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
        
        /// <summary>
        /// MapSize uses the same get/put pairing under one DispId as ComPort. As a short, a MapSize
        /// of 40000 cannot be expressed; an unchecked cast would wrap it to -25536.
        /// </summary>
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
        
        /// <summary>
        /// SendSettings takes no arguments; its bool result is the component's VARIANT_BOOL
        /// converted, with -1 read as true and 0 as false.
        /// </summary>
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
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809367)]
        bool IsUsbScanner();
        
        /// <summary>
        /// SendSettingsEx is the one-flag base of the Ex series; later forms keep bSendSUB but move
        /// it right as new leading parameters are added.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809374)]
        bool SendSettingsEx([In()] bool bSendSUB);
        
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
        /// Unlike Initialize, InitializeIfNecessary takes no flag and returns nothing, so its
        /// outcome is visible only as a thrown exception on an error HRESULT.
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
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809415)]
        bool SendSettingsEx4([In()] bool bHasMultipleInterfaces, [In()] bool bSendSUB, [In()] bool bIsFocusBT, [In()] bool bSetExtendedParsing);
        
        /// <summary>
        /// iScannerType is a short placed ahead of every bool. Passing a bool there does not
        /// compile, but the bools behind it can still be swapped unnoticed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809418)]
        bool GetSettings5([In()] short iScannerType, [In()] bool bHasMultipleInterfaces, [In()] bool bIsFocusBT, [In()] bool bGetExtendedParsing);
        
        /// <summary>
        /// SendSettingsEx5 takes five positional arguments; for example, (type, false, true, false,
        /// true) sends bSendSUB as true and bIsFocusBT as false. Naming the arguments at the call
        /// site guards the order.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809424)]
        bool SendSettingsEx5([In()] short iScannerType, [In()] bool bHasMultipleInterfaces, [In()] bool bSendSUB, [In()] bool bIsFocusBT, [In()] bool bSetExtendedParsing);
    }
}
