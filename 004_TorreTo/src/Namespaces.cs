// Namespaces the files import and take nothing from.
namespace TorreTo.Business { }
namespace WKSystem.WKXML { }
namespace WKSN_Library.WKSN_Equipment.Services { }
