/*
 * Gives .NET code a typed view of a COM interface, so callers can work a COM object through its
 * runtime callable wrapper. Casting a COM object to this type makes the runtime query it for the
 * GUID below, and every call then crosses into the COM implementation. No member has a managed
 * body: MethodImplOptions.InternalCall marks each one as a stub that the runtime supplies. Four
 * properties (oPratica, oAllegatiAG, oDB, oDichSucces) carry object references. Many methods take
 * their arguments by reference, so the callee can overwrite the caller's variables.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace oaInterPratica
{
    /// <summary>
    /// No InterfaceType attribute is given, so the runtime treats this as a dual interface.
    /// Early-bound calls use vtable slots assigned in declaration order, and each property accessor
    /// takes its own slot; late-bound calls use the DispId values. Inserting, removing or
    /// reordering members shifts every later slot and sends calls to the wrong COM method. FHidden
    /// only hides the type from type-library browsers and does not change how calls are made.
    /// </summary>
    [ComImport()]
    [Guid("08B3349F-FCEE-11E1-B6E5-000C29FFA556")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface CInterPratica___v22
    {
        /// <summary>
        /// Getter and setter share one DispId, as a COM property get/put pair does. Both marshal
        /// the value as a raw COM interface pointer. A reader gets a runtime callable wrapper
        /// around whatever object the COM side returns.
        /// </summary>
        [DispId(1073938432)]
        oaPratica.CPratica oPratica
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938432)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938432)]
            set;
        }

        /// <summary>
        /// PreserveSig is not set, so the int seen here is the COM method's retval, and a failing
        /// HRESULT is thrown as an exception rather than returned. CurAssociazione is optional with
        /// default 0 and passed by reference. A C# caller that omits it sends 0 and loses anything
        /// written back, so pass a variable to read the value after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809344)]
        int NuovoRepVeic([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// The bool result is marshaled as a COM VARIANT_BOOL, as are the other bool results and
        /// parameters in this interface. oPersone is optional with no DefaultParameterValue, so
        /// omitting it sends null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809345)]
        bool ModRepVeic([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Takes the same parameters, with the same optional by-reference CurAssociazione handling,
        /// as NuovoRepVeic.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809346)]
        int NuovoRepVidimaz([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809347)]
        bool ModRepVidimaz([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// ParentForm is typed object but marshaled as IDispatch, so whatever is passed reaches the
        /// callee as an IDispatch pointer rather than a VARIANT. oOperatori is taken by value here,
        /// unlike ModPratica, where the callee may replace it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809348)]
        int NuovaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// Has no CurNotaio or CurAssociazione, unlike NuovaPratica, so nothing flows back to the
        /// caller except the int result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809349)]
        int NuovaPraticaDaContatto([In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);

        /// <summary>
        /// bDaContatto is optional with no DefaultParameterValue, so omitting it sends false. Any
        /// value the callee writes back is lost unless a variable was passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809350)]
        int NuovaPraticaInterna([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione, [Optional, In, Out] ref bool bDaContatto);

        /// <summary>
        /// oOperatori is passed by reference, so after the call the caller's variable may hold a
        /// different clsOperatori object. Other references to the original object will not see that
        /// change.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809351)]
        int ModPratica([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809352)]
        int NuovoContatto([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// Matches ModPratica's signature, including the by-reference oOperatori that the callee
        /// may replace.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809353)]
        int ModContatto([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// myIDPratica is optional with no default, so omitting it sends 0. The callee cannot tell
        /// that from an explicit 0. oGestNotai is by reference and may come back changed.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809354)]
        int RepertorioDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional, In] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Unlike NuovoRepVeic, oGestNotai is by reference here, so C# callers must supply a
        /// variable rather than a property or other expression.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809356)]
        int NuovoRepertorio([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// myIDPratica is required here and comes first, unlike the optional trailing position it
        /// has in RepertorioDaPrat.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809357)]
        int ModRepertorio([In] int myIDPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Takes no arguments and returns nothing, so a failure can only surface as an exception
        /// from the HRESULT.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809363)]
        void Termina();

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809364)]
        int DuplicaRepertorio([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// The required by-reference bInser comes first. The callee may change it, so read it back
        /// after the call rather than assuming it keeps the value passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809365)]
        bool InsModPrestazioneFuoriRep([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// myFaiCalcoloOnorario is a required by-reference bool, placed before the optional
        /// parameters because C# requires optional parameters to come last.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809366)]
        int RepertorioDaPratEsec([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out] ref bool myFaiCalcoloOnorario, [Optional, In] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809368)]
        int NuovaPratCIS([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809369)]
        bool ModPratCIS([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809375)]
        bool InsModPraticaCIS([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// Titolo is optional with no DefaultParameterValue, so omitting it sends a null BSTR. A
        /// variable passed here can receive a different string from the callee.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809377)]
        bool ModPratCIS2([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        /// <summary>
        /// Unlike ModPratCIS2, Titolo defaults to an empty string when omitted rather than null.
        /// CurAssociazione keeps the default-0, write-back-lost behaviour of the other optional
        /// counters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809383)]
        bool InsModPraticaCIS2([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        /// <summary>
        /// oPersone is by reference here, whereas most other methods take clsPersone by value and
        /// optionally.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809390)]
        void StampaProspettoCis([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809391)]
        int RepertorioDaPratAutentica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional, In] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// oPratica is an explicit argument, separate from the oPratica property. To pass the
        /// property's value, copy it to a local first, since C# cannot pass a property by
        /// reference. Assign the local back afterwards if the replaced object is wanted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809394)]
        int RepertorioPerAutenica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [Optional, In] int myIDPratica, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809403)]
        bool ImportaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// Only myPrat, myHwnd, myGestNotai, myPersone and outChangeDataStipula are required. The
        /// three bools and two strings after them are optional by-reference results, and an omitted
        /// one is discarded along with whatever the callee writes into it. myHwnd travels as a
        /// 32-bit int, passed by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809406)]
        int pre_ModRep_RepDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [In, Out] ref int myHwnd, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In, Out] ref bool outChangeDataStipula, [Optional, In, Out] ref bool outReperoriato, [Optional, In, Out] ref bool outCambioDir, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string outNewDir);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809411)]
        int InsModVisDocumenti([In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);

        /// <summary>
        /// Both the database object and myID are by reference, so the caller's variables may differ
        /// after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809424)]
        bool Elimina2([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In, Out] ref int myID);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809438)]
        bool InviaEmail([In, Out] ref bool bCambiatoResponsabile);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809443)]
        bool ModPratCIS3([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809450)]
        bool InsModPraticaCIS3([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, DefaultParameterValue(0)] ref int CurAssociazione, [Optional, In, Out, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809470)]
        void RefreshDocCis();

        /// <summary>
        /// CParamImpVisura is unqualified, so it resolves within this namespace. It is passed by
        /// reference, so the callee may swap in a different parameter object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809490)]
        bool AttivaImportVisure([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809506)]
        bool ModNotaioAssoc([In, Out] ref int myIDPratica, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);

        /// <summary>
        /// Shares the get/put DispId pattern of oPratica and marshals the value as a raw interface
        /// pointer.
        /// </summary>
        [DispId(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938609)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938609)]
            set;
        }

        /// <summary>
        /// Takes the same CParamImpVisura parameter object as AttivaImportVisure, also by
        /// reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809529)]
        bool AttivaImportPlanimetrie([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809545)]
        int DuplicaPratica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809569)]
        bool CompilaFirmatari([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);

        /// <summary>
        /// All four BSTR strings are required and by reference, so each needs a variable, and any
        /// of them may hold a different string after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809592)]
        bool AvviaOnLineVisPlanimetriche([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);

        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809615)]
        bool AvviaSiar([In, Out] ref int IDNotaio);

        /// <summary>
        /// Pratica is typed as the OADaImplementare.IPratica interface rather than
        /// oaPratica.CPratica, so the object passed must expose that interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809638)]
        bool EliminaOperazioniContatto([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);

        /// <summary>
        /// This property is separate from the clsDB arguments taken by Elimina2,
        /// EliminaOperazioniContatto and SetSituazioneContabile. Setting it does not change what
        /// those methods receive.
        /// </summary>
        [DispId(1073938742)]
        OAado.clsDB oDB
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938742)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938742)]
            set;
        }

        /// <summary>
        /// IDSelezionati travels as a single BSTR rather than a collection, and all three arguments
        /// are by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([In, Out, MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In, Out] ref OASchede.schContesti IdContesto, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);

        /// <summary>
        /// Despite its name, nIDPratica is a VBA.Collection passed by reference, not an int, so the
        /// callee may return a different collection object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809662)]
        bool SetSituazioneContabile([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);

        [DispId(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938766)]
            get;
            [param: In, MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1073938766)]
            set;
        }

        /// <summary>
        /// oPratica and oDichiarazione are explicit arguments here, independent of the oPratica and
        /// oDichSucces properties. All three parameters are by reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809663)]
        void AggiornaDevoluzioniOggetto([In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [In, Out] ref int idOggBene);

        /// <summary>
        /// Takes the same parameters as ModPratCIS2, including a Titolo that sends a null BSTR when
        /// omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809671)]
        bool StampaPDFDichiarazione([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional, In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional, In, Out, MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        /// <summary>
        /// All three arguments are required and by reference, so PathTemporanea and the ispezione
        /// object may come back replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1610809689)]
        bool AttivaImportIspezioni([In, Out] ref int IDPersona, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
