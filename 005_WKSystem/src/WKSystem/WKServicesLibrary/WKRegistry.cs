/*
 * Resolves "ROOT\subkey" path strings to registry keys and reads, tests and writes the product's
 * settings under them. Every public method splits the path at its first backslash, matches the
 * root name case-insensitively against five hives, and opens the subkey. An unknown root or a
 * missing key gives false, an empty string or no write. Before opening, each method asks
 * _VerificaReindirizzamentoHKCU whether the key holds a "***GoToHKCU" value; if it does, the same
 * subkey is opened under HKEY_CURRENT_USER, whatever root was given. InServerFarm and GetPathMain
 * use these helpers to choose between the per-user key, the WOW6432Node key and the plain machine
 * key.
 */
using System;
using Microsoft.Win32;

namespace WKSystem.WKServicesLibrary
{
	public sealed class WKRegistry
	{
		/// <summary>
		/// The constants are full paths with the root name spelled out, which is the form every
		/// method here parses. The three variants are the per-user key, the native machine key and
		/// the 32-bit WOW6432Node copy.
		/// </summary>
		public const string HCU_RegBaseSN = "HKEY_CURRENT_USER\\SOFTWARE\\PelsaFen\\Notaro98";
		public const string HLM_RegBaseN98 = "HKEY_LOCAL_MACHINE\\SOFTWARE\\PelsaFen\\Notaro98";
		public const string HLM_RegBaseN98Wow6432 = "HKEY_LOCAL_MACHINE\\SOFTWARE\\Wow6432Node\\PelsaFen\\Notaro98";
		/// <summary>
		/// True only when the first source that defines IsFarm holds exactly "1". Sources are tried
		/// in order: the per-user key, then the WOW6432Node key, then the plain machine key, so a
		/// per-user "0" overrides a machine-wide "1". A DWORD 1 also counts, because GetKeyValue
		/// turns it into the text "1". If no source has the value, the empty string gives false.
		/// </summary>
		public static bool InServerFarm
		{
			get
			{	
				string sValore = "";
				if(ExistKeyValue(HCU_RegBaseSN,"IsFarm"))
					sValore=GetKeyValue(HCU_RegBaseSN,"IsFarm");
				else if(ExistKeyValue(HLM_RegBaseN98Wow6432,"IsFarm"))
					sValore=GetKeyValue(HLM_RegBaseN98Wow6432,"IsFarm");
				else sValore=GetKeyValue(HLM_RegBaseN98,"IsFarm");
				if(sValore!=null & sValore!="" && sValore=="1") return true;
				return false;	
			}
			
		}
		/// <summary>
		/// Opens RegistryPath in the hive it names, without redirection, and reports whether the
		/// key holds a value named "***GoToHKCU", ignoring case. A missing key, an unknown root or
		/// an error while listing value names all give false, so callers keep the root given in the
		/// path.
		/// </summary>
		private static bool _VerificaReindirizzamentoHKCU(string RegistryPath)
		{
			#region "Verifica se la chiave esiste"
			// --------------------------------------------------------
			// Verifico Reindirizzamento da HKCU
			// --------------------------------------------------------
			bool blnExtVerificaReindirizzamento = false;
			string strXARootKey = "";
			RegistryKey objKey2 = null;
			if (RegistryPath != "")
			{
				// The path must contain a backslash, here and in every method below. Without one,
				// IndexOf returns -1 and Substring throws ArgumentOutOfRangeException. For
				// "HKEY_LOCAL_MACHINE\SOFTWARE\A" the root is "HKEY_LOCAL_MACHINE" and the subkey
				// is "SOFTWARE\A".
				strXARootKey = RegistryPath.Substring(0, RegistryPath.IndexOf("\\")).ToUpper();
				// ------------------------------------
				if (strXARootKey != "")
				{
					string strXASubKey = RegistryPath.Substring(RegistryPath.IndexOf("\\") + 1);
					if (strXARootKey.Equals("HKEY_CLASSES_ROOT"))
						objKey2 = Registry.ClassesRoot.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_USER"))
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_LOCAL_MACHINE"))
						objKey2 = Registry.LocalMachine.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_USERS"))
						objKey2 = Registry.Users.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_CONFIG"))
						objKey2 = Registry.CurrentConfig.OpenSubKey(strXASubKey);

					if (objKey2 != null)
					{
						try
						{
							string[] valueNames = objKey2.GetValueNames();
							foreach (string strValue in valueNames)
							{
								if (strValue.ToLower() == "***gotohkcu")
								{
									blnExtVerificaReindirizzamento = true;
									break;
								}
							}
						}
						catch (Exception)
						{
						}
					}
				}
			}
			#endregion
			return blnExtVerificaReindirizzamento;
		}
		/// <summary>
		/// Reports whether the key has a direct child named KeyName, ignoring case; only immediate
		/// subkeys are listed. Any exception while listing or comparing, including one from a null
		/// KeyName, is swallowed and gives false.
		/// </summary>
		public static bool ExistKey(string RegistryPath,string KeyName)
		{
			#region "Verifica se la chiave esiste"
			bool blnExtKeyExists = false;
			string strXARootKey = "";
			RegistryKey objKey2 = null;
			if (RegistryPath != "")
			{
				// --------------------------------------------------------
				// Verifico Reindirizzamento da HKCU
				// --------------------------------------------------------
				bool blnExtVerificaReindirizzamento = _VerificaReindirizzamentoHKCU(RegistryPath);
				// --------------------------------------------------------
				strXARootKey = RegistryPath.Substring(0, RegistryPath.IndexOf("\\")).ToUpper();
				// ------------------------------------
				if (strXARootKey != "")
				{
					string strXASubKey = RegistryPath.Substring(RegistryPath.IndexOf("\\") + 1);
					// Redirection wins over the root in the path, and every method below repeats
					// this rule. For example, if "HKEY_LOCAL_MACHINE\SOFTWARE\A" carries the
					// marker, SOFTWARE\A is opened under HKEY_CURRENT_USER instead.
					if (blnExtVerificaReindirizzamento)
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey); 
					else if (strXARootKey.Equals("HKEY_CLASSES_ROOT"))
						objKey2 = Registry.ClassesRoot.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_USER"))
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_LOCAL_MACHINE"))
						objKey2 = Registry.LocalMachine.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_USERS"))
						objKey2 = Registry.Users.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_CONFIG"))
						objKey2 = Registry.CurrentConfig.OpenSubKey(strXASubKey);

					if (objKey2 != null)
					{
						try
						{
							string[] subKeyNames = objKey2.GetSubKeyNames();
							foreach (string strValue in subKeyNames)
							{
								if ((strValue.ToLower() == KeyName.ToLower()) )
								{
									blnExtKeyExists = true;
									break;
								}
							}
						}
						catch
						{
						}
					}
				}
			}
			#endregion
			return blnExtKeyExists;
		}
		/// <summary>
		/// True when the key, after redirection, can be opened for reading. It inspects no values
		/// or subkeys, so an empty key also counts.
		/// </summary>
		public static bool ExistPath(string RegistryPath)
		{
			#region "Verifica se la chiave esiste"
			bool blnExtKeyExists = false;
			string strXARootKey = "";
			RegistryKey objKey2 = null;
			if (RegistryPath != "")
			{
				// --------------------------------------------------------
				// Verifico Reindirizzamento da HKCU
				// --------------------------------------------------------
				bool blnExtVerificaReindirizzamento = _VerificaReindirizzamentoHKCU(RegistryPath);
				// --------------------------------------------------------
				strXARootKey = RegistryPath.Substring(0, RegistryPath.IndexOf("\\")).ToUpper();
				// ------------------------------------
				if (strXARootKey != "")
				{
					string strXASubKey = RegistryPath.Substring(RegistryPath.IndexOf("\\") + 1);
					if (blnExtVerificaReindirizzamento)
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CLASSES_ROOT"))
						objKey2 = Registry.ClassesRoot.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_USER"))
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_LOCAL_MACHINE"))
						objKey2 = Registry.LocalMachine.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_USERS"))
						objKey2 = Registry.Users.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_CONFIG"))
						objKey2 = Registry.CurrentConfig.OpenSubKey(strXASubKey);

					if (objKey2 != null)
					{
						blnExtKeyExists = true;
					}
				}
			}
			#endregion
			return blnExtKeyExists;
		}
		/// <summary>
		/// Reports whether the key holds a value named ValueName, ignoring case. Unlike ExistKey it
		/// has no try block, so exceptions from listing value names reach the caller. A null
		/// ValueName throws once the key has any value.
		/// </summary>
		public static bool ExistKeyValue(string RegistryPath, string ValueName)
		{
			// --------------------------------------------------------
			#region "Verifica se la chiave esiste"
			bool blnExtValueNameExists = false;
			string strXARootKey = "";
			RegistryKey objKey2 = null;
			if (RegistryPath != "")
			{
				// --------------------------------------------------------
				// Verifico Reindirizzamento da HKCU
				// --------------------------------------------------------
				bool blnExtVerificaReindirizzamento = _VerificaReindirizzamentoHKCU(RegistryPath);
				// --------------------------------------------------------
				strXARootKey = RegistryPath.Substring(0, RegistryPath.IndexOf("\\")).ToUpper();
				// ------------------------------------
				if (strXARootKey != "")
				{
					string strXASubKey = RegistryPath.Substring(RegistryPath.IndexOf("\\") + 1);
					if (blnExtVerificaReindirizzamento)
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CLASSES_ROOT"))
						objKey2 = Registry.ClassesRoot.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_USER"))
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_LOCAL_MACHINE"))
						objKey2 = Registry.LocalMachine.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_USERS"))
						objKey2 = Registry.Users.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_CONFIG"))
						objKey2 = Registry.CurrentConfig.OpenSubKey(strXASubKey);

					if (objKey2 != null)
					{
						string[] valueNames = objKey2.GetValueNames();
						foreach (string strValue in valueNames)
						{
							if (strValue.ToLower() == ValueName.ToLower())
							{
								blnExtValueNameExists = true;
								break;
							}
						}
					}
				}
			}
			#endregion
			// --------------------------------------------------------
			return blnExtValueNameExists;
		}

		/// <summary>
		/// Returns the value as text, or an empty string when the path is empty, the root is
		/// unknown, or the key or value is absent. Callers therefore need ExistKeyValue to tell a
		/// missing value from an empty one. The conversion uses ToString, so a DWORD 1 becomes "1".
		/// </summary>
		public static string GetKeyValue(string RegistryPath, string KeyName)
		{
			// --------------------------------------------------------
			string strExtKeyValue = "";
			string strXARootKey = "";
			RegistryKey objKey2 = null;
			if (RegistryPath != "")
			{
				// --------------------------------------------------------
				// Verifico Reindirizzamento da HKCU
				// --------------------------------------------------------
				bool blnExtVerificaReindirizzamento = _VerificaReindirizzamentoHKCU(RegistryPath);
				// --------------------------------------------------------
				strXARootKey = RegistryPath.Substring(0, RegistryPath.IndexOf("\\")).ToUpper();
				// ------------------------------------
				if (strXARootKey != "")
				{
					string strXASubKey = RegistryPath.Substring(RegistryPath.IndexOf("\\") + 1);
					if (blnExtVerificaReindirizzamento)
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CLASSES_ROOT"))
						objKey2 = Registry.ClassesRoot.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_USER"))
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_LOCAL_MACHINE"))
						objKey2 = Registry.LocalMachine.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_USERS"))
						objKey2 = Registry.Users.OpenSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_CONFIG"))
						objKey2 = Registry.CurrentConfig.OpenSubKey(strXASubKey);
					if (objKey2 != null)
					{
						object objValue = objKey2.GetValue(KeyName);
						if (objValue != null)
						{
							strExtKeyValue = objValue.ToString();
						}
					
					}
				}
			}
			// --------------------------------------------------------
			return strExtKeyValue;
		}

		/// <summary>
		/// Writes KeyValue as a string into a key that already exists, opened for writing. An
		/// existing value is overwritten in place, and a missing value is added through
		/// CreateKeyValue. If the key itself is missing or the root is unknown, nothing is written
		/// and no error is reported.
		/// </summary>
		public static void SetKeyValue(string RegistryPath, string KeyName, string KeyValue)
		{
			// --------------------------------------------------------
			string strXARootKey = "";
			RegistryKey objKey2 = null;
			if (RegistryPath != "")
			{
				// --------------------------------------------------------
				// Verifico Reindirizzamento da HKCU
				// --------------------------------------------------------
				bool blnExtVerificaReindirizzamento = _VerificaReindirizzamentoHKCU(RegistryPath);
				// --------------------------------------------------------
				strXARootKey = RegistryPath.Substring(0, RegistryPath.IndexOf("\\")).ToUpper();
				// ------------------------------------
				if (strXARootKey != "")
				{
					string strXASubKey = RegistryPath.Substring(RegistryPath.IndexOf("\\") + 1);
					if (blnExtVerificaReindirizzamento)
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey,true);
					else if (strXARootKey.Equals("HKEY_CLASSES_ROOT"))
						objKey2 = Registry.ClassesRoot.OpenSubKey(strXASubKey,true);
					else if (strXARootKey.Equals("HKEY_CURRENT_USER"))
						objKey2 = Registry.CurrentUser.OpenSubKey(strXASubKey,true);
					else if (strXARootKey.Equals("HKEY_LOCAL_MACHINE"))
						objKey2 = Registry.LocalMachine.OpenSubKey(strXASubKey,true);
					else if (strXARootKey.Equals("HKEY_USERS"))
						objKey2 = Registry.Users.OpenSubKey(strXASubKey,true);
					else if (strXARootKey.Equals("HKEY_CURRENT_CONFIG"))
						objKey2 = Registry.CurrentConfig.OpenSubKey(strXASubKey,true);
					if (objKey2 != null)
					{
						object objValue = objKey2.GetValue(KeyName);
						if (objValue != null)
						{
							objKey2.SetValue(KeyName, KeyValue);
						}
						else
						{
							try
							{
								// objKey2.ToString() gives the opened key's full name with its
								// root, for example "HKEY_CURRENT_USER\SOFTWARE\A" after
								// redirection, which is the path form CreateKeyValue parses. Any
								// failure there is swallowed, so the value can stay unwritten
								// without notice.
								CreateKeyValue(objKey2.ToString(), KeyName, KeyValue);
							}
							catch (Exception)
							{}
						}
					}

				}
			}
		}

		/// <summary>
		/// CreateSubKey creates the path if needed, or opens an existing key for writing; KeyValue
		/// is then stored and the method returns true. An empty path or an unknown root gives
		/// false. Access errors are not caught here and reach the caller.
		/// </summary>
		public static bool CreateKeyValue(string RegistryPath, string KeyName, string KeyValue)
		{
			// --------------------------------------------------------
			bool blnExtKeyValue = false;
			string strXARootKey = "";
			RegistryKey objKey2 = null;
			if (RegistryPath != "")
			{
				// --------------------------------------------------------
				// Verifico Reindirizzamento da HKCU
				// --------------------------------------------------------
				bool blnExtVerificaReindirizzamento = _VerificaReindirizzamentoHKCU(RegistryPath);
				// --------------------------------------------------------
				strXARootKey = RegistryPath.Substring(0, RegistryPath.IndexOf("\\")).ToUpper();
				// ------------------------------------
				if (strXARootKey != "")
				{
					string strXASubKey = RegistryPath.Substring(RegistryPath.IndexOf("\\") + 1);
					if (blnExtVerificaReindirizzamento)
						objKey2 = Registry.CurrentUser.CreateSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CLASSES_ROOT"))
						objKey2 = Registry.ClassesRoot.CreateSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_USER"))
						objKey2 = Registry.CurrentUser.CreateSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_LOCAL_MACHINE"))
						objKey2 = Registry.LocalMachine.CreateSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_USERS"))
						objKey2 = Registry.Users.CreateSubKey(strXASubKey);
					else if (strXARootKey.Equals("HKEY_CURRENT_CONFIG"))
						objKey2 = Registry.CurrentConfig.CreateSubKey(strXASubKey);
					if (objKey2 != null)
					{
						objKey2.SetValue(KeyName, KeyValue);
						blnExtKeyValue = true;
					}
				}
			}
			objKey2 = null;
			// --------------------------------------------------------
			return blnExtKeyValue;
		}
		/// <summary>
		/// Returns PathMain, preferring the per-user key, then the WOW6432Node key, then the plain
		/// machine key. The per-user key is taken whenever the machine key carries the marker.
		/// </summary>
		public static string GetPathMain()
		{
			string PathMain = "";
			if (_VerificaReindirizzamentoHKCU(HLM_RegBaseN98))
			{
				PathMain = WKRegistry.GetKeyValue(HCU_RegBaseSN, "PathMain");
			}
			else if (WKRegistry.ExistKeyValue(HLM_RegBaseN98Wow6432, "PathMain"))
			{
				PathMain = WKRegistry.GetKeyValue(HLM_RegBaseN98Wow6432, "PathMain");
			}

			else
			{
				// Reached when neither earlier branch applies; if the value is missing here too,
				// the result is an empty string.
				PathMain = WKRegistry.GetKeyValue(HLM_RegBaseN98, "PathMain");

			}
			return PathMain;
		}
	}
}
