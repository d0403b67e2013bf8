/*
 * Declares a COM-imported interface through which managed code calls an existing COM object. Each
 * member maps to a slot of the unmanaged interface named by the Guid, and the marshaling
 * attributes fix how each argument crosses the boundary. Four read-write properties carry
 * interface-typed objects (oPratica, oAllegatiAG, oDB, oDichSucces). They sit between the methods,
 * and their getter and setter slots count in the same declaration order. Many methods take a
 * CGestNotai or clsOperatori argument plus an optional clsPersone and a by-reference
 * CurAssociazione, so results can come back through ref arguments as well as through the return
 * value.
 */
namespace oaInterPratica {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport means the runtime never supplies an implementation. A usable instance comes only
    /// from casting a COM object's runtime callable wrapper to this interface, which succeeds only
    /// if QueryInterface accepts the Guid below and otherwise throws InvalidCastException. FHidden
    /// only marks the type as hidden from type library browsers and does not change how calls are
    /// made.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("23DE150C-F3CD-11DF-B66A-000C29FFA556")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface CInterPratica___v18 {
        
        /// <summary>
        /// No InterfaceType attribute is given, so the interface is treated as dual. Early-bound
        /// calls go through vtable slots in declaration order, after the IUnknown and IDispatch
        /// slots, so this getter and setter take the first two slots. Inserting, removing or
        /// reordering any member shifts every later slot and sends calls to the wrong unmanaged
        /// function. The DispId is used only for late-bound IDispatch calls and must stay as the
        /// type library assigns it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        oaPratica.CPratica oPratica {
            // The returned interface pointer is wrapped in a runtime callable wrapper, and a null
            // pointer comes back as null.
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter sends the caller's object in as an interface pointer, and the In
            // attribute means nothing is copied back after the call.
            [param: System.Runtime.InteropServices.In()]
            [param: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// With the default PreserveSig behaviour, every method here really returns an HRESULT. A
        /// failure code is rethrown as an exception, and the declared int or bool is the hidden out
        /// value. CurAssociazione is passed by reference with In and Out, so any value the COM side
        /// stores in it is visible to the caller afterwards. If a caller omits it, 0 is sent.
        /// oPersone is Optional with no default value, so omitting it sends null.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        int NuovoRepVeic(int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// In COM interop a bool result is marshaled as a VARIANT_BOOL by default, not as a
        /// four-byte Win32 BOOL. This method takes no CurNotaio, unlike NuovoRepVeic.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        bool ModRepVeic([MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// This method has the same parameter list as NuovoRepVeic, but it has its own slot and its
        /// own DispId, so the two cannot be swapped.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        int NuovoRepVidimaz(int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        bool ModRepVidimaz([MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// ParentForm is marshaled as a bare IDispatch pointer rather than as a VARIANT, so the COM
        /// side receives only that interface of the object passed. This method takes a clsOperatori
        /// where the methods above take a CGestNotai.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        int NuovaPratica(int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// Unlike NuovaPratica, this method has neither a CurNotaio nor a CurAssociazione argument,
        /// so nothing is returned by reference.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        int NuovaPraticaDaContatto([MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        
        /// <summary>
        /// bDaContatto is an Optional ref bool with no DefaultParameterValue, so a caller that
        /// omits it sends false. Any change the COM side makes to it is copied back to the caller's
        /// variable.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        int NuovaPraticaInterna(int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bDaContatto);
        
        /// <summary>
        /// oOperatori is a ref interface argument, so the caller must pass a variable. After the
        /// call, that variable holds whatever interface pointer the COM side left in it, wrapped
        /// afresh if it differs from the one sent.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        int ModPratica(int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// This method has the same parameter shape as NuovaPratica, including the IDispatch
        /// ParentForm and the optional ref CurAssociazione.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        int NuovoContatto(int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// This method has the same shape as ModPratica. Both oOperatori and CurAssociazione may
        /// come back changed.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        int ModContatto(int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// oGestNotai is passed by reference and may be replaced by the callee. myIDPratica is an
        /// Optional int passed by value, so it only goes in, and omitting it sends 0.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        int RepertorioDaPrat([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] int myIDPratica, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// This method differs from NuovoRepVeic in passing oGestNotai by reference rather than by
        /// value.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        int NuovoRepertorio(int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// Here myIDPratica comes first and is required, and it is passed by value. Only oGestNotai
        /// can come back changed.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        int ModRepertorio(int myIDPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Termina takes no arguments. Because calls go by vtable slot, it must keep this position
        /// between ModRepertorio and DuplicaRepertorio.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void Termina();
        
        /// <summary>
        /// Both arguments follow the CGestNotai-by-reference pattern. The clsPersone argument is by
        /// value and may be omitted as null.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        int DuplicaRepertorio([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// bInser is a required ref bool, marshaled as a pointer to a VARIANT_BOOL. The callee
        /// reads the caller's value and may overwrite it. CurNotaio follows it and is passed by
        /// value.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        bool InsModPrestazioneFuoriRep([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// myFaiCalcoloOnorario is a required ref bool placed before the optional myIDPratica. A
        /// caller must therefore supply a bool variable even when omitting the trailing arguments.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        int RepertorioDaPratEsec([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool myFaiCalcoloOnorario, [Optional()] int myIDPratica, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// This method has the same parameters as NuovoRepVeic, in the same order.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        int NuovaPratCIS(int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// This method has the same parameters as ModRepVeic. Only the slot and DispId distinguish
        /// them.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        bool ModPratCIS([MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// This method has the same parameter layout as InsModPrestazioneFuoriRep, including the
        /// leading ref bInser and the trailing optional ref CurAssociazione.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        bool InsModPraticaCIS([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// This method differs from ModPratCIS only by the trailing Titolo. Titolo is a ref BSTR
        /// with no default, so omitting it sends null, and any string the COM side assigns replaces
        /// the caller's value.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        bool ModPratCIS2([MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// This method extends InsModPraticaCIS with a trailing optional ref BSTR Titolo. Unlike in
        /// ModPratCIS2, Titolo here carries an explicit default.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        bool InsModPraticaCIS2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione, [Optional()] [DefaultParameterValue("")] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// oPersone is required here and passed by reference, unlike the optional by-value
        /// clsPersone in most methods above.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        void StampaProspettoCis([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// This method has the same parameters as RepertorioDaPrat.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        int RepertorioDaPratAutentica([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [Optional()] int myIDPratica, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// The ref oPratica argument has the same type as the oPratica property. The callee may
        /// replace the caller's reference.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        int RepertorioPerAutenica([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [Optional()] int myIDPratica, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// This method takes the same arguments as NuovaPratCIS but returns a bool rather than an
        /// int.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        bool ImportaPratica(int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);
        
        /// <summary>
        /// Most results come back through the ref arguments: outChangeDataStipula is required,
        /// while the trailing bools and the two BSTR strings are optional. myPersone is the only
        /// interface passed in alone, with In and no ref. myHwnd is marshaled as a 32-bit int.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        int pre_ModRep_RepDaPrat([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myHwnd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [System.Runtime.InteropServices.In()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool outChangeDataStipula, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool outReperoriato, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool outCambioDir, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outOldDir, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outNewDir);
        
        /// <summary>
        /// Both interface arguments are ref, so after the call either variable may point to a
        /// different object.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        int InsModVisDocumenti([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        
        /// <summary>
        /// The database object and myID are both passed by reference, so the callee may change
        /// either one.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        bool Elimina2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB myODB, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myID);
        
        /// <summary>
        /// bCambiatoResponsabile is a ref bool, so its value may differ when the call returns.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809438)]
        bool InviaEmail([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bCambiatoResponsabile);
        
        /// <summary>
        /// This method has the same parameter list as ModPratCIS2, but it is a distinct member with
        /// its own slot and DispId.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809443)]
        bool ModPratCIS3([MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// This method has the same parameter list as InsModPraticaCIS2, at a later slot.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        bool InsModPraticaCIS3([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, int CurNotaio, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione, [Optional()] [DefaultParameterValue("")] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// RefreshDocCis takes no arguments and returns nothing beyond the hidden HRESULT.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809470)]
        void RefreshDocCis();
        
        /// <summary>
        /// The parameter object is of a class in this same namespace and is passed by reference.
        /// AttivaImportPlanimetrie uses the same type.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        bool AttivaImportVisure([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaInterPratica.CParamImpVisura oPraramImpVisura);
        
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809506)]
        bool ModNotaioAssoc([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myIDPratica, [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// This property's getter and setter fill two consecutive slots between ModNotaioAssoc and
        /// AttivaImportPlanimetrie, so moving the property would shift every later method.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [param: System.Runtime.InteropServices.In()]
            [param: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// This method has the same signature as AttivaImportVisure but its own slot.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809529)]
        bool AttivaImportPlanimetrie([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaInterPratica.CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// oGestNotai is the only argument, passed by reference.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809545)]
        int DuplicaPratica([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// The firmatari parameter object is passed by reference, so the caller may see it
        /// replaced.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        bool CompilaFirmatari([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaInterPratica.CParamFirmatari myParamFirmatari);
        
        /// <summary>
        /// All four strings are required ref BSTRs. The callee can read each one and hand back a
        /// replacement in the same variable.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809592)]
        bool AvviaOnLineVisPlanimetriche([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPathFileXML, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFileXML, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodiceInvio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFilePDF);
        
        /// <summary>
        /// IDNotaio is passed by reference rather than by value, unlike CurNotaio elsewhere.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        bool AvviaSiar([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int IDNotaio);
        
        /// <summary>
        /// Both the database object and the IPratica argument are passed by reference.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        bool EliminaOperazioniContatto([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        
        /// <summary>
        /// This property is marshaled like oPratica, and its getter and setter sit between
        /// EliminaOperazioniContatto and InsVeloceCampiAggiuntiviMultipli.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
        OAado.clsDB oDB {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [param: System.Runtime.InteropServices.In()]
            [param: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// IdContesto has no MarshalAs attribute, so it is marshaled by the default rules for its
        /// own type. IDSelezionati and oRSloc are ref, so they may both be rewritten by the callee.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string IDSelezionati, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref OASchede.schContesti IdContesto, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        
        /// <summary>
        /// nIDPratica is a VBA Collection passed by reference as an interface pointer, not a
        /// managed collection.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        bool SetSituazioneContabile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        
        /// <summary>
        /// The getter and setter of oDichSucces take the two slots just before
        /// AggiornaDevoluzioniOggetto.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces {
            [return: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            [param: System.Runtime.InteropServices.In()]
            [param: MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// oPratica and oDichiarazione share their types with the oPratica and oDichSucces
        /// properties. Here they are passed explicitly by reference, together with the int
        /// idOggBene.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809663)]
        void AggiornaDevoluzioniOggetto([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int idOggBene);
        
        /// <summary>
        /// This method has the same parameter list as ModPratCIS2 and ModPratCIS3.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        bool StampaPDFDichiarazione([MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [Optional()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// This is the last member, so it occupies the final slot. The whole declaration must still
        /// match the unmanaged interface layout exactly for any call to land correctly.
        /// </summary>
        [method: System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        bool AttivaImportIspezioni([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int IDPersona, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
