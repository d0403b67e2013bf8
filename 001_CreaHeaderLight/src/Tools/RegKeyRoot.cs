/*
 * Names the four registry root hives as plain enum values numbered 0 to 3.
 */
namespace CreaHeader_Light.Tools
{
    public enum RegKeyRoot
    {
        HKEY_CLASSES_ROOT,
        HKEY_CURRENT_USER,
        HKEY_LOCAL_MACHINE,
        HKEY_USERS
    }

}
