/*
 * Declares the managed view of a COM interface so that .NET code can call a COM object that
 * implements it, through the runtime-callable wrapper. ComImport and the Guid tie the declaration
 * to the COM interface. Every member is InternalCall and has no body, so the runtime forwards each
 * call to the COM object. No InterfaceType attribute is given, so the runtime treats the interface
 * as dual. Callers can then reach members both by their place in the declaration order and by
 * their DispId, and both must keep matching the COM type library. Four read/write properties
 * expose objects held on the COM side: oPratica, oAllegatiAG, oDB and oDichSucces.
 */
namespace oaInterPratica {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using oaPratica;
    using WNOperatori;
    using WNPersone;
    using oaInterPratica;
    using OADichSuccessione;
    
    
    /// <summary>
    /// COM interface oaInterPratica.CInterPratica___v1.
    /// </summary>
    [ComImport()]
    [Guid("89D250F5-B66C-11D5-AA77-006097835031")]
    [TypeLibType(16)]
    public interface CInterPratica___v1 {
        /// <summary>
        /// One DispId is shared by the property and both of its accessors, which makes get and set
        /// one COM property. Changing only one of the three DispIds would split the pair under late
        /// binding.
        /// </summary>
        [DispId(1073938432)]
        oaPratica.CPratica oPratica {
            // The getter's result comes back as an interface pointer, which the runtime wraps as a
            // CPratica. Since PreserveSig is not set, a failing HRESULT from the COM side is
            // thrown as an exception and never returned.
            [DispId(1073938432)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            // The setter hands the COM object an interface pointer to the caller's object. The COM
            // side then refers to that same object rather than getting a snapshot of it.
            [DispId(1073938432)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// Members are laid out in declaration order, so moving, removing or inserting a member
        /// here shifts every later slot for early-bound callers. The native return is an HRESULT,
        /// and the declared int is the retval. CurAssociazione is in/out with a default of 0, so a
        /// caller may leave it out, and any value the COM side writes to it is copied back.
        /// </summary>
        [DispId(1610809344)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoRepVeic([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        /// <summary>
        /// The bool result uses the default COM marshaling for bool, which is VARIANT_BOOL. Unlike
        /// NuovoRepVeic, this call takes neither a CurNotaio nor a CurAssociazione.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ModRepVeic([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// The signature and parameter marshaling match NuovoRepVeic. Only the DispId and slot
        /// differ.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoRepVidimaz([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ModRepVidimaz([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// ParentForm is typed object and marshaled as IDispatch, so whatever is passed must be
        /// exposable to COM through IDispatch. oOperatori is passed by value, so the caller's
        /// reference cannot be replaced by the callee.
        /// </summary>
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPratica([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        /// <summary>
        /// This is the only creation call here with neither CurNotaio nor CurAssociazione. It takes
        /// just the parent form and the clsOperatori object.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPraticaDaContatto([In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        
        /// <summary>
        /// bDaContatto is optional and in/out but, unlike CurAssociazione, declares no default
        /// value. Whatever the COM side leaves in it is copied back to the caller's variable.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPraticaInterna([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione, [Optional()] [In()] [Out()] ref bool bDaContatto);
        
        /// <summary>
        /// oOperatori is passed by reference here, unlike in NuovaPratica. The COM side receives a
        /// pointer to the interface pointer and may replace the object the caller's variable refers
        /// to.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ModPratica([In()] int CurNotaio, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoContatto([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ModContatto([In()] int CurNotaio, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        /// <summary>
        /// myIDPratica is optional with no declared default. oGestNotai is in/out, so the caller's
        /// CGestNotai reference can come back changed.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioDaPrat([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] int myIDPratica, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// oGestNotai is in/out here, while the parallel call NuovoRepVeic passes it by value. A
        /// caller must therefore pass a variable, not an expression.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovoRepertorio([In()] int CurNotaio, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int ModRepertorio([In()] int myIDPratica, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Termina takes no arguments and returns nothing. A failing HRESULT still surfaces as an
        /// exception because PreserveSig is not set.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Termina();
        
        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DuplicaRepertorio([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// bInser is a required in/out flag placed first. Its value on return is whatever the COM
        /// side left in it, separate from the bool result.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPrestazioneFuoriRep([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        /// <summary>
        /// This call adds the required in/out flag myFaiCalcoloOnorario ahead of the optional
        /// arguments. Callers must supply a variable for it even when omitting myIDPratica and
        /// oPersone.
        /// </summary>
        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioDaPratEsec([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In()] [Out()] ref bool myFaiCalcoloOnorario, [Optional()] [In()] int myIDPratica, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int NuovaPratCIS([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ModPratCIS([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        /// <summary>
        /// Titolo is an optional in/out string marshaled as a BSTR. Text the COM side writes into
        /// it replaces the caller's string after the call.
        /// </summary>
        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ModPratCIS2([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// This call extends InsModPraticaCIS with the trailing Titolo argument, which declares a
        /// default so it may be omitted. The earlier parameters keep the same order and marshaling.
        /// </summary>
        [DispId(1610809383)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS2([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Here oPersone is required and passed by reference, unlike the other calls where
        /// clsPersone is optional and passed by value.
        /// </summary>
        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void StampaProspettoCis([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        
        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioDaPratAutentica([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] int myIDPratica, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Besides the CGestNotai, this call takes a CPratica by reference. It is separate from the
        /// oPratica property, and the caller's variable may be pointed at a different object on
        /// return.
        /// </summary>
        [DispId(1610809394)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int RepertorioPerAutenica([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [Optional()] [In()] int myIDPratica, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ImportaPratica([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione);
        
        /// <summary>
        /// Every parameter except myPersone is in/out, so results come back through the arguments
        /// as well as the int return. The trailing four are optional, and outOldDir and outNewDir
        /// are exchanged as BSTRs.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int pre_ModRep_RepDaPrat([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [In()] [Out()] ref int myHwnd, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In()] [Out()] ref bool outChangeDataStipula, [Optional()] [In()] [Out()] ref bool outReperoriato, [Optional()] [In()] [Out()] ref bool outCambioDir, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string outNewDir);
        
        /// <summary>
        /// Both the CPratica and the clsOperatori are passed by reference. The caller's variables
        /// can therefore be changed by the call.
        /// </summary>
        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int InsModVisDocumenti([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        
        /// <summary>
        /// OAado is not among the using directives, so clsDB is written fully qualified. Both the
        /// database object and myID are in/out.
        /// </summary>
        [DispId(1610809424)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Elimina2([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In()] [Out()] ref int myID);
        
        /// <summary>
        /// bCambiatoResponsabile is in/out, so the COM side both reads the caller's flag and may
        /// return a new value in it.
        /// </summary>
        [DispId(1610809438)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool InviaEmail([In()] [Out()] ref bool bCambiatoResponsabile);
        
        [DispId(1610809443)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ModPratCIS3([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        
        [DispId(1610809450)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS3([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [In()] [Out()] ref int CurAssociazione, [Optional()] [DefaultParameterValue("")] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        
        [DispId(1610809470)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RefreshDocCis();
        
        /// <summary>
        /// CParamImpVisura resolves through the using directives. Its object is passed by reference
        /// and may be replaced on return; AttivaImportPlanimetrie takes the same parameter shape.
        /// </summary>
        [DispId(1610809490)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AttivaImportVisure([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        [DispId(1610809506)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ModNotaioAssoc([In()] [Out()] ref int myIDPratica, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// This property is declared between methods, and its position still fixes its slot in the
        /// declaration order. The shared DispId pairs its getter and setter as with oPratica.
        /// </summary>
        [DispId(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG {
            [DispId(1073938609)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1073938609)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        [DispId(1610809529)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AttivaImportPlanimetrie([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        [DispId(1610809545)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        int DuplicaPratica([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// CParamFirmatari is passed by reference, so the parameters object the caller holds may be
        /// replaced by the COM side.
        /// </summary>
        [DispId(1610809569)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CompilaFirmatari([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        
        /// <summary>
        /// All four strings are required in/out BSTRs, so the call can both read them and hand back
        /// new text in each.
        /// </summary>
        [DispId(1610809592)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AvviaOnLineVisPlanimetriche([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);
        
        [DispId(1610809615)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AvviaSiar([In()] [Out()] ref int IDNotaio);
        
        /// <summary>
        /// The clsDB passed here is a separate argument from the oDB property, and nothing in this
        /// declaration links the two. The IPratica comes from a fully qualified namespace.
        /// </summary>
        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool EliminaOperazioniContatto([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        
        /// <summary>
        /// This is a read/write property for a clsDB held by the COM object. It follows the same
        /// single-DispId get/set pattern as the other properties.
        /// </summary>
        [DispId(1073938742)]
        OAado.clsDB oDB {
            [DispId(1073938742)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1073938742)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// IdContesto is an OASchede.schContesti passed by reference, and oRSloc is a clsDBrs
        /// record-set object. Both can come back modified, and IDSelezionati is an in/out BSTR.
        /// </summary>
        [DispId(1610809639)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void InsVeloceCampiAggiuntiviMultipli([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In()] [Out()] ref OASchede.schContesti IdContesto, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        
        /// <summary>
        /// The collection named nIDPratica is a VBA.Collection passed by reference. The callee
        /// receives the collection object itself rather than a list of ids marshaled element by
        /// element.
        /// </summary>
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SetSituazioneContabile([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        
        [DispId(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces {
            [DispId(1073938766)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1073938766)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            set;
        }
        
        /// <summary>
        /// The CPratica, the CDichiarazione and idOggBene are all in/out. The call returns nothing,
        /// so any result reaches the caller only through these arguments or as a thrown exception.
        /// </summary>
        [DispId(1610809663)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void AggiornaDevoluzioniOggetto([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [In()] [Out()] ref int idOggBene);
        
        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool StampaPDFDichiarazione([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// IspezioneIpo is a fully qualified COM object passed by reference. IDPersona and
        /// PathTemporanea are also in/out, so all three may differ after the call.
        /// </summary>
        [DispId(1610809689)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool AttivaImportIspezioni([In()] [Out()] ref int IDPersona, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
