/*
 * Declares, for .NET callers, a COM interface whose implementation lives in an external COM
 * component rather than in managed code. The runtime reaches each member in one of two ways:
 * through the object's vtable, in the order the members are declared, or through IDispatch, by the
 * member's DispId. Arguments cross as COM interface pointers, an IDispatch pointer, BSTR strings
 * and by-reference values, using types from the imported libraries named in the using directives.
 * Four read/write properties expose oaPratica, OADichSuccessione and OAado objects. Most methods
 * return int or bool, and a few return nothing; a failing HRESULT from any call surfaces as a
 * managed exception.
 */
namespace oaInterPratica {
    using System.Runtime.InteropServices;
    using oaPratica;
    using WNPersone;
    using WNOperatori;
    using OADichSuccessione;
    using OAado;
    using VBA;
    using OADaImplementare;
    using WKSNIspezioneIpotecaria;
    using OASchede;
    
    
    /// <summary>
    /// The GUID is the interface ID the runtime passes to QueryInterface when a COM object is cast
    /// to this type, so it must equal the component's IID or the cast throws InvalidCastException.
    /// ComImport means there is no managed body. With no InterfaceType attribute the interface is
    /// dual, so declaration order fixes the vtable slots after IUnknown and IDispatch; inserting,
    /// removing or reordering members shifts every later call into the wrong slot. FHidden hides
    /// the interface in type library browsers.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F69010BD-CFDF-11DC-B47C-000C29FFA556")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ComImportAttribute()]
    public interface CInterPratica___v12 {
        
        /// <summary>
        /// The getter and setter share one DispId, so a late-bound caller reaches both through the
        /// same ID with different invoke flags. Early-bound, they occupy two consecutive vtable
        /// slots, getter first, because that is their order here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        CPratica oPratica {
            // The returned interface pointer is wrapped in a runtime callable wrapper. A null
            // pointer comes back as null, so callers should test the result before use.
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The new value crosses as an [In] interface pointer of type CPratica. The COM object
            // receives a reference to the caller's object and cannot redirect the caller's
            // variable.
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// CurNotaio goes by value and oGestNotai is the only required object. oPersone is
        /// optional. CurAssociazione is an in/out int with a declared default of 0, so when a
        /// caller omits it the component reads 0 and whatever it writes back is dropped. The int
        /// result is the method's [retval] value, not the HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        int NuovoRepVeic([System.Runtime.InteropServices.InAttribute()] int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Takes only the CGestNotai pointer and an optional clsPersone, with no notary or
        /// association arguments. The bool result crosses as a VARIANT_BOOL, the default for
        /// Boolean in COM interop, and the marshaler turns it back into true or false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        bool ModRepVeic([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Has the same parameter shape as NuovoRepVeic but its own DispId and vtable slot. The two
        /// stay distinct calls into the component even though their signatures match.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        int NuovoRepVidimaz([System.Runtime.InteropServices.InAttribute()] int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Mirrors ModRepVeic: a required CGestNotai, an optional clsPersone and a bool result,
        /// under a separate DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        bool ModRepVidimaz([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// ParentForm is typed object but marshaled as IDispatch, so the component sees only a
        /// dispatch pointer and can reach it only through late-bound calls. Unlike the repertory
        /// methods this one takes a clsOperatori rather than a CGestNotai. CurAssociazione again
        /// defaults to 0 and is written back only when the caller supplies its own variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        int NuovaPratica([System.Runtime.InteropServices.InAttribute()] int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Takes just ParentForm and the operators object. There is no CurNotaio and no
        /// CurAssociazione, so the int result is the only value that comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        int NuovaPraticaDaContatto([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        
        /// <summary>
        /// Extends NuovaPratica's parameters with bDaContatto, an optional in/out bool. Unlike
        /// CurAssociazione it declares no default value. By reference it crosses as a pointer to a
        /// VARIANT_BOOL, so a change the component makes reaches the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        int NuovaPraticaInterna([System.Runtime.InteropServices.InAttribute()] int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool bDaContatto);
        
        /// <summary>
        /// CurNotaio carries no In attribute, but a by-value int is input-only anyway. oOperatori
        /// is a ref in/out interface pointer: the component may hand back a different clsOperatori,
        /// and the caller's variable then refers to it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        int ModPratica(int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Has the same parameter list as NuovaPratica (notary, IDispatch parent, operators,
        /// optional association) but is a separate COM call with its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        int NuovoContatto([System.Runtime.InteropServices.InAttribute()] int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Shares ModPratica's shape: a by-value notary, an in/out operators reference that may be
        /// replaced, and an optional association defaulting to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        int ModContatto(int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// oGestNotai is passed by reference, so the caller's CGestNotai variable may be swapped by
        /// the component. myIDPratica is an optional by-value int with no declared default. The
        /// DispIds in this interface are not consecutive; each must be copied exactly from the
        /// component and never renumbered.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        int RepertorioDaPrat([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Unlike NuovoRepVeic, this method takes the CGestNotai by reference, so the component can
        /// replace it. CurNotaio is input only, and CurAssociazione follows the same optional,
        /// default-0, in/out rule as elsewhere.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        int NuovoRepertorio([System.Runtime.InteropServices.InAttribute()] int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Here myIDPratica is required and comes first, whereas in RepertorioDaPrat it is optional
        /// and follows the CGestNotai. oGestNotai is again in/out, and oPersone remains optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        int ModRepertorio([System.Runtime.InteropServices.InAttribute()] int myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Takes no arguments and returns nothing. A failing HRESULT from the component still
        /// raises an exception at the call site.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void Termina();
        
        /// <summary>
        /// Takes a by-reference CGestNotai that may be replaced and an optional clsPersone, and
        /// returns an int result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        int DuplicaRepertorio([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// bInser is a required in/out bool placed first, so the caller's value goes in and the
        /// component's value comes back through the same variable. CurNotaio has no In attribute
        /// and is input-only by value. The remaining parameters follow the notary-object,
        /// optional-persons, optional-association pattern.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        bool InsModPrestazioneFuoriRep([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bInser, int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// myFaiCalcoloOnorario is a required in/out bool, unlike the optional trailing ID and
        /// persons arguments. A caller must pass a variable for it, and the component may change
        /// that variable's value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        int RepertorioDaPratEsec([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool myFaiCalcoloOnorario, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Has the same shape as NuovoRepVeic: a by-value notary, an input-only CGestNotai, an
        /// optional persons object and an optional in/out association defaulting to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        int NuovaPratCIS([System.Runtime.InteropServices.InAttribute()] int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Takes an input-only CGestNotai and an optional clsPersone. The bool comes back as a
        /// VARIANT_BOOL converted by the marshaler.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        bool ModPratCIS([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Repeats InsModPrestazioneFuoriRep's parameter list: the leading in/out bInser, a
        /// by-value notary, the notary object, optional persons and an optional association
        /// defaulting to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        bool InsModPraticaCIS([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bInser, int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Adds Titolo to ModPratCIS's arguments. Titolo is an optional in/out string marshaled as
        /// a BSTR, so the marshaler allocates the BSTR for the call and converts any replacement
        /// string the component returns back into a managed string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        bool ModPratCIS2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Combines InsModPraticaCIS's parameters with a trailing Titolo BSTR. Here Titolo carries
        /// a declared default value, whereas the Titolo of ModPratCIS2 has none.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        bool InsModPraticaCIS2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bInser, int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// The only argument is a required in/out clsPersone reference, so the caller's variable
        /// may point to a different object afterward. Nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        void StampaProspettoCis([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Matches RepertorioDaPrat's parameters: an in/out CGestNotai, an optional by-value
        /// myIDPratica with no declared default, and an optional clsPersone.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        int RepertorioDaPratAutentica([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Besides the in/out CGestNotai, this method takes a CPratica by reference. That argument
        /// is separate from the oPratica property, and the component may replace the caller's
        /// reference through it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        int RepertorioPerAutenica([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Has a by-value CurNotaio without an In attribute, an input-only CGestNotai, optional
        /// persons and the usual optional association defaulting to 0. The outcome is a bool.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        bool ImportaPratica(int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Every ref argument is marked In and Out, including those whose names begin with out, so
        /// the caller's current values are passed in as well as read back. myHwnd is a 32-bit int
        /// by reference. myPersone is input-only and required. outChangeDataStipula is a required
        /// bool. The remaining bools and both BSTR directory strings are optional.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        int pre_ModRep_RepDaPrat([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int myHwnd, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool outChangeDataStipula, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool outReperoriato, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] ref bool outCambioDir, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outOldDir, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outNewDir);
        
        /// <summary>
        /// Both arguments are required in/out interface references, a CPratica and a clsOperatori.
        /// Either may come back pointing to a different object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        int InsModVisDocumenti([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        
        /// <summary>
        /// Takes a database object and an int ID, both by reference. The component can therefore
        /// replace the caller's clsDB variable or change the ID it passed.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        bool Elimina2([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB myODB, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int myID);
        
        /// <summary>
        /// The single argument is a required in/out bool, so the caller must supply a variable and
        /// should expect its value to change. The bool result comes back separately.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809438)]
        bool InviaEmail([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bCambiatoResponsabile);
        
        /// <summary>
        /// Has the same parameter list as ModPratCIS2: an input-only CGestNotai, an optional
        /// clsPersone and an optional in/out Titolo BSTR with no declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809443)]
        bool ModPratCIS3([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Has the same parameter list as InsModPraticaCIS2, including a Titolo with a declared
        /// default, but reaches a different DispId and vtable slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        bool InsModPraticaCIS3([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref bool bInser, int CurNotaio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any failing HRESULT is raised as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809470)]
        void RefreshDocCis();
        
        /// <summary>
        /// CParamImpVisura is named without a namespace, so the compiler resolves it through this
        /// namespace or the using directives. It passes by reference as an interface pointer that
        /// the component may replace.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        bool AttivaImportVisure([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// myIDPratica comes first as a required in/out int, followed by an input-only CGestNotai.
        /// The bool result is returned separately from any change to the ID.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809506)]
        bool ModNotaioAssoc([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int myIDPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// This read/write property follows the same pattern as oPratica: one DispId for both
        /// accessors, two adjacent vtable slots, and values crossing as COM interface pointers of
        /// type CAllegatiAG.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG {
            // The getter returns the CAllegatiAG interface pointer wrapped for managed use. A null
            // pointer comes back as null.
            [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter receives an input-only CAllegatiAG pointer, so the component cannot
            // redirect the caller's own variable.
            [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Uses the same CParamImpVisura parameter type as AttivaImportVisure, by reference and
        /// required, but is a separate COM call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809529)]
        bool AttivaImportPlanimetrie([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// The only argument is a required in/out CGestNotai reference. The int result is returned
        /// separately from any replacement of that reference.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809545)]
        int DuplicaPratica([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// The single CParamFirmatari argument is an in/out interface reference, so the component
        /// may hand back a different object through the caller's variable.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        bool CompilaFirmatari([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        
        /// <summary>
        /// All four strings are required in/out BSTRs. The marshaler builds each one from the
        /// caller's string and converts it back afterward, so any of the four variables may hold a
        /// new value when the call returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809592)]
        bool AvviaOnLineVisPlanimetriche([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPathFileXML, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFileXML, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodiceInvio, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFilePDF);
        
        /// <summary>
        /// IDNotaio goes by reference in both directions, so the caller must pass an int variable,
        /// which the component may overwrite. A bool result comes back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        bool AvviaSiar([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int IDNotaio);
        
        /// <summary>
        /// This method takes an OADaImplementare.IPratica rather than the oaPratica.CPratica used
        /// elsewhere, and a database object. Both are by reference and may be replaced.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        bool EliminaOperazioniContatto([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        
        /// <summary>
        /// This read/write property exposes a clsDB, the same type several methods take as an
        /// explicit argument. The declarations here do not tie the property value to those
        /// arguments.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
        OAado.clsDB oDB {
            // The getter returns the database object's interface pointer wrapped for managed use.
            // A null pointer yields null.
            [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter takes the clsDB pointer as input only, so the caller's variable keeps
            // pointing to the same object after the call.
            [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// IDSelezionati is an in/out BSTR. IdContesto is a schContesti passed by reference with no
        /// MarshalAs override, so its type's default marshaling applies. oRSloc is an in/out
        /// record-set interface pointer. Nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string IDSelezionati, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref OASchede.schContesti IdContesto, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        
        /// <summary>
        /// All three arguments are required and by reference: a clsDB, a CGestNotai and a
        /// VBA.Collection named nIDPratica. Each crosses as an interface pointer that the component
        /// may replace.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        bool SetSituazioneContabile([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        
        /// <summary>
        /// This read/write property follows the same pattern as the others, with a shared DispId
        /// for both accessors and CDichiarazione values crossing as COM interface pointers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces {
            // The getter returns the CDichiarazione pointer wrapped for managed use. A null
            // pointer comes back as null.
            [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter passes the CDichiarazione pointer as input only. The caller's reference
            // is not changed.
            [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Takes a CPratica, a CDichiarazione and the int idOggBene, all by reference. Any of them
        /// can be changed by the component, and nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809663)]
        void AggiornaDevoluzioniOggetto([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int idOggBene);
        
        /// <summary>
        /// Has the same parameter list as ModPratCIS2: an input-only CGestNotai, an optional
        /// clsPersone and an optional in/out Titolo BSTR with no declared default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        bool StampaPDFDichiarazione([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// IDPersona, IspezioneIpotecaria and PathTemporanea are all required in/out arguments. The
        /// int, the interface pointer and the BSTR path may each be rewritten by the component
        /// before the bool result returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        bool AttivaImportIspezioni([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] ref int IDPersona, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OutAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
