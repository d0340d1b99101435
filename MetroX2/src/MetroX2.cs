/*
 * Declares managed COM interop bindings so .NET code can drive a COM component and receive its
 * callbacks. _MetroX is the incoming interface: each member is marked InternalCall with runtime
 * code type, so the CLR forwards the call to the COM object instead of running managed code.
 * __MetroX is a dispatch-only outgoing interface with one callback, errToss, which passes a VBA
 * ErrObject. The delegate mirrors that callback's signature so managed handlers can be attached to
 * it.
 */
namespace MetroX2
{
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Security.Permissions;
    using VBA;
    
    
    /// <summary>
    /// ComImport with this Guid binds the interface to an existing COM interface ID; renaming
    /// members is harmless, but changing the Guid, order or signatures breaks the binding.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("9E7FBBAA-CDC5-4B7D-A8FA-840421DB4574")]
    [TypeLibTypeAttribute(((short)(4304)))]
    public interface _MetroX {
        
        /// <summary>
        /// Every parameter is marked In and Out and passed by ref, so the COM side may overwrite
        /// the caller's port, map size and strings. The short return carries the component's result
        /// code. The strings marshal as BSTRs, and the last one is Optional for late-bound callers.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809348)]
        short Create(
                    [InAttribute()] [OutAttribute()] ref short intPort, 
                    [InAttribute()] [OutAttribute()] ref short intMapSize, 
                    [InAttribute()] [OutAttribute()] [MarshalAs(UnmanagedType.BStr)] ref string strConfigString, 
                    [InAttribute()] [OutAttribute()] [OptionalAttribute()] [MarshalAs(UnmanagedType.BStr)] ref string strScannerConfig);
        
        /// <summary>
        /// The DispIds on these members are what late-bound IDispatch callers use, so each must
        /// stay exactly as listed.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809350)]
        bool GetSettings();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809352)]
        void ResetUI();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809357)]
        bool SendSettings();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809367)]
        bool IsUsbScanner();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809374)]
        bool SendSettingsEx([InAttribute()] bool bSendSUB);
        
        /// <summary>
        /// The SendSettingsEx and GetSettings overloads up to 5 differ only in how many flags they
        /// pass. Each returns the component's bool success.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809382)]
        bool Initialize([InAttribute()] bool UseMSComm);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809384)]
        bool GetSettings2([InAttribute()] bool bIsFocusBT);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809390)]
        bool SendSettingsEx2([InAttribute()] bool bSendSUB, [InAttribute()] bool bIsFocusBT);
        
        /// <summary>
        /// This member takes no arguments and returns nothing, so callers get no result back from
        /// it.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809395)]
        void InitializeIfNecessary();
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809398)]
        bool GetSettings3([InAttribute()] bool bIsFocusBT, [InAttribute()] bool bGetExtendedParsing);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809406)]
        bool SendSettingsEx3([InAttribute()] bool bSendSUB, [InAttribute()] bool bIsFocusBT, [InAttribute()] bool bSetExtendedParsing);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809409)]
        bool GetSettings4([InAttribute()] bool bHasMultipleInterfaces, [InAttribute()] bool bIsFocusBT, [InAttribute()] bool bGetExtendedParsing);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809415)]
        bool SendSettingsEx4([InAttribute()] bool bHasMultipleInterfaces, [InAttribute()] bool bSendSUB, [InAttribute()] bool bIsFocusBT, [InAttribute()] bool bSetExtendedParsing);
        
        /// <summary>
        /// iScannerType is a plain In short placed ahead of the flags, so callers must pass it
        /// first.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809418)]
        bool GetSettings5(
                    [InAttribute()] short iScannerType, 
                    [InAttribute()] bool bHasMultipleInterfaces, 
                    [InAttribute()] bool bIsFocusBT, 
                    [InAttribute()] bool bGetExtendedParsing);
        
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1610809424)]
        bool SendSettingsEx5(
                    [InAttribute()] short iScannerType, 
                    [InAttribute()] bool bHasMultipleInterfaces, 
                    [InAttribute()] bool bSendSUB, 
                    [InAttribute()] bool bIsFocusBT, 
                    [InAttribute()] bool bSetExtendedParsing);
    }
    
    /// <summary>
    /// InterfaceIsIDispatch means callbacks arrive through IDispatch::Invoke by DispId rather than
    /// through a vtable.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("BAEE208F-783A-496F-ACDE-FCFC460A08C6")]
    [TypeLibTypeAttribute(((short)(4240)))]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    public interface __MetroX {
        
        /// <summary>
        /// PreserveSig keeps the raw COM signature, so a failing HRESULT from this call is not
        /// turned into a managed exception.
        /// </summary>
        [PreserveSigAttribute()]
        [MethodImplAttribute(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispIdAttribute(1)]
        void errToss([InAttribute()] [OutAttribute()] [MarshalAs(UnmanagedType.Interface)] ref VBA.ErrObject errObj);
    }
    
    /// <summary>
    /// ComVisible(false) keeps this delegate out of COM's view. Its parameter matches errToss, so a
    /// handler receives the same ErrObject by reference.
    /// </summary>
    [ComVisible(false)]
    public delegate void __MetroX_errTossEventHandler(
                [In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.ErrObject errObj);
}
