// Stands in for CommonPOSCode's CRegistry (the registry class of the retail device library, not to be
// had here): the members the program calls, doing the work on Microsoft.Win32.Registry.
using System;
using Microsoft.VisualBasic;
using Microsoft.Win32;

namespace CommonPOSCode
{
    /// <summary>
    /// One key, named by root (a Win32 root handle) and key (a path below it). Reads of a key that is
    /// missing find no values and no subkeys; with AutoCreate they create it first. Failures raise the
    /// registry error numbers the program tells apart (OPOS_Registry_errors in its modConstants).
    /// </summary>
    public class CRegistry
    {
        private const int OPOS_E_NOTOPENREGISTRY = Constants.vbObjectError + 1001;
        private const int OPOS_E_NOTCREATEREGISTRY = Constants.vbObjectError + 1003;
        private const int OPOS_E_NOTFOUND = Constants.vbObjectError + 1004;

        public int root { get; set; } = CommonDeclares.HKEY_LOCAL_MACHINE;

        public string key { get; set; } = "";

        public bool AutoCreate { get; set; } = true;

        /// <summary>The value as text; "" names the key's default value; a missing value gives "".</summary>
        public string GetValue(string name)
        {
            using (RegistryKey regKey = Open(key, AutoCreate))
            {
                return Convert.ToString(regKey?.GetValue(name, ""));
            }
        }

        /// <summary>Stores the value as text, creating the key if needed.</summary>
        public void SetValue(string name, string value)
        {
            Create(key, name, value);
        }

        /// <summary>Creates the key path (below root) if needed and stores the value in it.</summary>
        public void Create(string keyPath, string name, string value)
        {
            using (RegistryKey regKey = Open(keyPath, true))
            {
                regKey.SetValue(name, value);
            }
        }

        /// <summary>Deletes a subkey of the current key with everything below it.</summary>
        public void DeleteKey(string subKey)
        {
            using (RegistryKey regKey = Open(key, false))
            {
                if (regKey?.OpenSubKey(subKey) == null)
                {
                    Information.Err().Raise(OPOS_E_NOTFOUND, "CRegistry", "The registry key " + subKey + " does not exist.");
                }
                regKey.DeleteSubKeyTree(subKey);
            }
        }

        public int ValueCount
        {
            get
            {
                using (RegistryKey regKey = Open(key, AutoCreate))
                {
                    return regKey?.ValueCount ?? 0;
                }
            }
        }

        public int SubKeyCount
        {
            get
            {
                using (RegistryKey regKey = Open(key, AutoCreate))
                {
                    return regKey?.SubKeyCount ?? 0;
                }
            }
        }

        /// <summary>The name of value number index; "" past the last one.</summary>
        public string GetName(short index)
        {
            using (RegistryKey regKey = Open(key, AutoCreate))
            {
                string[] names = regKey?.GetValueNames() ?? new string[0];
                return index >= 0 && index < names.Length ? names[index] : "";
            }
        }

        /// <summary>The name of subkey number index.</summary>
        public string GetSubKey(short index)
        {
            using (RegistryKey regKey = Open(key, AutoCreate))
            {
                string[] names = regKey?.GetSubKeyNames() ?? new string[0];
                if (index < 0 || index >= names.Length)
                {
                    Information.Err().Raise(OPOS_E_NOTFOUND, "CRegistry", "The registry key " + key + " has no subkey " + index + ".");
                }
                return names[index];
            }
        }

        /// <summary>Opens (or with create, creates) the path below root; null when it is missing.</summary>
        private RegistryKey Open(string keyPath, bool create)
        {
            RegistryKey rootKey = root == CommonDeclares.HKEY_CURRENT_USER ? Registry.CurrentUser : Registry.LocalMachine;
            string path = string.Join("\\", keyPath.Split(new[] { '\\' }, StringSplitOptions.RemoveEmptyEntries));
            try
            {
                return create ? rootKey.CreateSubKey(path) : rootKey.OpenSubKey(path, true);
            }
            catch (Exception ex)
            {
                Information.Err().Raise(create ? OPOS_E_NOTCREATEREGISTRY : OPOS_E_NOTOPENREGISTRY, "CRegistry", ex.Message);
                return null;
            }
        }
    }
}
