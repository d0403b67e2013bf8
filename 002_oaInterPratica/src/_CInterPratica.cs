/*
 * Declares a COM interface that the .NET side uses to call methods on an external COM object; the
 * implementation lives in that object, not here. Every call is marshalled across the COM boundary
 * using the attributes on each parameter. Most methods take an integer identifier together with
 * helper objects from sibling interop namespaces, and return an int or bool result from the COM
 * side. The interface holds no state of its own; any call ordering is up to the COM
 * implementation.
 */
namespace oaInterPratica
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid must match the interface ID registered by the COM server, or casting the COM object
    /// to this interface fails. ComImport without an InterfaceType attribute makes the runtime
    /// treat it as dual and call through vtable slots in declaration order, so adding, removing or
    /// reordering members changes which native method each call reaches.
    /// </summary>
    [Guid("C6497649-1FC9-4EFD-B529-2D2950CE9FDA")]
    [TypeLibType(0x10d0)]
    [ComImport]
    public interface _CInterPratica
    {
        /// <summary>
        /// Optional ref parameters on a ComImport interface can be left out by C# callers; the
        /// compiler then supplies a temporary, here holding 0 because of DefaultParameterValue(0).
        /// Being In/Out, CurAssociazione may come back changed from the COM side. A caller that
        /// needs the updated value must pass its own variable rather than omit it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060000)]
        int NuovoRepVeic([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// The two helper objects are passed as plain COM interface pointers, with no ref. A method
        /// that replaces either object would have no way to hand the new one back, unlike the ref
        /// overloads further down.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060001)]
        bool ModRepVeic([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060002)]
        int NuovoRepVidimaz([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060003)]
        bool ModRepVidimaz([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// ParentForm is marshalled as an IDispatch pointer, so any object passed must be exposable
        /// to COM through late-bound dispatch; a plain .NET object is wrapped in a COM-callable
        /// wrapper for the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060004)]
        int NuovaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060005)]
        int NuovaPraticaDaContatto([In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        /// <summary>
        /// bDaContatto is Optional without a DefaultParameterValue, so a C# caller that omits it
        /// passes false, the default value of bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060006)]
        int NuovaPraticaInterna([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional] ref bool bDaContatto);
        /// <summary>
        /// oOperatori is passed by ref as an interface, so after the call the caller's variable may
        /// refer to a different COM object than the one passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060007)]
        int ModPratica([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060008)]
        int NuovoContatto([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060009)]
        int ModContatto([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// myIDPratica is an optional by-value int with no explicit default, so omitting it sends 0
        /// to the COM side. Whether 0 means "use the current item" or is an error is decided by the
        /// implementation, not by this declaration.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006000a)]
        int RepertorioDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006000c)]
        int NuovoRepertorio([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006000d)]
        int ModRepertorio([In] int myIDPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Takes no arguments and returns nothing, so the caller gets no success indication from
        /// this call itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060013)]
        void Termina();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060014)]
        int DuplicaRepertorio([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// bInser is both read and written by the COM side, so the caller must pass an initialised
        /// variable. The value seen after the call may differ from the one passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060015)]
        bool InsModPrestazioneFuoriRep([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060016)]
        int RepertorioDaPratEsec([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out] ref bool myFaiCalcoloOnorario, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060018)]
        int NuovaPratCIS([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060019)]
        bool ModPratCIS([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006001f)]
        bool InsModPraticaCIS([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Titolo is marshalled as a BSTR in both directions. If omitted, C# supplies a temporary
        /// whose value is null, which reaches the COM side as a null BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060021)]
        bool ModPratCIS2([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// Unlike the ModPratCIS2 method above, Titolo here carries an explicit empty-string
        /// default. Omitting it therefore sends an empty BSTR rather than a null one.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060027)]
        bool InsModPraticaCIS2([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// The only argument is a ref interface, so the COM side may replace the caller's oPersone
        /// object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006002e)]
        void StampaProspettoCis([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006002f)]
        int RepertorioDaPratAutentica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Both oGestNotai and oPratica are ref interfaces, so the COM side can swap either object.
        /// myIDPratica is an optional int that becomes 0 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060032)]
        int RepertorioPerAutenica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006003b)]
        bool ImportaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Several trailing parameters are In/Out ref values that the COM side can write back.
        /// Callers read outChangeDataStipula and the optional flags and paths after the call. Any
        /// out-named argument the caller omits goes into a compiler temporary and its result is
        /// lost, so pass a variable for each one that matters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006003e)]
        int pre_ModRep_RepDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [In, Out] ref int myHwnd, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In, Out] ref bool outChangeDataStipula, [In, Out, Optional] ref bool outReperoriato, [In, Out, Optional] ref bool outCambioDir, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string outNewDir);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060043)]
        int InsModVisDocumenti([In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        /// <summary>
        /// myID is an In/Out int, so a variable rather than a literal must be passed. The database
        /// helper object is passed by ref and may be replaced.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060050)]
        bool Elimina2([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In, Out] ref int myID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006005e)]
        bool InviaEmail([In, Out] ref bool bCambiatoResponsabile);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060063)]
        bool ModPratCIS3([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006006a)]
        bool InsModPraticaCIS3([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, DefaultParameterValue(""), MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006007e)]
        void RefreshDocCis();
        /// <summary>
        /// The parameter object is passed by ref, so the COM side may hand back a different
        /// instance. Callers should use the variable's value after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060092)]
        bool AttivaImportVisure([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600600a2)]
        bool ModNotaioAssoc([In, Out] ref int myIDPratica, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600600b9)]
        bool AttivaImportPlanimetrie([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600600c9)]
        int DuplicaPratica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600600e1)]
        bool CompilaFirmatari([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        /// <summary>
        /// All four strings are In/Out BSTRs, so each must be a variable. The COM side may
        /// overwrite any of them, so callers should not assume the paths or names keep the values
        /// passed in.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600600f8)]
        bool AvviaOnLineVisPlanimetriche([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006010f)]
        bool AvviaSiar([In, Out] ref int IDNotaio);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060126)]
        bool EliminaOperazioniContatto([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        /// <summary>
        /// IdContesto is an enum passed by ref, marshalled as its underlying integer value in both
        /// directions. IDSelezionati travels as a single BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060127)]
        void InsVeloceCampiAggiuntiviMultipli([In, Out, MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In, Out] ref OASchede.schContesti IdContesto, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        /// <summary>
        /// nIDPratica is a VBA Collection interface passed by ref, so a caller must build or obtain
        /// a COM collection object; a .NET list cannot be passed here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006013e)]
        bool SetSituazioneContabile([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6006013f)]
        void AggiornaDevoluzioniOggetto([In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [In, Out] ref int idOggBene);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060147)]
        bool StampaPDFDichiarazione([In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// All three parameters are In/Out, including the integer and the path string, so each
        /// needs a variable. PathTemporanea may come back altered by the COM side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60060159)]
        bool AttivaImportIspezioni([In, Out] ref int IDPersona, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
