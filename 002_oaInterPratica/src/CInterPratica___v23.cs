/*
 * Declares for .NET callers a COM interface that drives a practice-handling component: four object
 * properties (oPratica, oAllegatiAG, oDB, oDichSucces) and many methods that create, modify,
 * duplicate, import, print or delete records. None of it is implemented here; every member is
 * marked InternalCall, so each call goes through the runtime callable wrapper to the COM object.
 * Arguments typed by other imported interfaces travel as interface pointers and strings as BSTR.
 * By-ref parameters flow both ways, so the callee may overwrite the caller's variables and replace
 * object references. This declaration enforces no call order and no shared state; any such rules
 * belong to the COM object.
 */
using oaInterPratica;
using oaPratica;
using OADaImplementare;
using OADichSuccessione;
using OAado;
using OASchede;
using WNPersone;
using WNOperatori;
using VBA;
using WKSNIspezioneIpotecaria;
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace oaInterPratica
{
    /// <summary>
    /// ComImport with this Guid means a cast of a COM object to this type makes the runtime query
    /// the object for this interface ID, and a cast the object rejects throws InvalidCastException.
    /// There is no InterfaceType attribute, so the interface is treated as dual and calls can bind
    /// by vtable slot. Members and accessors must therefore stay in their declared order, or calls
    /// would reach the wrong COM entry.
    /// </summary>
    [TypeLibType((short)16)]
    [Guid("4BA54706-0272-11E2-B6E7-000C29FFA556")]
    [ComImport]
    public interface CInterPratica___v23
    {
        /// <summary>
        /// The setter is declared before the getter and both share one DispId, so they fill
        /// adjacent slots in that order. The value is a reference to a COM object, not .NET data.
        /// </summary>
        [DispId(1073938432)]
        CPratica oPratica {[param: In, MarshalAs(UnmanagedType.Interface)] [DispId(1073938432)] [MethodImpl(MethodImplOptions.InternalCall)] set; [return: MarshalAs(UnmanagedType.Interface)] [DispId(1073938432)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// CurAssociazione is an optional in/out int with default 0. On a COM interface C# lets the
        /// caller drop both the argument and its ref. For example, NuovoRepVeic(5, gest) passes 0
        /// through a hidden temporary, and any value the callee writes back is lost. Pass a
        /// variable instead when the written value is needed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809344)]
        int NuovoRepVeic([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// No notary number or record ID is passed, so no argument here selects the record to
        /// modify. Success is reported only through the bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809345)]
        bool ModRepVeic([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Has the same parameter shape as NuovoRepVeic, so the same rule applies to omitting
        /// CurAssociazione.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809346)]
        int NuovoRepVidimaz([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809347)]
        bool ModRepVidimaz([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// ParentForm is passed as IDispatch rather than a typed interface, so this declaration
        /// does not restrict what object is supplied. oOperatori is passed by value, so the
        /// caller's reference cannot be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809348)]
        int NuovaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809349)]
        int NuovaPraticaDaContatto([In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori);
        /// <summary>
        /// Besides the parameters of NuovaPratica it takes bDaContatto, an optional by-ref bool
        /// with no declared default. The callee can write a new flag value back to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809350)]
        int NuovaPraticaInterna([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional] ref bool bDaContatto);
        /// <summary>
        /// Unlike NuovaPratica, oOperatori is by ref here, so after the call the caller's variable
        /// may point to a different clsOperatori. No ParentForm is taken.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809351)]
        int ModPratica([In] int CurNotaio, [Out, In, MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809352)]
        int NuovoContatto([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809353)]
        int ModContatto([In] int CurNotaio, [Out, In, MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// oGestNotai is by ref, so the caller must pass a variable and may get back a different
        /// CGestNotai. myIDPratica is optional and passed by value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809354)]
        int RepertorioDaPrat([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809356)]
        int NuovoRepertorio([In] int CurNotaio, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// myIDPratica is required here and comes first, while in RepertorioDaPrat it is optional.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809357)]
        int ModRepertorio([In] int myIDPratica, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Takes no arguments and returns nothing, so it cannot report failure through a result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809363)]
        void Termina();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809364)]
        int DuplicaRepertorio([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// bInser is a required in/out flag: the callee sees the caller's value and may overwrite
        /// it, separately from the bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809365)]
        bool InsModPrestazioneFuoriRep([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Has the parameters of RepertorioDaPrat plus myFaiCalcoloOnorario, a required by-ref bool
        /// that the callee may both read and change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809366)]
        int RepertorioDaPratEsec([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Out, In] ref bool myFaiCalcoloOnorario, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809368)]
        int NuovaPratCIS([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809369)]
        bool ModPratCIS([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Has the same signature as InsModPrestazioneFuoriRep, including the in/out bInser flag.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809375)]
        bool InsModPraticaCIS([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Adds Titolo, an optional by-ref BSTR with no declared default. If a caller passes a
        /// variable, the callee can return text through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809377)]
        bool ModPratCIS2([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// Has the signature of InsModPraticaCIS plus Titolo, whose declared default applies only
        /// when the caller omits it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809383)]
        bool InsModPraticaCIS2([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// oPersone is required and by ref here, unlike the optional by-value clsPersone taken by
        /// most other methods.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809390)]
        void StampaProspettoCis([Out, In, MarshalAs(UnmanagedType.Interface)] ref clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809391)]
        int RepertorioDaPratAutentica([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Takes its own by-ref CPratica in addition to the oPratica property, and the callee may
        /// replace the caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809394)]
        int RepertorioPerAutenica([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809403)]
        bool ImportaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Results come back mainly through the by-ref out* parameters. outChangeDataStipula is
        /// required; outReperoriato, outCambioDir and the two BSTR directory strings are optional.
        /// Callers that omit them cannot read those values afterwards. myHwnd is a plain by-ref
        /// int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809406)]
        int pre_ModRep_RepDaPrat([Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica myPrat, [Out, In] ref int myHwnd, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai myGestNotai, [In, MarshalAs(UnmanagedType.Interface)] clsPersone myPersone, [Out, In] ref bool outChangeDataStipula, [In, Out, Optional] ref bool outReperoriato, [In, Out, Optional] ref bool outCambioDir, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string outNewDir);
        /// <summary>
        /// Both objects are by ref, so the callee may replace either of the caller's references.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809411)]
        int InsModVisDocumenti([Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica myPratica, [Out, In, MarshalAs(UnmanagedType.Interface)] ref clsOperatori myOperatori);
        /// <summary>
        /// Receives the database object explicitly rather than using the oDB property. The ID is by
        /// ref and may be changed by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809424)]
        bool Elimina2([Out, In, MarshalAs(UnmanagedType.Interface)] ref clsDB myODB, [Out, In] ref int myID);
        /// <summary>
        /// bCambiatoResponsabile is a required in/out flag, separate from the bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809438)]
        bool InviaEmail([Out, In] ref bool bCambiatoResponsabile);
        /// <summary>
        /// Has the same signature as ModPratCIS2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809443)]
        bool ModPratCIS3([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// Has the same signature as InsModPraticaCIS2.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809450)]
        bool InsModPraticaCIS3([Out, In] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809470)]
        void RefreshDocCis();
        /// <summary>
        /// The parameter object is by ref, so values the callee sets on it or a replacement
        /// reference reach the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809490)]
        bool AttivaImportVisure([Out, In, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809506)]
        bool ModNotaioAssoc([Out, In] ref int myIDPratica, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai);
        [DispId(1073938609)]
        CAllegatiAG oAllegatiAG {[param: In, MarshalAs(UnmanagedType.Interface)] [DispId(1073938609)] [MethodImpl(MethodImplOptions.InternalCall)] set; [return: MarshalAs(UnmanagedType.Interface)] [DispId(1073938609)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// Has the same signature as AttivaImportVisure, taking the same CParamImpVisura type.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809529)]
        bool AttivaImportPlanimetrie([Out, In, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809545)]
        int DuplicaPratica([Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai);
        /// <summary>
        /// The parameter object is passed by ref and returned to the caller with whatever the
        /// callee set.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809569)]
        bool CompilaFirmatari([Out, In, MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        /// <summary>
        /// All four strings are required by-ref BSTRs, so each may carry input in and a changed
        /// value out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809592)]
        bool AvviaOnLineVisPlanimetriche([Out, In, MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809615)]
        bool AvviaSiar([Out, In] ref int IDNotaio);
        /// <summary>
        /// IPratica is qualified with OADaImplementare so it binds to that namespace's type. Both
        /// arguments are by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809638)]
        bool EliminaOperazioniContatto([Out, In, MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [Out, In, MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        /// <summary>
        /// SetSituazioneContabile and EliminaOperazioniContatto take their own clsDB arguments, so
        /// setting this property does not change what those calls use.
        /// </summary>
        [DispId(1073938742)]
        clsDB oDB {[param: In, MarshalAs(UnmanagedType.Interface)] [DispId(1073938742)] [MethodImpl(MethodImplOptions.InternalCall)] set; [return: MarshalAs(UnmanagedType.Interface)] [DispId(1073938742)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// IDSelezionati is a single BSTR rather than a collection. All three arguments are by ref
        /// and may be rewritten by the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([Out, In, MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [Out, In] ref schContesti IdContesto, [Out, In, MarshalAs(UnmanagedType.Interface)] ref clsDBrs oRSloc);
        /// <summary>
        /// nIDPratica is a VBA Collection marshalled as an interface pointer, so several items can
        /// be passed in one call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809662)]
        bool SetSituazioneContabile([Out, In, MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Out, In, MarshalAs(UnmanagedType.Interface)] ref Collection nIDPratica);
        [DispId(1073938766)]
        CDichiarazione oDichSucces {[param: In, MarshalAs(UnmanagedType.Interface)] [DispId(1073938766)] [MethodImpl(MethodImplOptions.InternalCall)] set; [return: MarshalAs(UnmanagedType.Interface)] [DispId(1073938766)] [MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// oPratica here is a by-ref argument, independent of the oPratica property. The callee may
        /// replace both object references and idOggBene.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809663)]
        void AggiornaDevoluzioniOggetto([Out, In, MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [Out, In, MarshalAs(UnmanagedType.Interface)] ref CDichiarazione oDichiarazione, [Out, In] ref int idOggBene);
        /// <summary>
        /// Has the same parameters as ModPratCIS2, with Titolo optional and by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809671)]
        bool StampaPDFDichiarazione([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// All three arguments are required and by ref. PathTemporanea is a BSTR that the callee
        /// may rewrite.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1610809689)]
        bool AttivaImportIspezioni([Out, In] ref int IDPersona, [Out, In, MarshalAs(UnmanagedType.Interface)] ref IspezioneIpotecaria IspezioneIpo, [Out, In, MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
