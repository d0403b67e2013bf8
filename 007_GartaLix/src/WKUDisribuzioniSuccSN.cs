using DevExpress.LookAndFeel;
using DevExpress.Skins;
using DevExpress.UserSkins;
using System.Windows.Forms;
using System.Windows.Controls;
using TaskbarLib;
using WKSNStyles;



namespace GartaLix
{
} // END NAMESPACE
