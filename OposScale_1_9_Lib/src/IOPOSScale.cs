/*
 * Declares the managed view of an existing COM interface for a scale device, so that .NET code can
 * call into the COM object that implements it. Each method maps to a COM member through its
 * dispatch id. Its parameter attributes decide how arguments cross the boundary: In values go only
 * to the object, ref and out values come back, and strings travel as BSTRs. Most members return an
 * int straight from the COM object, while outputs such as a weight or a comparison result come
 * back through out or ref parameters. Declaration order matters, because the runtime lays out the
 * COM method slots in the order the members appear.
 */
namespace OposScale_1_9_Lib
{

    /// <summary>
    /// ComImport with the Guid means the runtime does not implement this interface itself. Casting
    /// a COM object to it queries the object for the interface with that id, and the cast fails if
    /// the object does not support it.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("CCB93171-B81E-11D2-AB74-0040054C3719")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute((short)0x1040)]
    public  interface IOPOSScale
    {
        /// <summary>
        /// InternalCall tells the runtime to supply each call itself, forwarding it to the COM
        /// object rather than to any managed body. The members with dispatch ids 1 to 5 and 9 also
        /// carry a function flag that the rest do not.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(1)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(0x0040)))]
        void SOData([global::System.Runtime.InteropServices.In()] int Status);
        /// <summary>
        /// Both ref parameters are marked In and Out, so the values the caller passes are sent to
        /// the object, and whatever the object leaves in them replaces the caller's variables.
        /// pString is converted to a BSTR going in and back to a string coming out.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(2)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(0x0040)))]
        void SODirectIO([global::System.Runtime.InteropServices.In()] int EventNumber, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref  int pData, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref  string pString);
        /// <summary>
        /// Only pErrorResponse travels both ways; the three codes are passed by value, so the
        /// caller never sees any change the object makes to them.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(3)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(0x0040)))]
        void SOError([global::System.Runtime.InteropServices.In()] int ResultCode, [global::System.Runtime.InteropServices.In()] int ResultCodeExtended, [global::System.Runtime.InteropServices.In()] int ErrorLocus, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref  int pErrorResponse);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(4)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(0x0040)))]
        void SOOutputCompleteDummy([global::System.Runtime.InteropServices.In()] int OutputID);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(5)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(0x0040)))]
        void SOStatusUpdate([global::System.Runtime.InteropServices.In()] int Data);
        /// <summary>
        /// Takes no arguments and hands back the object's int result as the return value rather
        /// than through an out parameter.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(9)]
        [global::System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(0x0040)))]
        int SOProcessID();
        /// <summary>
        /// Level is passed by value, and the int that comes back is whatever the COM object
        /// returns. Nothing here checks it, so callers must inspect it themselves.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(31)]
        int CheckHealth([global::System.Runtime.InteropServices.In()] int Level);
        /// <summary>
        /// Timeout is forwarded unchanged; how long the call blocks depends on the COM object and
        /// that value.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(32)]
        int ClaimDevice([global::System.Runtime.InteropServices.In()] int Timeout);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(33)]
        int ClearInput();
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(35)]
        int Close();
        /// <summary>
        /// Same marshaling shape as SODirectIO, with Command in the first slot and an int result
        /// returned; a null pString is passed as a null BSTR.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(36)]
        int DirectIO([global::System.Runtime.InteropServices.In()] int Command, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] ref  int pData, [global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref  string pString);
        /// <summary>
        /// DeviceName is copied into a BSTR for the duration of the call only, since it is In and
        /// not ref.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(37)]
        int Open([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string DeviceName);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(38)]
        int ReleaseDevice();
        /// <summary>
        /// pWeightData is Out only, so whatever the caller held is not sent, and the variable is
        /// filled from the object on return; the int return value is separate from the weight.
        /// Dispatch id 71 appearing before 70 is harmless, because dispatch ids identify members by
        /// number, while slot order follows declaration order.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(71)]
        int ReadWeight([global::System.Runtime.InteropServices.Out()] out int pWeightData, [global::System.Runtime.InteropServices.In()] int Timeout);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(70)]
        int DisplayText([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string Data);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(72)]
        int ZeroScale();
        /// <summary>
        /// StatisticsBuffer goes to the object only; use RetrieveStatistics when a string must come
        /// back.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(41)]
        int ResetStatistics([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string StatisticsBuffer);
        /// <summary>
        /// The buffer is both sent and returned, so the caller passes a string in and reads the
        /// object's string back from the same variable.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(42)]
        int RetrieveStatistics([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.Out()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref  string pStatisticsBuffer);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(43)]
        int UpdateStatistics([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string StatisticsBuffer);
        /// <summary>
        /// The comparison outcome comes back through pResult, separate from the int return value of
        /// the call.
        /// </summary>
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(46)]
        int CompareFirmwareVersion([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string FirmwareFileName, [global::System.Runtime.InteropServices.Out()] out int pResult);
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [global::System.Runtime.InteropServices.DispIdAttribute(47)]
        int UpdateFirmware([global::System.Runtime.InteropServices.In()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] string FirmwareFileName);
    }

}
