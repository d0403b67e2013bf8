/*
 * Spazi dei nomi che i file importano senza usarne alcun tipo (il resto della suite e le librerie
 * grafiche del fornitore non ne portano qui): dichiarati vuoti perché le direttive using compilino.
 */
namespace GartaLix.Funzioni { }
namespace GartaLix.GestioneStampa { }
namespace GALBEVIOCalcoloImposta { }
namespace WKSNStyles { }
namespace TaskbarLib { }
namespace DevExpress.Skins { }
namespace DevExpress.UserSkins { }
