/*
 * Declares the managed view of a COM interface, so .NET code can call a COM object that implements
 * it; no member here has a managed body, and the runtime forwards every call through the object's
 * interface pointer. Four interface-typed properties (oPratica, oAllegatiAG, oDB, oDichSucces)
 * hold objects on the COM side. The methods take collaborator objects such as CGestNotai,
 * clsOperatori and clsPersone as interface pointers. Many parameters are [In, Out] by reference,
 * so after the call the caller's variable holds whatever the COM method left there. Methods return
 * an int, a bool or nothing.
 */
namespace oaInterPratica
{
    using System.Runtime.InteropServices;

using oaPratica;
using WNOperatori;
using WNPersone;
using OAado;
using OADichSuccessione;
using OADaImplementare;
using OASchede;
using VBA;
using WKSNIspezioneIpotecaria;
    /// <summary>
    /// ComImport tells the runtime that this type is defined in COM: there is no managed
    /// implementation, and casting a COM object to it issues QueryInterface with the GUID below.
    /// The runtime maps members to vtable slots in declaration order, so reordering, inserting or
    /// removing members would send calls to the wrong COM method. The type-library flag value 16 is
    /// TypeLibTypeFlags.FHidden.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(16)))]
    [System.Runtime.InteropServices.GuidAttribute("D951CB2E-365C-412B-8CDA-6092828CA03B")]
    public interface CInterPratica___v27
    {

        /// <summary>
        /// The getter and setter share one DispId, as a COM property's get and put do; the value
        /// crosses as a COM interface pointer of type CPratica. The properties take their DispIds
        /// from one numeric range and the methods from another, and all must match the type
        /// library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        oaPratica.CPratica oPratica
        {
            // InternalCall marks the accessor as having no managed body; the runtime supplies the
            // call into the COM object and wraps the returned pointer as a CPratica reference.
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // [In] makes the setter's value one-way: the new pointer is sent to the COM object,
            // and nothing is copied back to the caller.
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938432)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// The int result comes straight from the COM call. CurNotaio goes by value, the two
        /// objects as interface pointers, and oPersone may be left out. CurAssociazione is optional
        /// with default 0 and is [In, Out] by reference, so whatever the COM method writes into it
        /// replaces the caller's value: a caller passing 5 may read another number afterwards.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoRepVeic(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// The return is marshalled as VARIANT_BOOL, the COM boolean where 0 is false and -1 is
        /// true, and the marshaller turns it into a .NET bool. Unlike NuovoRepVeic there is no
        /// CurNotaio and no CurAssociazione, only the input-only CGestNotai and the optional
        /// clsPersone.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ModRepVeic(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Parameters and marshalling match NuovoRepVeic one for one; only the DispId and the
        /// vtable slot differ, which is why both the declaration order and these numbers must stay
        /// aligned with the type library.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoRepVidimaz(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// Same shape as ModRepVeic: a VARIANT_BOOL result, a required CGestNotai and an optional
        /// clsPersone, both passed in only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ModRepVidimaz(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Here the collaborator is clsOperatori rather than CGestNotai. ParentForm is typed object
        /// but marshalled as IDispatch, so the argument travels as an IDispatch pointer rather than
        /// as a VARIANT. CurAssociazione is again optional, defaults to 0 and is copied back after
        /// the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPratica(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// The shortest of the creation calls: no CurNotaio and no CurAssociazione, only the parent
        /// form as an IDispatch pointer and the clsOperatori object, both input only; the int
        /// result is returned directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPraticaDaContatto(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);

        /// <summary>
        /// Extends NuovaPratica's list with bDaContatto, an optional bool by reference in both
        /// directions. Without MarshalAs it uses the COM interop default for bool, VARIANT_BOOL; no
        /// default value is recorded, so a C# caller that omits it passes bool's default, false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809350)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPraticaInterna(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bDaContatto);

        /// <summary>
        /// oOperatori is [In, Out] by reference and marshalled as an interface pointer, so after
        /// the call the caller's variable may refer to a different clsOperatori object than the one
        /// passed in. CurAssociazione is optional with default 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ModPratica(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// Parameter list and marshalling match NuovaPratica exactly, including the IDispatch
        /// parent form and the optional CurAssociazione with default 0 that is copied back after
        /// the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoContatto(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)] object ParentForm,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// Mirrors ModPratica: clsOperatori is passed by reference in both directions, so the COM
        /// method may replace the caller's reference, and CurAssociazione is optional, defaults to
        /// 0 and is copied back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ModContatto(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// myIDPratica is optional but a plain int passed by value with no recorded default, so a
        /// C# caller that omits it sends int's default, 0. oGestNotai here is [In, Out] by
        /// reference, unlike the input-only CGestNotai of NuovoRepVeic, and oPersone is an optional
        /// input.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809354)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioDaPrat(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] int myIDPratica,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Like NuovoRepVeic except that oGestNotai is [In, Out] by reference, so the CGestNotai
        /// reference may come back changed along with CurAssociazione.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovoRepertorio(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// The record is named by myIDPratica, passed by value and required here; oGestNotai may
        /// come back replaced, and oPersone is optional and input only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int ModRepertorio(
            [System.Runtime.InteropServices.In()] int myIDPratica,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// No arguments and no result. None of these members uses PreserveSig, so a failing HRESULT
        /// from this or any other call surfaces as a COMException or a mapped .NET exception rather
        /// than as a return value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Termina();

        /// <summary>
        /// Returns the int result of the COM method; the CGestNotai reference goes both ways, and
        /// clsPersone is an optional input.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DuplicaRepertorio(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// bInser comes first and is [In, Out] by reference, so the COM method can both read and
        /// change it. As a bool without MarshalAs it uses the COM interop default, VARIANT_BOOL,
        /// the same type the return value is marshalled as explicitly. The rest of the list matches
        /// NuovoRepVeic.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool InsModPrestazioneFuoriRep(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser,
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// Adds myFaiCalcoloOnorario, a required bool by reference in both directions, between
        /// oGestNotai and the optional by-value myIDPratica; otherwise the list matches
        /// RepertorioDaPrat, and the int result is returned directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809366)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioDaPratEsec(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool myFaiCalcoloOnorario,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] int myIDPratica,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Same parameters and marshalling as NuovoRepVeic and NuovoRepVidimaz: CurNotaio by value,
        /// input-only CGestNotai, optional clsPersone and optional CurAssociazione defaulting to 0,
        /// copied back after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809368)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int NuovaPratCIS(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// Same shape as ModRepVeic: input-only CGestNotai, optional clsPersone and a result
        /// marshalled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809369)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ModPratCIS(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Same list as InsModPrestazioneFuoriRep: bInser in and out, CurNotaio by value,
        /// input-only CGestNotai, optional clsPersone and optional CurAssociazione defaulting to 0.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809375)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool InsModPraticaCIS(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser,
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// ModPratCIS plus Titolo, an optional string marshalled as a BSTR by reference. The
        /// marshaller builds a BSTR from the caller's string before the call, and after it converts
        /// whatever BSTR the COM method left back into a .NET string in the caller's variable. No
        /// default value is recorded for Titolo here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809377)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ModPratCIS2(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);

        /// <summary>
        /// InsModPraticaCIS with a trailing optional Titolo, a BSTR by reference in both
        /// directions, which, unlike ModPratCIS2's Titolo, has a default value recorded.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809383)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool InsModPraticaCIS2(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser,
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
     ref string Titolo);

        /// <summary>
        /// The only argument is a clsPersone by reference in both directions, so the COM method may
        /// swap the caller's reference; with no return value, failures can show only as exceptions
        /// from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809390)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void StampaProspettoCis(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);

        /// <summary>
        /// Same list as RepertorioDaPrat: CGestNotai by reference in and out, optional by-value
        /// myIDPratica and optional input-only clsPersone, with an int result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809391)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioDaPratAutentica(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] int myIDPratica,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Unlike RepertorioDaPratAutentica it also takes a CPratica by reference in both
        /// directions, so the caller's CPratica variable may be replaced. This argument is separate
        /// from the oPratica property, and nothing in this declaration ties the two together.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809394)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int RepertorioPerAutenica(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] int myIDPratica,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Returns VARIANT_BOOL but takes the same four parameters as NuovoRepVeic, including the
        /// optional CurAssociazione defaulting to 0 that is copied back after the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809403)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ImportaPratica(
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione);

        /// <summary>
        /// Most results come back through reference parameters: myPrat, myHwnd and myGestNotai are
        /// [In, Out], outChangeDataStipula is a required bool, and outReperoriato, outCambioDir,
        /// outOldDir and outNewDir are optional, the two directory strings travelling as BSTRs.
        /// Only myPersone is input only. All of them are declared ref rather than out, so their
        /// current values are sent in as well as read back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809406)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int pre_ModRep_RepDaPrat(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPrat,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myHwnd,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone myPersone,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool outChangeDataStipula,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool outReperoriato,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool outCambioDir,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outOldDir,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string outNewDir);

        /// <summary>
        /// Both arguments, a CPratica and a clsOperatori, are references in both directions, so
        /// either caller variable may come back pointing at another object; the int result is
        /// returned directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809411)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int InsModVisDocumenti(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica myPratica,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);

        /// <summary>
        /// Takes a clsDB object and an int, both by reference in both directions, and returns a
        /// VARIANT_BOOL. The clsDB argument is independent of the oDB property unless the caller
        /// passes that same object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809424)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool Elimina2(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB myODB,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myID);

        /// <summary>
        /// Unlike the other bool-returning members, the return has no MarshalAs, so it relies on
        /// the COM interop default for bool, which is also VARIANT_BOOL; bCambiatoResponsabile is a
        /// bool passed in and copied back.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809438)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool InviaEmail(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bCambiatoResponsabile);

        /// <summary>
        /// Same parameters and marshalling as ModPratCIS2: input-only CGestNotai, optional
        /// clsPersone and the optional Titolo BSTR by reference with no recorded default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809443)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ModPratCIS3(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);

        /// <summary>
        /// Same parameters as InsModPraticaCIS2, ending with the optional CurAssociazione
        /// defaulting to 0 and the optional Titolo BSTR with its recorded default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809450)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool InsModPraticaCIS3(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref bool bInser,
            [System.Runtime.InteropServices.In()] int CurNotaio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue(0)] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int CurAssociazione,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.DefaultParameterValue("")] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] 
     ref string Titolo);

        /// <summary>
        /// No arguments and no result; only a failing HRESULT, turned into an exception, reports
        /// anything back to the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809470)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void RefreshDocCis();

        /// <summary>
        /// Takes a single CParamImpVisura, a type from this same namespace, by reference in both
        /// directions, so the COM method may replace the caller's reference; the result is a
        /// VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809490)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AttivaImportVisure(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaInterPratica.CParamImpVisura oPraramImpVisura);

        /// <summary>
        /// myIDPratica is passed by reference in both directions, unlike the by-value myIDPratica
        /// of RepertorioDaPrat and ModRepertorio, so the caller's int may change; the CGestNotai is
        /// input only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809506)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool ModNotaioAssoc(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int myIDPratica,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);

        /// <summary>
        /// Property carrying a CAllegatiAG interface pointer, with one DispId shared by get and
        /// set; like the other properties its DispId lies in the property range, not in the range
        /// of the methods around it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OADichSuccessione.CAllegatiAG oAllegatiAG
        {
            // The getter takes no arguments; the returned pointer is wrapped for .NET as a
            // CAllegatiAG reference.
            [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter sends the new pointer in only; nothing comes back to the caller.
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938609)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// Same signature as AttivaImportVisure: a CParamImpVisura by reference in both directions
        /// and a VARIANT_BOOL result; only the DispId and the vtable slot tell them apart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809529)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AttivaImportPlanimetrie(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaInterPratica.CParamImpVisura oPraramImpVisura);

        /// <summary>
        /// Unlike DuplicaRepertorio it takes only the CGestNotai, by reference in both directions,
        /// and no clsPersone; the int result is returned directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809545)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int DuplicaPratica(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);

        /// <summary>
        /// Single argument of type CParamFirmatari, from this namespace, passed by reference in
        /// both directions; the result is marshalled as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809569)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool CompilaFirmatari(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaInterPratica.CParamFirmatari myParamFirmatari);

        /// <summary>
        /// Four strings, each a required BSTR by reference in both directions; the marshaller
        /// converts each to a BSTR before the call and back to a .NET string after it, so any of
        /// the caller's four variables may hold a new string afterwards.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809592)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AvviaOnLineVisPlanimetriche(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sPathFileXML,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFileXML,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sCodiceInvio,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string sNomeFilePDF);

        /// <summary>
        /// IDNotaio, an int by reference in both directions, is the only argument; the bool result
        /// is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809615)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AvviaSiar(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int IDNotaio);

        /// <summary>
        /// Both arguments are by reference in both directions: a clsDB and an
        /// OADaImplementare.IPratica, the only member here that takes IPratica rather than
        /// CPratica.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809638)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool EliminaOperazioniContatto(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);

        /// <summary>
        /// Property holding a clsDB interface pointer, with one DispId shared by get and set like
        /// the other three properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OAado.clsDB oDB
        {
            // The getter returns the clsDB pointer wrapped as a .NET reference.
            [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter passes the new clsDB pointer in only.
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938742)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// IDSelezionati is a BSTR by reference, IdContesto an OASchede.schContesti by reference
        /// with the default marshalling of that type, and oRSloc a clsDBrs interface pointer by
        /// reference; all three are in and out, and nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809639)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InsVeloceCampiAggiuntiviMultipli(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string IDSelezionati,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref OASchede.schContesti IdContesto,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);

        /// <summary>
        /// All three arguments are in and out by reference and marshalled as interface pointers: a
        /// clsDB, a CGestNotai and a VBA.Collection named nIDPratica; the result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809662)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool SetSituazioneContabile(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OAado.clsDB oDB,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref VBA.Collection nIDPratica);

        /// <summary>
        /// Property holding a CDichiarazione interface pointer; AggiornaDevoluzioniOggetto takes a
        /// CDichiarazione as a separate argument, and nothing here makes the two the same object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OADichSuccessione.CDichiarazione oDichSucces
        {
            // The getter returns the CDichiarazione pointer wrapped as a .NET reference.
            [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
            // The setter passes the new CDichiarazione pointer in only.
            [param: System.Runtime.InteropServices.In()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.InteropServices.DispIdAttribute(1073938766)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            set;
        }

        /// <summary>
        /// The CPratica, the CDichiarazione and idOggBene are all by reference in both directions,
        /// so the caller's two object variables and the int may be changed; nothing is returned.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809663)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AggiornaDevoluzioniOggetto(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref oaPratica.CPratica oPratica,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int idOggBene);

        /// <summary>
        /// Same parameters and marshalling as ModPratCIS2: input-only CGestNotai, optional
        /// clsPersone and an optional Titolo BSTR in and out, with a VARIANT_BOOL result.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809671)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool StampaPDFDichiarazione(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
            [System.Runtime.InteropServices.Optional()] [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string Titolo);

        /// <summary>
        /// IDPersona, an IspezioneIpotecaria interface pointer and PathTemporanea as a BSTR are all
        /// by reference in both directions, so each may be replaced by the COM method; the bool
        /// result is a VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809689)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AttivaImportIspezioni(
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] ref int IDPersona,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo,
            [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.Out()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
