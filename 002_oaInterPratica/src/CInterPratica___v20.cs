/*
 * Declares a COM-imported interface through which managed code calls methods and properties of an
 * existing COM object; the runtime supplies every body, so no managed logic runs here. The call
 * path is: a runtime-callable wrapper is cast to this interface, the runtime queries for it by its
 * GUID, and each call is marshaled across as interface pointers, BSTRs, VARIANT_BOOLs and
 * integers. Four properties hold COM objects whose types also appear as method parameters, so
 * callers can either set a property or pass the object directly. Warning 1591 (missing XML
 * documentation on visible members) is off for the whole namespace block and is restored just
 * before it closes.
 */
#pragma warning disable 1591

namespace oaInterPratica
{

    /// <summary>
    /// ComImport tells the runtime that this interface is defined in COM. The Guid is the IID used
    /// in QueryInterface when a COM object is cast to this type, and a mismatch makes the cast fail
    /// with InvalidCastException. There is no InterfaceTypeAttribute, so the interface is treated
    /// as dual. That makes the declaration order below the vtable slot order: reordering, inserting
    /// or removing members shifts early-bound calls onto the wrong slots. The value 16 is the
    /// TypeLibTypeFlags.FHidden flag carried over from the type library; it affects visibility in
    /// browsers, not calls.
    /// </summary>
    [global::System.Runtime.InteropServices.ComImportAttribute()]
    [global::System.Runtime.InteropServices.GuidAttribute("7ADF63D5-CE37-11E0-B6C2-000C29FFA556")]
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    public interface CInterPratica___v20
    {
        
        /// <summary>
        /// Read/write property typed as the oaPratica.CPratica interface. The property and both
        /// accessors repeat the same DISPID, so property get and property put reach the same member
        /// for late-bound IDispatch callers. RepertorioPerAutenica, pre_ModRep_RepDaPrat,
        /// InsModVisDocumenti and AggiornaDevoluzioniOggetto take a value of the same type by
        /// reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        oaPratica.CPratica oPratica
        {
            // InternalCall has the runtime forward the getter to the COM object. The returned
            // interface pointer is wrapped in a runtime-callable wrapper, and a null pointer comes
            // back as null.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The value is passed into COM only (In) as an interface pointer; assigning null
            // passes a null pointer. The setter has no return path, so a failing HRESULT surfaces
            // as an exception.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Pattern repeated by most methods below: no PreserveSig, so the int is the COM [out,
        /// retval] and a failing HRESULT is thrown as a COMException instead of being returned.
        /// CurNotaio goes by value, and the CGestNotai and clsPersone objects go as interface
        /// pointers. oPersone is optional. CurAssociazione is optional, by reference, in and out,
        /// with default 0 recorded in metadata, so the callee may overwrite the caller's variable.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        int NuovoRepVeic([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);

        /// <summary>
        /// Unlike NuovoRepVeic, this takes neither CurNotaio nor CurAssociazione. Its two objects
        /// are In only, so the caller's references are never replaced. In a COM interface, bool is
        /// marshaled by default as VARIANT_BOOL for both return values and ref parameters.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        bool ModRepVeic([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Same parameter list, marshaling and optional defaults as NuovoRepVeic. Its DISPID is the
        /// next one in sequence, and its vtable slot follows from its position in this declaration.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        int NuovoRepVidimaz([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);

        /// <summary>
        /// Same shape as ModRepVeic: two In interface pointers, with only oPersone optional, and a
        /// VARIANT_BOOL result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        bool ModRepVidimaz([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// ParentForm is typed object but marshaled as IDispatch, so the argument must be a
        /// COM-visible object exposing IDispatch, or null. This method takes a clsOperatori rather
        /// than a CGestNotai and has no clsPersone argument; CurAssociazione behaves as in
        /// NuovoRepVeic.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        int NuovaPratica([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Only two required arguments: no CurNotaio and no by-reference output, so the int result
        /// is the only value returned to the caller.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        int NuovaPraticaDaContatto([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        
        /// <summary>
        /// Extends NuovaPratica's parameter list with bDaContatto, an optional by-reference bool.
        /// Unlike CurAssociazione, bDaContatto has no DefaultParameterValue recorded, so no
        /// explicit default is present in metadata for it.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        int NuovaPraticaInterna([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool bDaContatto);
        
        /// <summary>
        /// oOperatori is passed by reference, in and out. The COM side can therefore replace the
        /// caller's clsOperatori reference, and after the call the caller's variable may point to a
        /// different object or be null.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        int ModPratica([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same parameter list and marshaling as NuovaPratica: an IDispatch parent, an operators
        /// object, and the optional by-reference CurAssociazione defaulting to 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        int NuovoContatto([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same shape as ModPratica, including the by-reference clsOperatori that the callee may
        /// replace.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        int ModContatto([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// oGestNotai is in/out by reference and may be replaced. myIDPratica is an optional int
        /// passed by value with no recorded default, so callers that want a specific record should
        /// pass it explicitly.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        int RepertorioDaPrat([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// CurNotaio comes first, then a by-reference CGestNotai that the callee can replace, then
        /// the optional persons object and the optional by-reference CurAssociazione with default
        /// 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        int NuovoRepertorio([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Here myIDPratica is a required first argument passed by value, unlike RepertorioDaPrat
        /// where it is optional. The CGestNotai is again in/out by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        int ModRepertorio([global::System.Runtime.InteropServices.InAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so the only signal of failure the caller can see
        /// is an exception raised from a failing HRESULT.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        void Termina();
        
        /// <summary>
        /// oGestNotai is by reference and may be swapped by the callee. The int result comes from
        /// the COM retval, as for the other int-returning members.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        int DuplicaRepertorio([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// bInser is a required by-reference bool, so the caller must supply a variable and the
        /// callee can change its value. The remaining arguments follow the NuovoRepVeic pattern.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        bool InsModPrestazioneFuoriRep([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Like RepertorioDaPrat, with a required by-reference bool, myFaiCalcoloOnorario, inserted
        /// second. The callee may both read it and write a new value back.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        int RepertorioDaPratEsec([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool myFaiCalcoloOnorario, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list, optional flags and CurAssociazione default 0 as NuovoRepVeic.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        int NuovaPratCIS([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Same shape as ModRepVeic: a required CGestNotai and an optional clsPersone, both In
        /// only, with a VARIANT_BOOL result.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        bool ModPratCIS([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as InsModPrestazioneFuoriRep: a required by-reference bInser, then
        /// CurNotaio, the objects and the optional by-reference CurAssociazione.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        bool InsModPraticaCIS([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Adds Titolo, an optional string passed by reference as a BSTR. The callee can return a
        /// different string through it. No default value is recorded for Titolo here.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        bool ModPratCIS2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Extends InsModPraticaCIS with Titolo, an optional by-reference BSTR whose recorded
        /// default is the empty string, unlike ModPratCIS2 where Titolo has no default.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        bool InsModPraticaCIS2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// oPersone is required and by reference here, so the callee may replace the caller's
        /// object. The method returns nothing.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        void StampaProspettoCis([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as RepertorioDaPrat: a by-reference CGestNotai, an optional by-value
        /// myIDPratica without a recorded default, and an optional clsPersone.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        int RepertorioDaPratAutentica([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Also takes a CPratica by reference, the same type as the oPratica property. C# cannot
        /// pass a property as a ref argument, so passing it needs a local variable. If ref is
        /// omitted at a COM call site, C# passes a temporary, and any object the callee substitutes
        /// is lost.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        int RepertorioPerAutenica([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        
        /// <summary>
        /// Same parameter list as NuovoRepVeic but returns a VARIANT_BOOL instead of an int.
        /// CurAssociazione remains optional, by reference, with default 0.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        bool ImportaPratica([global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione);
        
        /// <summary>
        /// Every parameter except myPersone is in/out by reference, so the callee reads the values
        /// passed in as well as writing results. Callers should therefore initialize them.
        /// outReperoriato, outCambioDir, outOldDir and outNewDir are optional; the last two travel
        /// as BSTRs.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        int pre_ModRep_RepDaPrat([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int myHwnd, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool outChangeDataStipula, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool outReperoriato, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] ref bool outCambioDir, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outOldDir, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outNewDir);
        
        /// <summary>
        /// Both objects are by reference, so either can be replaced by the callee. The int result
        /// comes from the COM retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        int InsModVisDocumenti([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        
        /// <summary>
        /// Takes a database object of the same type as the oDB property, plus an int id, both by
        /// reference. The callee may overwrite myID as well as replace the database reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        bool Elimina2([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB myODB, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int myID);
        
        /// <summary>
        /// The single bool argument is in/out by reference, marshaled as a VARIANT_BOOL pointer.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809438)]
        bool InviaEmail([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bCambiatoResponsabile);
        
        /// <summary>
        /// Same parameter list as ModPratCIS2, including the optional by-reference Titolo BSTR with
        /// no recorded default.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809443)]
        bool ModPratCIS3([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Same parameter list as InsModPraticaCIS2, with CurAssociazione defaulting to 0 and
        /// Titolo defaulting to the empty string.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        bool InsModPraticaCIS3([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref bool bInser, [global::System.Runtime.InteropServices.InAttribute()] int CurNotaio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute(0)] ref int CurAssociazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.DefaultParameterValueAttribute("")] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// Takes no arguments and returns nothing; failures are visible only as exceptions.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809470)]
        void RefreshDocCis();
        
        /// <summary>
        /// CParamImpVisura is unqualified, so it resolves within the oaInterPratica namespace. It
        /// is passed by reference, so the callee may replace it. The parameter name
        /// oPraramImpVisura is as declared.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        bool AttivaImportVisure([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809506)]
        bool ModNotaioAssoc([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int myIDPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// Second read/write interface property, using the same DISPID-per-accessor pattern as
        /// oPratica. Its type is OADichSuccessione.CAllegatiAG.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938609)]
        OADichSuccessione.CAllegatiAG oAllegatiAG
        {
            // The getter is forwarded by the runtime, and the returned interface pointer is
            // wrapped for managed use, with null for a null pointer.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter sends the value In only as an interface pointer; assigning null passes a
            // null pointer.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// Takes the same by-reference CParamImpVisura parameter type as AttivaImportVisure, so one
        /// parameter object can be prepared for either call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809529)]
        bool AttivaImportPlanimetrie([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        
        /// <summary>
        /// The only argument is a by-reference CGestNotai that the callee may replace. The int
        /// result is the COM retval.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809545)]
        int DuplicaPratica([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        
        /// <summary>
        /// CParamFirmatari is resolved in this interface's own namespace and passed by reference,
        /// so the callee can substitute another instance.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        bool CompilaFirmatari([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        
        /// <summary>
        /// All four string arguments are required by-reference BSTRs, so each can be rewritten by
        /// the callee. Callers should hold them in local variables and read them back after the
        /// call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809592)]
        bool AvviaOnLineVisPlanimetriche([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPathFileXML, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFileXML, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodiceInvio, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFilePDF);
        
        /// <summary>
        /// IDNotaio is a by-reference int, so its value after the call may differ from the value
        /// passed in.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        bool AvviaSiar([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int IDNotaio);
        
        /// <summary>
        /// Both the clsDB and the OADaImplementare.IPratica arguments are passed by reference and
        /// may be replaced by the callee.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        bool EliminaOperazioniContatto([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);

        /// <summary>
        /// Third read/write interface property, typed OAado.clsDB. That is the same type that
        /// Elimina2, EliminaOperazioniContatto and SetSituazioneContabile take by reference.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938742)]
        OAado.clsDB oDB
        {
            // The getter is forwarded to COM; the interface pointer is wrapped, or comes back as
            // null.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter passes the database object In only as an interface pointer.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// IDSelezionati is a by-reference BSTR. IdContesto has no MarshalAs, so it marshals
        /// according to its own type's defaults. oRSloc is a by-reference clsDBrs interface. All
        /// three may be rewritten by the callee.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809639)]
        void InsVeloceCampiAggiuntiviMultipli([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string IDSelezionati, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref OASchede.schContesti IdContesto, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        
        /// <summary>
        /// nIDPratica is a VBA.Collection passed by reference as an interface pointer, together
        /// with a by-reference clsDB and CGestNotai.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        bool SetSituazioneContabile([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        
        /// <summary>
        /// Fourth read/write interface property, typed OADichSuccessione.CDichiarazione.
        /// AggiornaDevoluzioniOggetto also takes this type, as its oDichiarazione argument.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1073938766)]
        OADichSuccessione.CDichiarazione oDichSucces
        {
            // The getter is forwarded by the runtime and the result is wrapped, with null for a
            // null pointer.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [return: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The setter sends the declaration object In only as an interface pointer.
            [global::System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [global::System.Runtime.CompilerServices.MethodImplAttribute(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: global::System.Runtime.InteropServices.InAttribute()]
            [param: global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)]
            set;
        }
        
        /// <summary>
        /// All three arguments are by reference: a CPratica, a CDichiarazione and the int
        /// idOggBene. The method returns nothing, so the callee can report results only through
        /// them or through an exception.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809663)]
        void AggiornaDevoluzioniOggetto([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int idOggBene);
        
        /// <summary>
        /// Same parameter list as ModPratCIS2: an In CGestNotai, an optional clsPersone, and an
        /// optional by-reference Titolo BSTR with no recorded default.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        bool StampaPDFDichiarazione([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.OptionalAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);
        
        /// <summary>
        /// IDPersona, the WKSNIspezioneIpotecaria.IspezioneIpotecaria object and PathTemporanea are
        /// all in/out by reference, the last marshaled as a BSTR. Each of them may hold a different
        /// value after the call.
        /// </summary>
        [global::System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        bool AttivaImportIspezioni([global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] ref int IDPersona, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [global::System.Runtime.InteropServices.InAttribute()] [global::System.Runtime.InteropServices.OutAttribute()] [global::System.Runtime.InteropServices.MarshalAsAttribute(global::System.Runtime.InteropServices.UnmanagedType.BStr)] ref string PathTemporanea);
    }
#pragma warning restore 1591
}
