/*
 * Declares a managed view of a COM interface through which the program reads and writes four
 * properties on a component and calls its setup, query and send methods. No InterfaceType
 * attribute is present, so the runtime treats the interface as dual. Each member is bound to a
 * vtable slot, counted in declaration order after the IUnknown and IDispatch slots, and also to
 * the DispId in its attribute. Calls go straight through the runtime-callable wrapper to the
 * component. Inserting, removing or reordering members here shifts every later slot and sends
 * calls to the wrong entry.
 */
namespace MetroX2
{
    using System;
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// Identity is the IID in the Guid attribute. Casting a COM object to this type queries for
    /// that IID and throws InvalidCastException when the object does not answer it.
    /// </summary>
    [ComImport()]
    [System.Runtime.InteropServices.TypeLibType(TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.Guid("ADE7E088-3387-4024-9566-76E40C0614D8")]
    public interface MetroX___v5
    {
        
        /// <summary>
        /// Getter and setter carry the same DispId because IDispatch tells a property read from a
        /// write by its invoke flags, not by id. The short type holds -32768 to 32767, so larger
        /// values cannot reach the component from C#.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1745027075)]
        short ComPort
        {
            // InternalCall leaves the body to the runtime, which forwards the call to the COM
            // object; the getter is declared before the setter, and each takes its own vtable slot
            // in that order.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027075)]
            get;
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1745027075)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Every argument is passed by ref with In and Out, so the component sees the caller's
        /// values and anything it writes back replaces them once the call returns; for example, a
        /// caller's intPort of 3 holds whatever value the component left there afterwards. The two
        /// strings travel as BSTRs both ways. A failing HRESULT from the component surfaces as an
        /// exception rather than as the short result.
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
        /// The getter's BStr return is copied into a managed string and the BSTR is released by the
        /// marshaller; the setter copies the managed string into a fresh BSTR for the duration of
        /// the call.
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
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809367)]
        bool IsUsbScanner();
        
        /// <summary>
        /// Bool parameters and results cross this interface as VARIANT_BOOL, the COM-interop
        /// default, where true is -1 and false is 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809374)]
        bool SendSettingsEx([In()] bool bSendSUB);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809382)]
        bool Initialize([In()] bool UseMSComm);
       
        /// <summary>
        /// The numbered GetSettings forms grow one argument at a time: 2 takes bIsFocusBT, 3
        /// appends bGetExtendedParsing, 4 puts bHasMultipleInterfaces first, and 5 puts a short
        /// iScannerType before that. All arguments are positional, so two swapped bools still
        /// compile and reach the component as different settings.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809384)]
        bool GetSettings2([In()] bool bIsFocusBT);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809390)]
        bool SendSettingsEx2([In()] bool bSendSUB, [In()] bool bIsFocusBT);
        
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
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809418)]
        bool GetSettings5([In()] short iScannerType, [In()] bool bHasMultipleInterfaces, [In()] bool bIsFocusBT, [In()] bool bGetExtendedParsing);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809424)]
        bool SendSettingsEx5([In()] short iScannerType, [In()] bool bHasMultipleInterfaces, [In()] bool bSendSUB, [In()] bool bIsFocusBT, [In()] bool bSetExtendedParsing);
    }
}
