namespace oaInterPratica
{
    #pragma warning disable 1591
    
    /// <summary>
    /// The GUID is the interface ID the runtime asks the COM object for when a reference is cast to
    /// this type; if the object does not support it, the cast throws InvalidCastException.
    /// TypeLibType 16 is the hidden flag of the type library. With ComImport and no InterfaceType
    /// attribute, the interface is treated as dual. Early-bound calls therefore use vtable slots
    /// that follow IDispatch's, in the order members appear here. Reordering, inserting or removing
    /// members sends calls to the wrong COM method.
    /// </summary>
    [global::System.Runtime.InteropServices.GuidAttribute("9CD15F3D-E1E3-11DB-B372-000C29481134")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    public interface CInterPratica___v10
    {
        
        /// <summary>
        /// Read-write property typed oaPratica.CPratica and carried as a COM interface pointer. Its
        /// getter and setter share the property's DispId, as IDispatch property get and put do, and
        /// a late-bound caller picks one by the invoke flags. Early-bound, the get takes the vtable
        /// slot before the set, so their order here must stay as it is.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        oaPratica.CPratica oPratica
        {
            // The returned interface pointer is wrapped in a runtime callable wrapper before it
            // reaches the caller. A null pointer from the COM side comes back as null, so callers
            // should check before using it.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The value is [In] only: the interface pointer goes to the COM object and nothing is
            // copied back into the caller's variable.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// CurNotaio goes by value. oGestNotai is required and oPersone is optional, so a C# caller
        /// may leave oPersone out. CurAssociazione is [In, Out] by reference with a default of 0:
        /// the caller's value is sent, and whatever the COM side leaves there is copied back.
        /// Because this is a COM import, C# lets the caller drop the ref keyword or the whole
        /// argument. When the argument is dropped, 0 is sent and the returned value is discarded.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoRepVeic([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// No member uses PreserveSig. The runtime therefore reads the native return as an HRESULT
        /// and takes this bool from the trailing retval, marshaled as a VARIANT_BOOL. A failing
        /// HRESULT is thrown as an exception, so a plain false is a value the COM method returned,
        /// not a failed call. Both object parameters are [In], and oPersone may be left out.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModRepVeic([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameters, order and marshaling as NuovoRepVeic, down to the optional
        /// CurAssociazione defaulting to 0. Only the name and DispId differ, so a caller can switch
        /// between the two without changing its arguments.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoRepVidimaz([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same parameters and marshaling as ModRepVeic: a required [In] CGestNotai and an optional
        /// [In] clsPersone, with the bool taken from the retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModRepVidimaz([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// ParentForm is typed object but marshaled as IDispatch, so the argument must be something
        /// the runtime can hand over as an IDispatch pointer. It takes a WNOperatori.clsOperatori
        /// where the methods above take a CGestNotai, and it takes no clsPersone. CurAssociazione
        /// is again [In, Out] with default 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPratica([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Takes no CurNotaio and no CurAssociazione: only the IDispatch parent and a clsOperatori,
        /// both [In]. The int return is therefore the only value that flows back to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPraticaDaContatto([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        
        /// <summary>
        /// Extends NuovaPratica's parameter list with a trailing optional bDaContatto. That
        /// parameter is an [In, Out] bool by reference, marshaled as a VARIANT_BOOL pointer and
        /// carrying no default value attribute. The COM side may change it, and the change is
        /// copied back into the caller's variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPraticaInterna([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bDaContatto);
        
        /// <summary>
        /// oOperatori is [In, Out] by reference here, not [In] as in NuovaPratica. After the call,
        /// the caller's variable refers to whatever clsOperatori object the COM side left in it,
        /// possibly a different one or null. Code that keeps its own copy of the reference should
        /// not assume the two still match.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ModPratica([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same parameters, order and marshaling as NuovaPratica: CurNotaio, an IDispatch parent,
        /// an [In] clsOperatori, and CurAssociazione defaulting to 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoContatto([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same parameters and marshaling as ModPratica: the clsOperatori passed by reference may
        /// come back replaced, and CurAssociazione is copied back too.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ModContatto([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// oGestNotai is [In, Out] by reference, so it may come back replaced. myIDPratica is an
        /// optional by-value int without a default value attribute. oPersone is optional and [In].
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioDaPrat([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Like NuovoRepVeic, except that oGestNotai is [In, Out] by reference. The caller's
        /// CGestNotai variable is rewritten with whatever the COM side leaves in it, in addition to
        /// CurAssociazione.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoRepertorio([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// The required by-value myIDPratica comes first, followed by a CGestNotai that is [In,
        /// Out] by reference and an optional [In] clsPersone. There is no CurAssociazione here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ModRepertorio([global::System.Runtime.InteropServices.InAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so only a failing HRESULT, raised as an
        /// exception, tells the caller anything. Releasing the runtime callable wrapper is a
        /// separate step, through Marshal.ReleaseComObject or garbage collection, and this call
        /// does not do it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Termina();
        
        /// <summary>
        /// Takes only a CGestNotai by reference, which may come back replaced, and an optional [In]
        /// clsPersone. There is no CurNotaio and no CurAssociazione.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DuplicaRepertorio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// bInser comes first as an [In, Out] bool by reference: the caller's flag is sent in, and
        /// the COM side's value is copied back. CurNotaio, oGestNotai and oPersone follow as in
        /// NuovoRepVeic, and CurAssociazione again defaults to 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool InsModPrestazioneFuoriRep([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same as RepertorioDaPrat, with a required [In, Out] bool myFaiCalcoloOnorario inserted
        /// second. It sits before the optional parameters, so positional callers must always supply
        /// it, and the COM side's value is copied back into it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioDaPratEsec([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool myFaiCalcoloOnorario, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameters, order and marshaling as NuovoRepVeic, including an optional oPersone
        /// and a CurAssociazione that defaults to 0 and is copied back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPratCIS([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same parameters and marshaling as ModRepVeic: a required [In] CGestNotai, an optional
        /// [In] clsPersone, and a bool retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModPratCIS([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameters, order and marshaling as InsModPrestazioneFuoriRep. bInser and
        /// CurAssociazione are both copied back after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// ModPratCIS plus an optional Titolo passed as a BSTR by reference, with no default value
        /// attribute. The COM side may replace the string, and the new text is converted back into
        /// a managed string in the caller's variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModPratCIS2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// InsModPraticaCIS plus a trailing optional Titolo, a BSTR by reference. Unlike
        /// ModPratCIS2's Titolo, this one carries its own default value attribute. As with
        /// CurAssociazione, the string the COM side leaves there is copied back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// The only parameter, oPersone, is required and [In, Out] by reference. Every other method
        /// that takes a clsPersone passes it [In] only, so this is the one place where the caller's
        /// clsPersone variable can come back replaced. Nothing is returned.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StampaProspettoCis([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameters, order and marshaling as RepertorioDaPrat: a CGestNotai by reference, an
        /// optional by-value myIDPratica and an optional [In] clsPersone.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioDaPratAutentica([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Adds oPratica by reference between oGestNotai and myIDPratica. This parameter is
        /// separate from the oPratica property: setting the property does not fill it. The object
        /// the COM side leaves in it is copied back to the caller's variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioPerAutenica([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameters, order and marshaling as NuovoRepVeic, but the result is a bool retval
        /// rather than an int. CurAssociazione still defaults to 0 and is copied back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ImportaPratica([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Has the most parameters of any member, nine. myPrat and myGestNotai are [In, Out] object
        /// references, myHwnd is an [In, Out] int, myPersone is [In] and required, and
        /// outChangeDataStipula is a required [In, Out] bool. The last four are optional without
        /// default value attributes. Despite the out prefix, all of them are [In, Out] by
        /// reference, so the caller's starting values are sent to the COM side too. The two BSTRs
        /// come back as new managed strings.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int pre_ModRep_RepDaPrat([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int myHwnd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool outChangeDataStipula, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool outReperoriato, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool outCambioDir, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outOldDir, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outNewDir);
        
        /// <summary>
        /// Both arguments, a CPratica and a clsOperatori, are [In, Out] by reference and required.
        /// Either variable may refer to a different object, or to null, after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int InsModVisDocumenti([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        
        /// <summary>
        /// Takes an OAado.clsDB and an int ID, both [In, Out] by reference. The caller's ID
        /// variable and database reference are overwritten with whatever the COM side leaves in
        /// them.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Elimina2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB myODB, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int myID);
        
        /// <summary>
        /// The single argument is a bool passed by reference as a VARIANT_BOOL pointer. The COM
        /// side may change it, and the result is a separate bool retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809438)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool InviaEmail([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bCambiatoResponsabile);
        
        /// <summary>
        /// Same parameters and marshaling as ModPratCIS2: a required [In] CGestNotai, an optional
        /// [In] clsPersone, and an optional Titolo BSTR by reference with no default value
        /// attribute.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809443)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModPratCIS3([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Same parameters, order and marshaling as InsModPraticaCIS2. bInser, CurAssociazione and
        /// Titolo are each copied back after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool InsModPraticaCIS3([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any failure surfaces only as an exception raised
        /// from the HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809470)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RefreshDocCis();
        
        /// <summary>
        /// CParamImpVisura is resolved in this namespace and passed as an [In, Out] interface
        /// reference, so the caller's variable may come back pointing at another object. The result
        /// is a bool retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AttivaImportVisure([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// myIDPratica is an [In, Out] int by reference and comes first, so the COM side can change
        /// the caller's value. oGestNotai is [In] only and required.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809506)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ModNotaioAssoc([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// Read-write property typed OADichSuccessione.CAllegatiAG. Its get and set share one
        /// DispId and keep the same get-before-set slot order as oPratica.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938609)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        OADichSuccessione.CAllegatiAG oAllegatiAG
        {
            // Returns the COM object wrapped for managed use; a null pointer comes back as null.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter passes the interface pointer [In] only, so nothing comes back into the
            // caller's value.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Same signature and marshaling as AttivaImportVisure, taking the same CParamImpVisura
        /// type by reference, which may come back replaced.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809529)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AttivaImportPlanimetrie([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// The only argument is a CGestNotai by reference, which may come back replaced. The int is
        /// the COM method's retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809545)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DuplicaPratica([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// CParamFirmatari is resolved in this namespace and passed as an [In, Out] interface
        /// reference. The caller's variable holds whatever object the COM side leaves there.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool CompilaFirmatari([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        
        /// <summary>
        /// Four required strings, each an [In, Out] BSTR by reference. Every one is sent with the
        /// caller's text, and whatever the COM side leaves in it is converted back into a new
        /// managed string in the same variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809592)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AvviaOnLineVisPlanimetriche([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPathFileXML, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFileXML, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodiceInvio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFilePDF);
        
        /// <summary>
        /// IDNotaio is an [In, Out] int by reference, so the COM side may change the caller's
        /// value. The result is a bool retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AvviaSiar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int IDNotaio);
        
        /// <summary>
        /// Takes an OAado.clsDB and an OADaImplementare.IPratica, both by reference. The second is
        /// typed as the IPratica interface rather than oaPratica.CPratica, so the argument must be
        /// statically of that interface type.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool EliminaOperazioniContatto([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        
        /// <summary>
        /// Read-write property typed OAado.clsDB. It is separate from the clsDB parameters that
        /// Elimina2, EliminaOperazioniContatto and SetSituazioneContabile take by reference. Get
        /// and set share one DispId.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938742)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        OAado.clsDB oDB
        {
            // Returns the database object wrapped for managed use; a null pointer comes back as
            // null.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter passes the clsDB interface pointer [In] only.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// IDSelezionati is a BSTR by reference, IdContesto is an OASchede.schContesti by
        /// reference, and oRSloc is an OAado.clsDBrs by reference. All three are [In, Out], and
        /// nothing is returned.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809639)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InsVeloceCampiAggiuntiviMultipli([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string IDSelezionati, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref OASchede.schContesti IdContesto, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        
        /// <summary>
        /// nIDPratica is typed VBA.Collection and passed by reference as an interface, alongside a
        /// clsDB and a CGestNotai. All three may come back replaced, and the result is a bool
        /// retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool SetSituazioneContabile([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        
        /// <summary>
        /// Read-write property typed OADichSuccessione.CDichiarazione. Its get and set share one
        /// DispId, with the get slot before the set.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938766)]
        [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
        OADichSuccessione.CDichiarazione oDichSucces
        {
            // Returns the object wrapped for managed use; a null pointer comes back as null.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [return: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The attribute written In below is the same InAttribute used elsewhere in this
            // interface, so this setter is also one-way.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.In]
            [param: global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// oPratica and oDichiarazione are parameters passed by reference, separate from the
        /// oPratica and oDichSucces properties. Both may come back replaced, as may idOggBene, an
        /// [In, Out] int. Nothing is returned.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809663)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AggiornaDevoluzioniOggetto([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int idOggBene);
        
        /// <summary>
        /// Same parameters and marshaling as ModPratCIS2: a required [In] CGestNotai, an optional
        /// [In] clsPersone, and an optional Titolo BSTR by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StampaPDFDichiarazione([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// IDPersona is an [In, Out] int, IspezioneIpo a
        /// WKSNIspezioneIpotecaria.IspezioneIpotecaria interface reference, and PathTemporanea a
        /// BSTR, all by reference and copied back after the call. As the last declared member, it
        /// holds the last vtable slot, so any new member has to go after it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool AttivaImportIspezioni([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int IDPersona, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string PathTemporanea);
    }
    #pragma warning restore 1591
}
