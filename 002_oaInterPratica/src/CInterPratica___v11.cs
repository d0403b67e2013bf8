/*
 * Declares the COM interface through which managed code calls a component that implements it; the
 * runtime does the marshalling and this declaration holds no logic. The interface is ComImport and
 * sets no InterfaceType, so it is treated as dual: each member's DispId serves late-bound
 * IDispatch calls, and the order of declaration fixes the vtable slot for early-bound calls.
 * Reordering, inserting or removing members therefore sends calls to the wrong slot, and changing
 * the Guid stops QueryInterface from finding the interface. Four read-write properties pass
 * component objects back and forth. The methods take notary, operator and person objects as
 * interface pointers and return results through their return values and through by-reference
 * In/Out arguments.
 */
namespace oaInterPratica {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Interfaccia <see cref="oaInterPratica.CInterPratica___v11"/>.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("E68B5AE9-A413-11DC-B45F-000C29FFA556")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    public interface CInterPratica___v11 {

        /// <summary>
        /// Read-write property that passes a CPratica interface pointer. The get and set accessors
        /// repeat the property's DispId because IDispatch uses one id per property and tells a read
        /// from a write by the invoke flags. Keep all three ids equal.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        oaPratica.CPratica oPratica
        {
            // The getter returns the object as an interface pointer, not as a VARIANT, so the
            // caller gets the component's object wrapped in a runtime callable wrapper.
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get
;
            // The setter marshals its value In only, so it cannot pass a different object back to
            // the caller through its argument.
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set
;
        }
        
        /// <summary>
        /// CurNotaio is passed by value. The CGestNotai pointer is required and the clsPersone is
        /// optional. CurAssociazione is In/Out by reference, so the component can write into the
        /// caller's variable. For example, a caller passes a variable holding 5 and afterwards
        /// reads whatever value the component stored there. A caller that omits CurAssociazione
        /// gets the declared default 0, and nothing written back reaches it. No member sets
        /// PreserveSig, so a failing HRESULT is raised as an exception and never comes back as the
        /// Int32 result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        System.Int32 NuovoRepVeic([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Takes no CurNotaio and no CurAssociazione, only the CGestNotai pointer and an optional
        /// clsPersone. The Boolean result crosses as a VARIANT_BOOL under default COM marshalling,
        /// where -1 is true and 0 is false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        System.Boolean ModRepVeic([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as NuovoRepVeic, parameter for parameter. Only the DispId and the
        /// vtable slot differ, so calling the wrong one of the two still compiles.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        System.Int32 NuovoRepVidimaz([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Same parameters as ModRepVeic. oPersone is In only, so the caller's reference always
        /// points to the same object after the call, although the component may still change that
        /// object through its own methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        System.Boolean ModRepVidimaz([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Takes a clsOperatori where NuovoRepVeic takes a CGestNotai. ParentForm is marshalled as
        /// IDispatch, so any dispatch-capable object can be passed, not just one particular
        /// interface type. CurAssociazione behaves as in NuovoRepVeic: it is In/Out, and 0 is
        /// passed when it is omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        System.Int32 NuovaPratica([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// The only method taking ParentForm that has neither CurNotaio nor CurAssociazione. Both
        /// of its arguments are In only, so the Int32 result is the only value it returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        System.Int32 NuovaPraticaDaContatto([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        
        /// <summary>
        /// Same parameters as NuovaPratica, plus bDaContatto at the end. bDaContatto is an optional
        /// by-reference Boolean. Unlike CurAssociazione, it declares no DefaultParameterValue. The
        /// component may write to either of them.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        System.Int32 NuovaPraticaInterna([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref System.Boolean bDaContatto);
        
        /// <summary>
        /// oOperatori is passed by reference In/Out, so after the call the caller's clsOperatori
        /// variable may point to a different object than before. Read it again rather than relying
        /// on an earlier copy. There is no ParentForm argument, unlike NuovaPratica.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        System.Int32 ModPratica([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Same parameter list as NuovaPratica: CurNotaio, ParentForm as IDispatch, the
        /// clsOperatori, and an optional CurAssociazione defaulting to 0. The two methods differ
        /// only by DispId and vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        System.Int32 NuovoContatto([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Same parameter list as ModPratica, including the by-reference clsOperatori that can come
        /// back pointing to a different object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        System.Int32 ModContatto([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// CGestNotai is passed by reference In/Out here, unlike in NuovoRepVeic, so the caller's
        /// reference can change. myIDPratica is an optional by-value Int32 with no declared
        /// default. oPersone is optional and In only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        System.Int32 RepertorioDaPrat([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] System.Int32 myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Like NuovoRepVeic, except that CGestNotai is passed by reference In/Out. CurNotaio stays
        /// by value, and CurAssociazione is 0 when omitted.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        System.Int32 NuovoRepertorio([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// myIDPratica comes first here and is required and by value. In RepertorioDaPrat it is
        /// optional and follows oGestNotai. CGestNotai is again by reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        System.Int32 ModRepertorio([System.Runtime.InteropServices.InAttribute()] System.Int32 myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so a failure reaches the caller only as the
        /// exception the runtime raises from the returned HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void Termina();
        
        /// <summary>
        /// Takes only the by-reference CGestNotai and an optional In-only clsPersone. No notary
        /// number and no myIDPratica are passed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        System.Int32 DuplicaRepertorio([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// bInser comes first and is a by-reference In/Out Boolean, so its value goes to the
        /// component and whatever the component sets comes back. The remaining parameters follow
        /// NuovoRepVeic, but the result is a Boolean instead of an Int32.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        System.Boolean InsModPrestazioneFuoriRep([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Boolean bInser, [System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Same as RepertorioDaPrat, plus myFaiCalcoloOnorario. That is a required by-reference
        /// Boolean placed after the CGestNotai and before the optional myIDPratica and oPersone, so
        /// it must always be supplied.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        System.Int32 RepertorioDaPratEsec([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Boolean myFaiCalcoloOnorario, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] System.Int32 myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as NuovoRepVeic: CurNotaio by value, the CGestNotai, an optional
        /// clsPersone, and CurAssociazione defaulting to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        System.Int32 NuovaPratCIS([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Same parameter list as ModRepVeic. ModPratCIS2 and ModPratCIS3 add an optional
        /// by-reference Titolo to this list.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        System.Boolean ModPratCIS([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as InsModPrestazioneFuoriRep, including the leading by-reference
        /// bInser and the Boolean result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        System.Boolean InsModPraticaCIS([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Boolean bInser, [System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Titolo is a BSTR passed by reference In/Out. It is marked optional but declares no
        /// DefaultParameterValue, unlike the Titolo of InsModPraticaCIS2, which has a declared
        /// default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        System.Boolean ModPratCIS2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String Titolo);
        
        /// <summary>
        /// InsModPraticaCIS with Titolo added at the end. Because Titolo is a by-reference BSTR, a
        /// string the component writes is converted back into a new managed string and stored in
        /// the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        System.Boolean InsModPraticaCIS2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Boolean bInser, [System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String Titolo);
        
        /// <summary>
        /// Its only argument is a by-reference clsPersone and it returns nothing. Apart from an
        /// exception, the only thing it can hand back to the caller through this call is a replaced
        /// clsPersone reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        void StampaProspettoCis([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as RepertorioDaPrat: a by-reference CGestNotai, an optional by-value
        /// myIDPratica, and an optional In-only clsPersone.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        System.Int32 RepertorioDaPratAutentica([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] System.Int32 myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// RepertorioDaPratAutentica's parameters with a by-reference CPratica inserted before
        /// myIDPratica. This CPratica is passed explicitly and is separate from the oPratica
        /// property, so setting that property does not supply this argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        System.Int32 RepertorioPerAutenica([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] System.Int32 myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as NuovoRepVeic, but with a Boolean result instead of an Int32.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        System.Boolean ImportaPratica([System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione);
        
        /// <summary>
        /// Returns more values than any other member: outChangeDataStipula, outReperoriato,
        /// outCambioDir, and the BSTRs outOldDir and outNewDir are all by-reference In/Out, so the
        /// caller reads them from its own variables after the call. The first five parameters are
        /// required and the last four are optional. myPersone is the only In-only argument. myHwnd
        /// is a by-reference Int32, so its value is limited to 32 bits.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        System.Int32 pre_ModRep_RepDaPrat([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Int32 myHwnd, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Boolean outChangeDataStipula, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref System.Boolean outReperoriato, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref System.Boolean outCambioDir, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String outOldDir, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String outNewDir);
        
        /// <summary>
        /// Both the CPratica and the clsOperatori are passed by reference In/Out, so either caller
        /// variable may point to a different object after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        System.Int32 InsModVisDocumenti([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        
        /// <summary>
        /// Takes the clsDB and the Int32 myID, both by reference. Because myID is In/Out, the
        /// caller's variable may hold a different number afterwards, so keep a separate copy if the
        /// original id is still needed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        System.Boolean Elimina2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB myODB, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Int32 myID);
        
        /// <summary>
        /// Its single argument, bCambiatoResponsabile, is a by-reference Boolean that the component
        /// may overwrite. The caller sees any such change in its own variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809438)]
        System.Boolean InviaEmail([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Boolean bCambiatoResponsabile);
        
        /// <summary>
        /// Same parameter list as ModPratCIS2: the CGestNotai, an optional clsPersone, and an
        /// optional by-reference Titolo with no declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809443)]
        System.Boolean ModPratCIS3([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String Titolo);
        
        /// <summary>
        /// Same parameter list as InsModPraticaCIS2, including the leading bInser and the Titolo
        /// with its declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        System.Boolean InsModPraticaCIS3([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Boolean bInser, [System.Runtime.InteropServices.InAttribute()] System.Int32 CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref System.Int32 CurAssociazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String Titolo);
        
        /// <summary>
        /// Like Termina, it takes no arguments and returns nothing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809470)]
        void RefreshDocCis();
        
        /// <summary>
        /// Takes a CParamImpVisura by reference In/Out, so the component may replace the caller's
        /// parameter object. AttivaImportPlanimetrie takes the same type in the same way.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        System.Boolean AttivaImportVisure([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// myIDPratica is required and passed by reference here, unlike its optional by-value form
        /// in RepertorioDaPrat. CGestNotai is In only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809506)]
        System.Boolean ModNotaioAssoc([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Int32 myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// Read-write property with the same shape as oPratica, passing a CAllegatiAG interface
        /// pointer. Its get and set accessors share its DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG
        {
            // Returns the CAllegatiAG as an interface pointer, not as a VARIANT.
            [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get
;
            // Marshalled In only, so the setter cannot pass a different object back through its
            // argument.
            [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set
;
        }
        
        /// <summary>
        /// Same signature as AttivaImportVisure. The CParamImpVisura is by reference, so the
        /// caller's object may be replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809529)]
        System.Boolean AttivaImportPlanimetrie([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// Its only argument is the by-reference CGestNotai, and it returns an Int32.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809545)]
        System.Int32 DuplicaPratica([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// Takes a CParamFirmatari by reference In/Out and returns a Boolean.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        System.Boolean CompilaFirmatari([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        
        /// <summary>
        /// All four arguments are required BSTRs passed by reference In/Out, so each caller
        /// variable may hold a different string on return. A null managed string crosses as a null
        /// BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809592)]
        System.Boolean AvviaOnLineVisPlanimetriche([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String sPathFileXML, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String sNomeFileXML, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String sCodiceInvio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String sNomeFilePDF);
        
        /// <summary>
        /// IDNotaio is a by-reference Int32 that the component may overwrite, unlike the by-value
        /// CurNotaio in the other methods.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        System.Boolean AvviaSiar([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Int32 IDNotaio);
        
        /// <summary>
        /// Takes the clsDB and an OADaImplementare.IPratica, both by reference. It is the only
        /// member that uses IPratica instead of the concrete oaPratica.CPratica.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        System.Boolean EliminaOperazioniContatto([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        
        /// <summary>
        /// Read-write property with the same shape as oPratica, passing a clsDB interface pointer.
        /// Elimina2, EliminaOperazioniContatto and SetSituazioneContabile also take a clsDB as an
        /// explicit argument.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
        OAado.clsDB oDB
        {
            // Returns the clsDB as an interface pointer, not as a VARIANT.
            [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get
;
            // Marshalled In only, so the setter cannot pass a different clsDB back through its
            // argument.
            [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set
;
        }
        
        /// <summary>
        /// IDSelezionati is a BSTR, IdContesto a schContesti, and oRSloc a clsDBrs. All three are
        /// by reference In/Out, so the component may change any of them. The declaration does not
        /// fix the format of IDSelezionati.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String IDSelezionati, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref OASchede.schContesti IdContesto, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        
        /// <summary>
        /// Takes the clsDB, the CGestNotai and nIDPratica, all by reference. nIDPratica is a
        /// VBA.Collection interface, not an Int32 like myIDPratica elsewhere, so the caller passes
        /// a collection object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        System.Boolean SetSituazioneContabile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        
        /// <summary>
        /// Read-write property with the same shape as oPratica, passing a CDichiarazione interface
        /// pointer. Its get and set accessors share its DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces
        {
            // Returns the CDichiarazione as an interface pointer, not as a VARIANT.
            [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get
;
            // Marshalled In only, so the setter cannot pass a different object back through its
            // argument.
            [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set
;
        }
        
        /// <summary>
        /// Takes a CPratica, a CDichiarazione and the Int32 idOggBene, all by reference. The two
        /// object types match the oPratica and oDichSucces properties, but here they are passed
        /// explicitly and may be replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809663)]
        void AggiornaDevoluzioniOggetto([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Int32 idOggBene);
        
        /// <summary>
        /// Same parameter list as ModPratCIS2: the CGestNotai, an optional In-only clsPersone, and
        /// an optional by-reference Titolo BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        System.Boolean StampaPDFDichiarazione([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String Titolo);
        
        /// <summary>
        /// IDPersona, the IspezioneIpotecaria object and the PathTemporanea BSTR are all required
        /// and by reference In/Out, so the component may overwrite any of them before the Boolean
        /// result returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        System.Boolean AttivaImportIspezioni([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref System.Int32 IDPersona, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref System.String PathTemporanea);
    }
}
