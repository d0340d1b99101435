// Stands in for the declarations of CommonPOSCode (the retail device library, not to be had here):
// the registry root handles and enums, CommonDeclares, OposCommon and CComPorts as the program names them.
using Microsoft.VisualBasic.CompilerServices;

namespace CommonPOSCode
{
    /// <summary>
    /// A module, so that CommonPOSCode.HKEY_LOCAL_MACHINE names its constants. The values are the
    /// Win32 handles of the registry roots, which the program also assigns as numbers.
    /// </summary>
    [StandardModule]
    public static class CommonDeclares
    {
        public const int HKEY_CURRENT_USER = unchecked((int)0x80000001);
        public const int HKEY_LOCAL_MACHINE = unchecked((int)0x80000002);
    }

    public enum REGISTRY_LOCATION
    {
        HKEY_LOCAL_MACHINE = CommonDeclares.HKEY_LOCAL_MACHINE
    }

    public enum OPOSERegRoot
    {
        HKEY_LOCAL_MACHINE = CommonDeclares.HKEY_LOCAL_MACHINE
    }

    public static class OposCommon
    {
    }

    public class CComPorts
    {
    }
}
