/*
 * Gives .NET code typed, early-bound access to an unmanaged COM server object; the runtime
 * implements every member by forwarding the call to that server. Arguments go out as COM interface
 * pointers, IDispatch pointers, BSTRs and integers. Parameters passed by ref are copied back after
 * the call, so the server can overwrite caller variables and hand back different objects. Methods
 * largely come as Nuovo/Mod or InsMod groups with matching parameter shapes, differing mainly in
 * whether a notary number and a by-ref CurAssociazione are passed. Four read-write properties
 * expose server-side objects alongside the explicit parameters.
 */
namespace oaInterPratica
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using oaPratica;
    using WKSNIspezioneIpotecaria;

    /// <summary>
    /// ComImport means no managed implementation exists; the Guid is the interface identifier the
    /// runtime queries for when a COM object is cast to this type, and the cast throws
    /// InvalidCastException if the server lacks it. With no InterfaceType attribute the interface
    /// is treated as dual and called through its vtable, so the members must keep exactly this
    /// order: inserting, removing or reordering one shifts every later slot and calls the wrong
    /// server method.
    /// </summary>
    [Guid("6B584486-59F2-11DF-B615-000C29FFA556"), TypeLibType((short) 16), ComImport]
    public interface CInterPratica___v14
    {
        /// <summary>
        /// Getter and setter share one DispId, and it must equal the server's for late-bound
        /// callers to reach this property.
        /// </summary>
        [DispId(1073938432)]
        CPratica oPratica
        {
            // The returned interface pointer is wrapped in a runtime callable wrapper, so callers
            // receive a managed CPratica reference.
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938432)]
            get;
            // Marked In only, so the server gets the pointer but nothing is copied back to the
            // caller.
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938432)]
            set;
        }
        /// <summary>
        /// CurAssociazione is in/out with a default of 0; because this is a COM interface, C# lets
        /// callers omit it, and the compiler then passes a temporary, so any value the server
        /// writes back is lost.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809344)]
        int NuovoRepVeic([In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Unlike NuovoRepVeic it takes no notary number or record id, so whatever it modifies is
        /// chosen inside the server object; the bool result is marshaled as a COM VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809345)]
        bool ModRepVeic([MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Same parameter shape as NuovoRepVeic, including the optional oPersone and the by-ref
        /// CurAssociazione.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809346)]
        int NuovoRepVidimaz([In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809347)]
        bool ModRepVidimaz([MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// ParentForm is typed object and marshaled as an IDispatch pointer, so any
        /// automation-capable object can be passed; this group takes clsOperatori rather than
        /// CGestNotai.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809348)]
        int NuovaPratica([In] int CurNotaio, [MarshalAs(UnmanagedType.IDispatch), In] object ParentForm, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Takes neither a notary number nor CurAssociazione, unlike NuovaPratica.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809349)]
        int NuovaPraticaDaContatto([MarshalAs(UnmanagedType.IDispatch), In] object ParentForm, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.clsOperatori oOperatori);
        /// <summary>
        /// bDaContatto is optional with no declared default, so a C# caller that omits it passes
        /// false through a temporary and never sees the server's write-back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
        int NuovaPraticaInterna([In] int CurNotaio, [MarshalAs(UnmanagedType.IDispatch), In] object ParentForm, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [Optional, In, Out] ref bool bDaContatto);
        /// <summary>
        /// oOperatori is passed by ref in and out, so after the call the caller's variable may
        /// refer to a different object supplied by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        int ModPratica([In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Mirrors NuovaPratica parameter for parameter.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        int NuovoContatto([In] int CurNotaio, [MarshalAs(UnmanagedType.IDispatch), In] object ParentForm, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Mirrors ModPratica, including the by-ref oOperatori that the server may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
        int ModContatto([In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// myIDPratica is optional with no declared default, so omitting it sends 0; oGestNotai is
        /// by ref and may come back replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809354)]
        int RepertorioDaPrat([MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [In, Optional] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809356)]
        int NuovoRepertorio([In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// The only modify method in this group that receives the record id as a required first
        /// argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809357)]
        int ModRepertorio([In] int myIDPratica, [MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Has no parameters and no result, so its effect is visible only through the server
        /// object's later behaviour.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809363)]
        void Termina();
        /// <summary>
        /// Receives no id; the entry it works on is picked by the server object, and its int result
        /// is returned to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809364)]
        int DuplicaRepertorio([MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// bInser is in/out and comes before the notary number, so callers must pass a variable and
        /// read it again after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809365)]
        bool InsModPrestazioneFuoriRep([In, Out] ref bool bInser, [In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Shape of RepertorioDaPrat plus the required by-ref flag myFaiCalcoloOnorario, which the
        /// server may change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809366)]
        int RepertorioDaPratEsec([MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [In, Out] ref bool myFaiCalcoloOnorario, [Optional, In] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Same shape as NuovoRepVeic, with oPersone optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809368)]
        int NuovaPratCIS([In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809369)]
        bool ModPratCIS([MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Same shape as InsModPrestazioneFuoriRep.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
        bool InsModPraticaCIS([In, Out] ref bool bInser, [In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Adds a by-ref BSTR Titolo that the server may replace; omitting it from C# discards what
        /// is written back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809377)]
        bool ModPratCIS2([MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Titolo);
        /// <summary>
        /// InsModPraticaCIS plus the optional by-ref Titolo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809383)]
        bool InsModPraticaCIS2([In, Out] ref bool bInser, [In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Titolo);
        /// <summary>
        /// oPersone is required here and by ref, unlike the optional In-only oPersone elsewhere.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809390)]
        void StampaProspettoCis([MarshalAs(UnmanagedType.Interface), In, Out] ref WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809391)]
        int RepertorioDaPratAutentica([MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [In, Optional] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Takes a CPratica by ref as its own argument, separate from the oPratica property, and
        /// the server may replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809394)]
        int RepertorioPerAutenica([MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [MarshalAs(UnmanagedType.Interface), In, Out] ref CPratica oPratica, [In, Optional] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Returns bool where the other creation methods with this shape return int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809403)]
        bool ImportaPratica([In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Only myPrat through outChangeDataStipula are required; the trailing flags and the two
        /// directory strings are optional outputs, so a caller must pass its own variables to read
        /// them. myHwnd travels as a 32-bit int by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
        int pre_ModRep_RepDaPrat([MarshalAs(UnmanagedType.Interface), In, Out] ref CPratica myPrat, [In, Out] ref int myHwnd, [MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai myGestNotai, [MarshalAs(UnmanagedType.Interface), In] WNPersone.clsPersone myPersone, [In, Out] ref bool outChangeDataStipula, [In, Out, Optional] ref bool outReperoriato, [In, Out, Optional] ref bool outCambioDir, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string outNewDir);
        /// <summary>
        /// Both arguments are by ref, so the server can swap either object the caller holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809411)]
        int InsModVisDocumenti([MarshalAs(UnmanagedType.Interface), In, Out] ref CPratica myPratica, [MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.clsOperatori myOperatori);
        /// <summary>
        /// Receives its database object explicitly and the id by ref, so myID may hold a different
        /// value on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809424)]
        bool Elimina2([MarshalAs(UnmanagedType.Interface), In, Out] ref OAado.clsDB myODB, [In, Out] ref int myID);
        /// <summary>
        /// Its single flag is by ref, letting the server both read it and write it back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809438)]
        bool InviaEmail([In, Out] ref bool bCambiatoResponsabile);
        /// <summary>
        /// Identical signature to ModPratCIS2 under a separate DispId and vtable slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809443)]
        bool ModPratCIS3([MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// Identical signature to InsModPraticaCIS2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809450)]
        bool InsModPraticaCIS3([In, Out] ref bool bInser, [In] int CurNotaio, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [Optional, In, Out, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Titolo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809470)]
        void RefreshDocCis();
        /// <summary>
        /// Shares the CParamImpVisura parameter type with AttivaImportPlanimetrie; the object is by
        /// ref and may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809490)]
        bool AttivaImportVisure([MarshalAs(UnmanagedType.Interface), In, Out] ref CParamImpVisura oPraramImpVisura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809506)]
        bool ModNotaioAssoc([In, Out] ref int myIDPratica, [MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai);
        /// <summary>
        /// Same get/set pattern as oPratica, holding an OADichSuccessione.CAllegatiAG.
        /// </summary>
        [DispId(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938609)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938609)]
            set;
        }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809529)]
        bool AttivaImportPlanimetrie([MarshalAs(UnmanagedType.Interface), In, Out] ref CParamImpVisura oPraramImpVisura);
        /// <summary>
        /// Like DuplicaRepertorio, it takes no id and picks its record inside the server object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809545)]
        int DuplicaPratica([MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809569)]
        bool CompilaFirmatari([MarshalAs(UnmanagedType.Interface), In, Out] ref CParamFirmatari myParamFirmatari);
        /// <summary>
        /// All four strings are required BSTRs passed by ref, so each may carry a server-set value
        /// on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809592)]
        bool AvviaOnLineVisPlanimetriche([MarshalAs(UnmanagedType.BStr), In, Out] ref string sPathFileXML, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sNomeFileXML, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sCodiceInvio, [MarshalAs(UnmanagedType.BStr), In, Out] ref string sNomeFilePDF);
        /// <summary>
        /// IDNotaio is an int by ref, so its value may change during the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809615)]
        bool AvviaSiar([In, Out] ref int IDNotaio);
        /// <summary>
        /// The record arrives as OADaImplementare.IPratica rather than CPratica, together with an
        /// explicit database object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809638)]
        bool EliminaOperazioniContatto([MarshalAs(UnmanagedType.Interface), In, Out] ref OAado.clsDB oDB, [MarshalAs(UnmanagedType.Interface), In, Out] ref OADaImplementare.IPratica Pratica);
        /// <summary>
        /// Same get/set pattern, exposing an OAado.clsDB; several methods also receive a clsDB as
        /// an explicit argument.
        /// </summary>
        [DispId(1073938742)]
        OAado.clsDB oDB
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938742)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938742)]
            set;
        }
        /// <summary>
        /// IdContesto is an OASchede enum passed by ref, and IDSelezionati is one string rather
        /// than a list.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([MarshalAs(UnmanagedType.BStr), In, Out] ref string IDSelezionati, [In, Out] ref OASchede.schContesti IdContesto, [MarshalAs(UnmanagedType.Interface), In, Out] ref OAado.clsDBrs oRSloc);
        /// <summary>
        /// nIDPratica is a VBA.Collection, not a single number, so the call can cover several
        /// entries at once.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809662)]
        bool SetSituazioneContabile([MarshalAs(UnmanagedType.Interface), In, Out] ref OAado.clsDB oDB, [MarshalAs(UnmanagedType.Interface), In, Out] ref WNOperatori.CGestNotai oGestNotai, [MarshalAs(UnmanagedType.Interface), In, Out] ref VBA.Collection nIDPratica);
        /// <summary>
        /// Holds an OADichSuccessione.CDichiarazione, the same type AggiornaDevoluzioniOggetto
        /// receives by ref.
        /// </summary>
        [DispId(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938766)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1073938766)]
            set;
        }
        /// <summary>
        /// All three arguments are by ref, so the caller's pratica, declaration and idOggBene may
        /// all be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809663)]
        void AggiornaDevoluzioniOggetto([MarshalAs(UnmanagedType.Interface), In, Out] ref CPratica oPratica, [MarshalAs(UnmanagedType.Interface), In, Out] ref OADichSuccessione.CDichiarazione oDichiarazione, [In, Out] ref int idOggBene);
        /// <summary>
        /// Same parameter shape as ModPratCIS3, including the optional by-ref Titolo.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809671)]
        bool StampaPDFDichiarazione([MarshalAs(UnmanagedType.Interface), In] WNOperatori.CGestNotai oGestNotai, [MarshalAs(UnmanagedType.Interface), In, Optional] WNPersone.clsPersone oPersone, [MarshalAs(UnmanagedType.BStr), In, Out, Optional] ref string Titolo);
        /// <summary>
        /// IspezioneIpo comes from WKSNIspezioneIpotecaria; all three arguments are required and by
        /// ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809689)]
        bool AttivaImportIspezioni([In, Out] ref int IDPersona, [MarshalAs(UnmanagedType.Interface), In, Out] ref IspezioneIpotecaria IspezioneIpo, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
