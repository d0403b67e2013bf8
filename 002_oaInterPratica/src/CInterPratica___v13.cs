/*
 * Declares, for managed callers, a COM interface of an external component, bound to the IID in its
 * Guid attribute. No member has a managed body: the runtime forwards every call through COM. Three
 * interface-typed properties let a caller read or replace the objects the component holds. The
 * methods take CGestNotai, clsOperatori and clsPersone objects as COM interface pointers and
 * mostly return an int or bool. Many parameters are [In, Out] by reference, so the component can
 * write results back into the caller's variables.
 */
namespace oaInterPratica
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using oaPratica;
    using WNOperatori;
    using WNPersone;

    /// <summary>
    /// ComImport binds this declaration to the existing COM interface. No InterfaceType attribute
    /// is given, so the runtime treats it as dual and early-bound calls use vtable slots in
    /// declaration order. Reordering, inserting or removing any member shifts every later slot, so
    /// calls would reach the wrong method. TypeLibType 0x10 is the FHidden flag. A failing HRESULT
    /// from any member surfaces as an exception, because no member uses PreserveSig.
    /// </summary>
    [ComImport, Guid("8E5FD761-4C95-11DF-B60F-000C29FFA556"), TypeLibType((short)0x10)]
    public interface CInterPratica___v13
    {
        /// <summary>
        /// The getter and setter repeat the property's DispId. The three properties use the 0x4003
        /// prefix, while methods use 0x6003. The value crosses as a COM interface pointer in both
        /// directions, so assigning hands the component a reference to the caller's CPratica.
        /// </summary>
        [DispId(0x40030000)]
        CPratica oPratica { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030000)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }

        /// <summary>
        /// CurAssociazione is optional, defaults to 0 and is passed by reference, so the component
        /// can overwrite the caller's variable. Because this is a COM import, C# callers may omit
        /// it and oPersone.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030000)]
        int NuovoRepVeic([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// oGestNotai is passed in only. Unlike the methods that take it by ref, the component here
        /// cannot replace the caller's reference.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030001)]
        bool ModRepVeic([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// The parameters match NuovoRepVeic exactly, but this is a separate vtable slot and
        /// DispId. Swapping the two declarations would silently swap the calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030002)]
        int NuovoRepVidimaz([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030003)]
        bool ModRepVidimaz([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// ParentForm is marshalled as IDispatch, so the component receives it as an automation
        /// object it can only late-bind to. A managed object passed here is exposed through a COM
        /// wrapper.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030004)]
        int NuovaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// This is the only creation method here that takes neither a CurNotaio nor a
        /// CurAssociazione argument.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030005)]
        int NuovaPraticaDaContatto([In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);
        /// <summary>
        /// bDaContatto is optional but declares no default value, unlike CurAssociazione before it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030006)]
        int NuovaPraticaInterna([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional] ref bool bDaContatto);
        /// <summary>
        /// oOperatori is [In, Out] by ref, so the component may replace the caller's clsOperatori
        /// reference. Reread the variable after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030007)]
        int ModPratica([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030008)]
        int NuovoContatto([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030009)]
        int ModContatto([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// myIDPratica is optional but passed by value, so no changed ID can come back through it.
        /// Only the int return value and oGestNotai carry results out.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000a)]
        int RepertorioDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000c)]
        int NuovoRepertorio([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Here the ID comes first and is required, unlike the optional trailing myIDPratica of
        /// RepertorioDaPrat.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003000d)]
        int ModRepertorio([In] int myIDPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// Termina takes and returns nothing, so a failure can reach the caller only as an
        /// exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030013)]
        void Termina();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030014)]
        int DuplicaRepertorio([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// bInser is passed by reference in both directions, so its value after the call may differ
        /// from the one supplied. Read it again before relying on it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030015)]
        bool InsModPrestazioneFuoriRep([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// myFaiCalcoloOnorario is a required in/out flag placed before the optional ID. Callers
        /// must pass a variable, not a literal.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030016)]
        int RepertorioDaPratEsec([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out] ref bool myFaiCalcoloOnorario, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030018)]
        int NuovaPratCIS([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030019)]
        bool ModPratCIS([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003001f)]
        bool InsModPraticaCIS([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Titolo is an optional BSTR passed by ref, so the component may write a different string
        /// back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030021)]
        bool ModPratCIS2([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// Here Titolo declares a default value, while in ModPratCIS2 it declares none.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030027)]
        bool InsModPraticaCIS2([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, MarshalAs(UnmanagedType.BStr), Optional, DefaultParameterValue("")] ref string Titolo);
        /// <summary>
        /// The only argument is a clsPersone by ref, so the caller's reference may be replaced even
        /// though nothing is returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002e)]
        void StampaProspettoCis([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003002f)]
        int RepertorioDaPratAutentica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        /// <summary>
        /// The CPratica passed here is a parameter distinct from the oPratica property. Passing one
        /// does not set the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030032)]
        int RepertorioPerAutenica([In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003b)]
        bool ImportaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Every out-prefixed parameter is [In, Out] by ref. The caller supplies initialised
        /// variables and reads the results after the call. Only outChangeDataStipula is required.
        /// myHwnd is an int passed by ref and myPersone is the only input-only interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003003e)]
        int pre_ModRep_RepDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPratica myPrat, [In, Out] ref int myHwnd, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [In, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In, Out] ref bool outChangeDataStipula, [In, Out, Optional] ref bool outReperoriato, [In, Out, Optional] ref bool outCambioDir, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string outOldDir, [In, Out, MarshalAs(UnmanagedType.BStr), Optional] ref string outNewDir);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030043)]
        int InsModVisDocumenti([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPratica myPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);
        /// <summary>
        /// Both the clsDB reference and myID are passed by ref, so either may be changed by the
        /// call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030050)]
        bool Elimina2([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In, Out] ref int myID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003005e)]
        bool InviaEmail([In, Out] ref bool bCambiatoResponsabile);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030063)]
        bool ModPratCIS3([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003006a)]
        bool InsModPraticaCIS3([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Titolo);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003007e)]
        void RefreshDocCis();
        /// <summary>
        /// The parameter name oPraramImpVisura stands as declared. AttivaImportPlanimetrie takes
        /// the same CParamImpVisura type by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030092)]
        bool AttivaImportVisure([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300a2)]
        bool ModNotaioAssoc([In, Out] ref int myIDPratica, [In, MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);
        /// <summary>
        /// This property sits between methods in declaration order. Its accessors occupy vtable
        /// slots at this position, so it must not be moved.
        /// </summary>
        [DispId(0x400300b1)]
        OADichSuccessione.CAllegatiAG oAllegatiAG { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300b1)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x400300b1)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300b9)]
        bool AttivaImportPlanimetrie([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300c9)]
        int DuplicaPratica([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300e1)]
        bool CompilaFirmatari([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        /// <summary>
        /// All four BSTR arguments are required and passed by ref, so each may come back with a new
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x600300f8)]
        bool AvviaOnLineVisPlanimetriche([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003010f)]
        bool AvviaSiar([In, Out] ref int IDNotaio);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030126)]
        bool EliminaOperazioniContatto([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        /// <summary>
        /// This clsDB property is separate from the clsDB parameters of Elimina2,
        /// EliminaOperazioniContatto and SetSituazioneContabile, which are passed explicitly on
        /// each call.
        /// </summary>
        [DispId(0x40030136)]
        OAado.clsDB oDB { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030136)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x40030136)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// IdContesto is an OASchede.schContesti with no marshalling attribute, passed by ref.
        /// IDSelezionati crosses as a BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030127)]
        void InsVeloceCampiAggiuntiviMultipli([In, Out, MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In, Out] ref OASchede.schContesti IdContesto, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);
        /// <summary>
        /// nIDPratica is typed as a VBA.Collection interface, not an integer, and is passed by ref.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013e)]
        bool SetSituazioneContabile([In, Out, MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);
        /// <summary>
        /// Like the other properties, the getter returns and the setter accepts a COM interface
        /// pointer under one shared DispId.
        /// </summary>
        [DispId(0x4003014e)]
        OADichSuccessione.CDichiarazione oDichSucces { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003014e)] [return: MarshalAs(UnmanagedType.Interface)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x4003014e)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// idOggBene is an int passed by ref alongside the CPratica and CDichiarazione. Nothing is
        /// returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6003013f)]
        void AggiornaDevoluzioniOggetto([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [In, Out] ref int idOggBene);
        /// <summary>
        /// The signature matches ModPratCIS2 and ModPratCIS3, including the optional ref Titolo,
        /// but it has its own DispId and vtable slot.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030147)]
        bool StampaPDFDichiarazione([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// All three parameters are required and passed by ref. PathTemporanea crosses as a BSTR,
        /// and IspezioneIpo is passed as an interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60030159)]
        bool AttivaImportIspezioni([In, Out] ref int IDPersona, [In, Out, MarshalAs(UnmanagedType.Interface)] ref GALBEVIOIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
