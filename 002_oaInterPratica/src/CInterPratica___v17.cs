/*
 * Declares a COM-imported interface that lets managed code call an external COM object; each
 * member hands its arguments to the runtime's interop layer, which marshals them and calls the
 * object's implementation, so none of the code here has logic of its own. Arguments cross as COM
 * interface pointers, an IDispatch form pointer, BSTR strings, ints and bools. Many are in/out
 * references, so after a call the caller's variables may hold values or objects set by the COM
 * side. Four read-write properties get and set objects on the COM instance. Member order and
 * DispIds must stay in step with the COM type, because calls are bound by slot and by DispId, not
 * by name.
 */
namespace oaInterPratica {
    using System;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with this Guid ties the interface to the COM interface of that IID, so casting a
    /// COM object to it runs QueryInterface for that IID and fails with InvalidCastException if the
    /// object lacks it. No InterfaceType attribute is given, so the runtime treats the interface as
    /// dual. Early-bound calls use vtable slots laid out in declaration order after IDispatch, and
    /// DispIds serve late-bound calls. Reordering, inserting or removing a member shifts every
    /// later slot. The TypeLibType value 16 is the TypeLibTypeFlags.FHidden flag.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.Guid("2B7D7684-9000-11DF-B634-000C29FFA556")]
    [System.Runtime.InteropServices.TypeLibType((short)16)]
    public interface CInterPratica___v17 {
        
        /// <summary>
        /// Read-write property holding an oaPratica.CPratica. The getter and setter take two
        /// consecutive vtable slots but share one DispId, as COM property get and put do;
        /// late-bound calls tell them apart by invoke kind, not by number.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938432)]
        oaPratica.CPratica oPratica {
            // InternalCall marks the accessor as having no managed body, so the runtime routes the
            // call to the COM object. The result crosses as the CPratica interface pointer rather
            // than IDispatch and reaches managed code inside a runtime callable wrapper.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938432)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter's value is marked In only, so the reference travels to the COM side and
            // nothing flows back into the caller's variable.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938432)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Returns an int from the COM side. CurNotaio and oGestNotai are required and passed by
        /// value, and oPersone is Optional with no declared default. CurAssociazione is an Optional
        /// in/out reference with a declared default of 0, so the COM side can write a new value
        /// back into the caller's variable. NuovoRepVidimaz, NuovaPratCIS and ImportaPratica repeat
        /// this parameter shape, and ImportaPratica returns bool instead.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809344)]
        int NuovoRepVeic([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// The bool result uses the default COM-interface marshaling for bool, which is
        /// VARIANT_BOOL. Unlike NuovoRepVeic, the method takes no CurNotaio or CurAssociazione.
        /// Both arguments are passed by value, so the caller's references cannot be replaced and
        /// the bool is the only output.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809345)]
        bool ModRepVeic([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameters and marshaling as NuovoRepVeic under its own DispId. The two must not
        /// swap places in the declaration, because early-bound calls pick the method by vtable slot
        /// rather than by name.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809346)]
        int NuovoRepVidimaz([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Matches ModRepVeic's signature: a required notary manager and an optional person
        /// collection, both by value, with only the bool result coming back.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809347)]
        bool ModRepVidimaz([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// ParentForm is an object marshaled as IDispatch, so the argument must be something the
        /// marshaler can expose through IDispatch. The operators argument here is a clsOperatori,
        /// not the CGestNotai taken by the repertory methods, and it is passed by value.
        /// CurAssociazione is again an Optional in/out int with a declared default of 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809348)]
        int NuovaPratica([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Has no CurNotaio and no CurAssociazione: only the IDispatch parent form and the
        /// operators object, both by value, so the int result is the only output.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809349)]
        int NuovaPraticaDaContatto([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        
        /// <summary>
        /// NuovaPratica's parameters plus a trailing Optional in/out bool bDaContatto, which,
        /// unlike CurAssociazione, declares no default. A bool by reference is marshaled as a
        /// pointer to VARIANT_BOOL, and the value the COM side leaves there is copied back into the
        /// caller's variable.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809350)]
        int NuovaPraticaInterna([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool bDaContatto);
        
        /// <summary>
        /// oOperatori is an in/out reference here, whereas NuovaPratica takes it by value. The COM
        /// side may return a different clsOperatori, and the caller's variable then refers to that
        /// object. There is no ParentForm parameter.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809351)]
        int ModPratica([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same parameter list as NuovaPratica, including the IDispatch ParentForm and the Optional
        /// CurAssociazione defaulting to 0; only the DispId and vtable slot tell the two apart.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809352)]
        int NuovoContatto([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Mirrors ModPratica: CurNotaio, a by-reference operators object the COM side may replace,
        /// and the Optional in/out CurAssociazione defaulting to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809353)]
        int ModContatto([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// oGestNotai is required and passed by reference, so a replacement object set by the COM
        /// side reaches the caller. myIDPratica is an Optional int with no declared default, and
        /// oPersone is Optional too; both are inputs only.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809354)]
        int RepertorioDaPrat([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] int myIDPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Like NuovoRepVeic, except that oGestNotai is an in/out reference rather than a value.
        /// After the call, the caller's notary-manager variable may point to another object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809356)]
        int NuovoRepertorio([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// myIDPratica comes first and is required here, unlike the Optional myIDPratica of
        /// RepertorioDaPrat. oGestNotai is again by reference and oPersone is Optional; there is no
        /// CurNotaio.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809357)]
        int ModRepertorio([System.Runtime.InteropServices.In()] int myIDPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Takes no parameters and returns nothing, so a failure on the COM side can reach the
        /// caller only as an exception mapped from the failing HRESULT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809363)]
        void Termina();
        
        /// <summary>
        /// Takes only the by-reference notary manager and an optional person collection, with no
        /// identifier parameter. The outputs are the int result and a possibly replaced oGestNotai.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809364)]
        int DuplicaRepertorio([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// bInser comes first as a required in/out bool, so the caller must pass a variable and
        /// reads back whatever the COM side stored in it. The remaining parameters repeat
        /// NuovoRepVeic's shape, and the method returns bool rather than int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809365)]
        bool InsModPrestazioneFuoriRep([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, [System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Adds a required in/out bool, myFaiCalcoloOnorario, between the by-reference notary
        /// manager and the Optional myIDPratica and oPersone. Both oGestNotai and that flag may
        /// hold different values after the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809366)]
        int RepertorioDaPratEsec([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool myFaiCalcoloOnorario, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] int myIDPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same shape as NuovoRepVeic: required CurNotaio and notary manager by value, Optional
        /// person collection, and Optional in/out CurAssociazione defaulting to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809368)]
        int NuovaPratCIS([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same by-value, bool-returning shape as ModRepVeic. ModPratCIS2 and ModPratCIS3 extend it
        /// with an Optional in/out Titolo string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809369)]
        bool ModPratCIS([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as InsModPrestazioneFuoriRep: leading in/out bInser, then CurNotaio,
        /// the notary manager, Optional persons and Optional CurAssociazione defaulting to 0.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809375)]
        bool InsModPraticaCIS([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, [System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Titolo is marshaled as a BSTR in both directions. It is Optional but, unlike
        /// InsModPraticaCIS2's Titolo, declares no default. The marshaler converts the caller's
        /// string to a BSTR before the call and turns whatever BSTR the COM side leaves there back
        /// into a managed string afterwards.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809377)]
        bool ModPratCIS2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// InsModPraticaCIS plus a trailing Optional in/out Titolo BSTR with a declared string
        /// default. Because Titolo follows CurAssociazione, a caller passing arguments by position
        /// must supply CurAssociazione before it can pass a Titolo.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809383)]
        bool InsModPraticaCIS2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, [System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// The only argument is a by-reference person collection, and it is required here, in
        /// contrast to the Optional oPersone of most other members. The COM side may replace the
        /// caller's object, and nothing is returned.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809390)]
        void StampaProspettoCis([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as RepertorioDaPrat: by-reference notary manager, Optional
        /// myIDPratica with no default and Optional persons, returning an int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809391)]
        int RepertorioDaPratAutentica([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] int myIDPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Like RepertorioDaPratAutentica, but with a second required in/out argument, a CPratica
        /// reference, placed before the optional ones, so both oGestNotai and oPratica may be
        /// replaced on return. The practice is passed explicitly here, separate from the oPratica
        /// property.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809394)]
        int RepertorioPerAutenica([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] int myIDPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameters as NuovoRepVeic, including the Optional in/out CurAssociazione
        /// defaulting to 0, but returns bool instead of int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809403)]
        bool ImportaPratica([System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione);
        
        /// <summary>
        /// The first five parameters are required: the CPratica, myHwnd, the notary manager,
        /// myPersone and outChangeDataStipula. myPersone is by value and not Optional, unlike the
        /// Optional oPersone of other members, and myHwnd is a 32-bit int passed in and out. The
        /// last four are Optional in/out with no declared defaults: two bools and two BSTR strings,
        /// outOldDir and outNewDir. Every by-reference argument, including the practice and
        /// notary-manager objects, may come back changed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809406)]
        int pre_ModRep_RepDaPrat([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myHwnd, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool outChangeDataStipula, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool outReperoriato, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] ref bool outCambioDir, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outOldDir, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outNewDir);
        
        /// <summary>
        /// Both arguments are required in/out interface references, a CPratica and a clsOperatori,
        /// so the COM side may replace either object; no notary number is passed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809411)]
        int InsModVisDocumenti([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        
        /// <summary>
        /// Takes an OAado.clsDB and an int myID, both by reference in and out. The caller must pass
        /// variables, myID may be rewritten, and the bool result comes back separately.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809424)]
        bool Elimina2([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB myODB, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myID);
        
        /// <summary>
        /// Its only argument is a required in/out bool, bCambiatoResponsabile, so the caller gets
        /// both the bool result and a possibly updated flag.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809438)]
        bool InviaEmail([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bCambiatoResponsabile);
        
        /// <summary>
        /// Signature identical to ModPratCIS2, including the Optional BSTR Titolo with no declared
        /// default. Early-bound callers reach the right method only through its vtable position,
        /// and late-bound callers only through its DispId.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809443)]
        bool ModPratCIS3([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Signature identical to InsModPraticaCIS2, including the declared defaults for
        /// CurAssociazione and Titolo.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809450)]
        bool InsModPraticaCIS3([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser, [System.Runtime.InteropServices.In()] int CurNotaio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] ref int CurAssociazione, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Another call with no arguments and no result; as with Termina, a failure can reach the
        /// caller only as an exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809470)]
        void RefreshDocCis();
        
        /// <summary>
        /// CParamImpVisura is named without a namespace, so it resolves inside oaInterPratica.
        /// Passing it by reference in and out lets the COM side replace the parameter object
        /// itself, not only change its state.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809490)]
        bool AttivaImportVisure([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809506)]
        bool ModNotaioAssoc([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myIDPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// Read-write property of type OADichSuccessione.CAllegatiAG. Its accessors take the two
        /// vtable slots after AttivaImportVisure, so moving this block among the methods would
        /// misalign every later early-bound call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG {
            // Returns the attachments object as a COM interface pointer wrapped for managed use,
            // under the property's shared DispId.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938609)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter passes the new object in only; the caller's reference is not written
            // back.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938609)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Takes the same by-reference CParamImpVisura type as AttivaImportVisure, so one kind of
        /// parameter object serves both calls, and the COM side may replace it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809529)]
        bool AttivaImportPlanimetrie([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// The only input is the by-reference notary manager; no practice argument is passed, and
        /// the int result plus a possibly replaced oGestNotai are the outputs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809545)]
        int DuplicaPratica([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// CParamFirmatari, like CParamImpVisura, resolves in this namespace. It is passed by
        /// reference, so the COM side may replace the caller's parameter object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809569)]
        bool CompilaFirmatari([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        
        /// <summary>
        /// All four strings are required in/out BSTRs. Each is converted to a BSTR before the call
        /// and back to a managed string afterwards, so the caller must pass variables and any of
        /// them may hold a different value on return. A null string crosses as a null BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809592)]
        bool AvviaOnLineVisPlanimetriche([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPathFileXML, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFileXML, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodiceInvio, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFilePDF);
        
        /// <summary>
        /// IDNotaio is a required in/out int; the caller's variable receives whatever value the COM
        /// side leaves in it, alongside the bool result.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809615)]
        bool AvviaSiar([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int IDNotaio);
        
        /// <summary>
        /// The database object and the OADaImplementare.IPratica argument are both required in/out
        /// interface references. Because the parameter is typed as the IPratica interface rather
        /// than the concrete CPratica, any object exposing that interface can be passed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809638)]
        bool EliminaOperazioniContatto([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        
        /// <summary>
        /// Read-write property holding an OAado.clsDB. Elimina2, EliminaOperazioniContatto and
        /// SetSituazioneContabile take the same type as an explicit by-reference argument, so a
        /// caller can pass a database object other than the one set here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938742)]
        OAado.clsDB oDB {
            // The getter returns the database object as an interface pointer under the property's
            // DispId.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938742)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter sends the new database object in only.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938742)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// IDSelezionati is a BSTR string. IdContesto is an OASchede.schContesti with no MarshalAs,
        /// so it gets that type's default marshaling, and oRSloc is an OAado.clsDBrs interface. All
        /// three are required in/out references that may differ after the call, and the method
        /// returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string IDSelezionati, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref OASchede.schContesti IdContesto, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        
        /// <summary>
        /// Takes a database object, a notary manager and a VBA.Collection named nIDPratica, each
        /// required and in/out, so the COM side may replace any of the three objects; the bool
        /// result comes back separately.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809662)]
        bool SetSituazioneContabile([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        
        /// <summary>
        /// Read-write property of type OADichSuccessione.CDichiarazione, the same type that
        /// AggiornaDevoluzioniOggetto receives explicitly as oDichiarazione.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces {
            // The getter returns the declaration as an interface pointer, sharing the property's
            // DispId with the setter.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938766)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter passes the declaration in only, with no write-back to the caller.
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispId(1073938766)]
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Receives a practice, a declaration and the int idOggBene, all required in/out
        /// references. The method is void, so changes to these three arguments are the only results
        /// the caller can see.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809663)]
        void AggiornaDevoluzioniOggetto([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int idOggBene);
        
        /// <summary>
        /// Shares ModPratCIS2's parameter list: notary manager by value, Optional persons, and an
        /// Optional in/out BSTR Titolo with no declared default; returns bool.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809671)]
        bool StampaPDFDichiarazione([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// IDPersona, the IspezioneIpo interface reference and the PathTemporanea BSTR are all
        /// required and in/out. The object reference may be replaced, and the string is converted
        /// to and from a BSTR around the call. As the last declared member it takes the final
        /// vtable slot, so every member above keeps its slot only as long as nothing is inserted
        /// before it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1610809689)]
        bool AttivaImportIspezioni([System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int IDPersona, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref GALBEVIOIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
