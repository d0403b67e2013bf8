/*
 * Declares the COM contract for an external practice-management component; the runtime forwards
 * every call on CInterPratica___v24 to the underlying COM object and runs no managed code. The
 * interface exposes four read/write object properties (oPratica, oAllegatiAG, oDB, oDichSucces)
 * and methods that create, modify, duplicate, delete, print and import records. These methods take
 * notary ids, notary-manager objects and person or operator objects as arguments. Results come
 * back as int or bool return values, and many arguments are passed by reference so the COM side
 * can rewrite them for the caller.
 */
namespace oaInterPratica
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBA;
    using oaPratica;
    using OADaImplementare;
    using OAado;
    using OADichSuccessione;
    using OASchede;
    using WKSNIspezioneIpotecaria;
    using WNOperatori;
    using WNPersone;

    /// <summary>
    /// The Guid is the interface id used when querying the COM object, so it must match the one the
    /// component registers. TypeLibType 16 is TypeLibTypeFlags.FHidden. With no InterfaceType
    /// attribute the interface is treated as dual, so early-bound calls go through the vtable in
    /// declaration order. Reordering, inserting or removing a member therefore shifts every slot
    /// after it, and those calls land on the wrong method. The DispId values serve late-bound
    /// IDispatch callers.
    /// </summary>
    [ComImport]
    [TypeLibType((short)16), Guid("1CFAE07C-58FB-11E4-B724-000C29FFA556")]
    public interface CInterPratica___v24
    {
        /// <summary>
        /// Each property's getter and setter share one DispId in the 0x4003 range, while methods
        /// use ids in the 0x6003 range. The setter passes an interface pointer, so the COM object
        /// ends up holding a reference to the caller's CPratica rather than receiving a copy of its
        /// data.
        /// </summary>
        [DispId(0x40030000)]
        CPratica oPratica
        {
            [DispId(0x40030000), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(0x40030000), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// CurNotaio goes in by value and oPersone may be omitted. CurAssociazione is a ref with
        /// DefaultParameterValue(0): a caller that omits it sends 0, and a caller that passes a
        /// variable may find it changed on return. Many methods below repeat this parameter shape.
        /// </summary>
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoRepVeic([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        /// <summary>
        /// Unlike NuovoRepVeic, ModRepVeic takes no notary id or association and returns bool
        /// instead of int.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall)]
        bool ModRepVeic([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoRepVidimaz([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall)]
        bool ModRepVidimaz([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        /// <summary>
        /// ParentForm is marshalled as an IDispatch pointer, so the object passed crosses to the
        /// COM side as a late-bound automation object rather than a typed interface.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPraticaDaContatto([In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori);
        /// <summary>
        /// bDaContatto is optional with no DefaultParameterValue, so a C# caller that omits it
        /// sends the type default, false.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPraticaInterna([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione, [Optional, In, Out] ref bool bDaContatto);
        /// <summary>
        /// oOperatori is passed by reference here, unlike in NuovaPratica. The COM side may
        /// therefore replace the object the caller's variable points to, so callers should reread
        /// the variable after the call.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall)]
        int ModPratica([In] int CurNotaio, [Out, In, MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoContatto([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall)]
        int ModContatto([In] int CurNotaio, [Out, In, MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        /// <summary>
        /// myIDPratica is optional without a declared default, so omitting it sends 0.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioDaPrat([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional, In] int myIDPratica, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoRepertorio([In] int CurNotaio, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall)]
        int ModRepertorio([In] int myIDPratica, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall)]
        void Termina();
        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall)]
        int DuplicaRepertorio([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        /// <summary>
        /// bInser is a ref bool, so its value on return may differ from the one passed in; callers
        /// should read it back rather than assume it is unchanged.
        /// </summary>
        [DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPrestazioneFuoriRep([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioDaPratEsec([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Out, In] ref bool myFaiCalcoloOnorario, [Optional, In] int myIDPratica, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPratCIS([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        [DispId(0x60030019), MethodImpl(MethodImplOptions.InternalCall)]
        bool ModPratCIS([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        /// <summary>
        /// ModPratCIS2 adds a ref BSTR Titolo with no declared default, so omitting it sends a null
        /// string. InsModPraticaCIS2 below declares "" for the same parameter, so omitting it there
        /// sends an empty string instead.
        /// </summary>
        [DispId(0x60030021), MethodImpl(MethodImplOptions.InternalCall)]
        bool ModPratCIS2([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        [DispId(0x60030027), MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS2([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// oPersone is required here and passed by reference, so the COM side may replace the
        /// caller's object.
        /// </summary>
        [DispId(0x6003002e), MethodImpl(MethodImplOptions.InternalCall)]
        void StampaProspettoCis([In, Out, MarshalAs(UnmanagedType.Interface)] ref clsPersone oPersone);
        [DispId(0x6003002f), MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioDaPratAutentica([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional, In] int myIDPratica, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        /// <summary>
        /// oPratica is passed explicitly by reference, separately from the oPratica property, so
        /// the call can work on and hand back a different CPratica than the one stored on the
        /// object.
        /// </summary>
        [DispId(0x60030032), MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioPerAutenica([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [Optional, In] int myIDPratica, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone);
        [DispId(0x6003003b), MethodImpl(MethodImplOptions.InternalCall)]
        bool ImportaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione);
        /// <summary>
        /// The method returns an int and reports through up to five ref arguments; only
        /// outChangeDataStipula is required. A caller that omits outReperoriato, outCambioDir,
        /// outOldDir or outNewDir cannot read whatever the COM side writes to them. outOldDir and
        /// outNewDir cross as BSTRs.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall)]
        int pre_ModRep_RepDaPrat([Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica myPrat, [Out, In] ref int myHwnd, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai myGestNotai, [In, MarshalAs(UnmanagedType.Interface)] clsPersone myPersone, [Out, In] ref bool outChangeDataStipula, [Out, In, Optional] ref bool outReperoriato, [Out, In, Optional] ref bool outCambioDir, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [Out, In, Optional, MarshalAs(UnmanagedType.BStr)] ref string outNewDir);
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall)]
        int InsModVisDocumenti([Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica myPratica, [Out, In, MarshalAs(UnmanagedType.Interface)] ref clsOperatori myOperatori);
        /// <summary>
        /// The clsDB is passed by reference as an argument here, independent of the oDB property.
        /// </summary>
        [DispId(0x60030050), MethodImpl(MethodImplOptions.InternalCall)]
        bool Elimina2([Out, In, MarshalAs(UnmanagedType.Interface)] ref clsDB myODB, [Out, In] ref int myID);
        [DispId(0x6003005e), MethodImpl(MethodImplOptions.InternalCall)]
        bool InviaEmail([Out, In] ref bool bCambiatoResponsabile);
        [DispId(0x60030063), MethodImpl(MethodImplOptions.InternalCall)]
        bool ModPratCIS3([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        [DispId(0x6003006a), MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS3([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, DefaultParameterValue(0), In, Out] ref int CurAssociazione, [Optional, DefaultParameterValue(""), In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        [DispId(0x6003007e), MethodImpl(MethodImplOptions.InternalCall)]
        void RefreshDocCis();
        /// <summary>
        /// The parameter object is passed by reference, so its contents and the reference itself
        /// may be changed on return. AttivaImportPlanimetrie takes the same CParamImpVisura type.
        /// </summary>
        [DispId(0x60030092), MethodImpl(MethodImplOptions.InternalCall)]
        bool AttivaImportVisure([Out, In, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [DispId(0x600300a2), MethodImpl(MethodImplOptions.InternalCall)]
        bool ModNotaioAssoc([Out, In] ref int myIDPratica, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai);
        /// <summary>
        /// Same get/set pattern as oPratica, with its own DispId.
        /// </summary>
        [DispId(0x400300b1)]
        CAllegatiAG oAllegatiAG
        {
            [DispId(0x400300b1), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(0x400300b1), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
        [DispId(0x600300b9), MethodImpl(MethodImplOptions.InternalCall)]
        bool AttivaImportPlanimetrie([Out, In, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [DispId(0x600300c9), MethodImpl(MethodImplOptions.InternalCall)]
        int DuplicaPratica([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai);
        [DispId(0x600300e1), MethodImpl(MethodImplOptions.InternalCall)]
        bool CompilaFirmatari([Out, In, MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        /// <summary>
        /// All four strings are ref BSTRs, so each can carry a value in and a different one back
        /// out.
        /// </summary>
        [DispId(0x600300f8), MethodImpl(MethodImplOptions.InternalCall)]
        bool AvviaOnLineVisPlanimetriche([Out, In, MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);
        [DispId(0x6003010f), MethodImpl(MethodImplOptions.InternalCall)]
        bool AvviaSiar([Out, In] ref int IDNotaio);
        /// <summary>
        /// The database and the IPratica are supplied as ref arguments rather than read from the
        /// oDB and oPratica properties.
        /// </summary>
        [DispId(0x60030126), MethodImpl(MethodImplOptions.InternalCall)]
        bool EliminaOperazioniContatto([Out, In, MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [Out, In, MarshalAs(UnmanagedType.Interface)] ref IPratica Pratica);
        /// <summary>
        /// Object-valued property following the oPratica pattern. Elimina2,
        /// EliminaOperazioniContatto and SetSituazioneContabile still take their own clsDB
        /// argument.
        /// </summary>
        [DispId(0x40030136)]
        clsDB oDB
        {
            [DispId(0x40030136), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(0x40030136), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// The selected ids arrive as a single BSTR, and the context and the clsDBrs are passed by
        /// reference. This method returns nothing, so any result can come back only through these
        /// three arguments.
        /// </summary>
        [DispId(0x60030127), MethodImpl(MethodImplOptions.InternalCall)]
        void InsVeloceCampiAggiuntiviMultipli([In, Out, MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In, Out] ref schContesti IdContesto, [In, Out, MarshalAs(UnmanagedType.Interface)] ref clsDBrs oRSloc);
        /// <summary>
        /// nIDPratica is a Collection from the VBA library passed by reference, so it is an object
        /// that can hold several entries rather than a single id.
        /// </summary>
        [DispId(0x6003013e), MethodImpl(MethodImplOptions.InternalCall)]
        bool SetSituazioneContabile([Out, In, MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Out, In, MarshalAs(UnmanagedType.Interface)] ref Collection nIDPratica);
        /// <summary>
        /// Object-valued property following the oPratica pattern, holding a CDichiarazione.
        /// </summary>
        [DispId(0x4003014e)]
        CDichiarazione oDichSucces
        {
            [DispId(0x4003014e), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
            [DispId(0x4003014e), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }
        /// <summary>
        /// The CPratica and CDichiarazione are passed explicitly by reference, matching the types
        /// of the oPratica and oDichSucces properties, along with an int idOggBene. The method
        /// returns nothing.
        /// </summary>
        [DispId(0x6003013f), MethodImpl(MethodImplOptions.InternalCall)]
        void AggiornaDevoluzioniOggetto([Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CDichiarazione oDichiarazione, [Out, In] ref int idOggBene);
        /// <summary>
        /// Titolo has no declared default, so omitting it sends a null string.
        /// </summary>
        [DispId(0x60030147), MethodImpl(MethodImplOptions.InternalCall)]
        bool StampaPDFDichiarazione([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional, MarshalAs(UnmanagedType.Interface), In] clsPersone oPersone, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// All three arguments are passed by reference, including the IspezioneIpotecaria object
        /// and the PathTemporanea string, so the caller's variables may be changed on return.
        /// </summary>
        [DispId(0x60030159), MethodImpl(MethodImplOptions.InternalCall)]
        bool AttivaImportIspezioni([Out, In] ref int IDPersona, [Out, In, MarshalAs(UnmanagedType.Interface)] ref IspezioneIpotecaria IspezioneIpo, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
