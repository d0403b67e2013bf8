/*
 * Declares a COM interface so that .NET code can call an external COM component. No code runs
 * here. Every member is an InternalCall stub, and the runtime supplies its body by forwarding the
 * call to the wrapped COM object and marshalling each argument as its attributes say. Four
 * read-write properties (oPratica, oAllegatiAG, oDB, oDichSucces) expose objects held by the
 * component, so a caller can set one before a method call and read it afterwards. Many methods
 * repeat one parameter shape: a notary number, a CGestNotai, an optional clsPersone and a
 * by-reference CurAssociazione. By-reference arguments can come back changed.
 */
namespace oaInterPratica
{
    using OADaImplementare;
    using OADichSuccessione;
    using OAado;
    using oaPratica;
    using OASchede;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using VBA;
    using WKSNIspezioneIpotecaria;
    using WNOperatori;
    using WNPersone;

    /// <summary>
    /// ComImport with this Guid makes the runtime look up the interface by that IID through
    /// QueryInterface when a COM object is cast to it, and a changed Guid makes the cast fail.
    /// TypeLibType 0x10 is TypeLibTypeFlags.FHidden, which only affects type-library browsers. With
    /// no InterfaceType attribute the interface is treated as dual, so early-bound calls go through
    /// vtable slots in declaration order. Inserting, removing or reordering members misroutes calls
    /// even though the names still match.
    /// </summary>
    [ComImport, TypeLibType(0x10), Guid("620FD08E-E720-11D9-B17D-000C29FFA556")]
    public interface CInterPratica___v7
    {
        /// <summary>
        /// The getter and setter share one DispId, as COM property get and put do, and the invoke
        /// kind tells them apart. The getter returns the component's object wrapped in a runtime
        /// callable wrapper. The setter hands the caller's object to the component as an interface
        /// pointer.
        /// </summary>
        [DispId(0x40030000)]
        CPratica oPratica { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x40030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(0x40030000)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// CurAssociazione is passed by reference and defaults to 0. For a ComImport interface C#
        /// lets the caller omit it, and the compiler then passes a hidden temporary holding 0, so
        /// any value the component writes back is discarded.
        /// </summary>
        [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovoRepVeic([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional] [MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// In COM interop a bool return and bool parameters marshal by default as VARIANT_BOOL, so
        /// the component's true and false map onto .NET true and false.
        /// </summary>
        [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ModRepVeic([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional] [MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Same parameter shape as NuovoRepVeic, so a caller can switch between the two by changing
        /// only the method name.
        /// </summary>
        [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovoRepVidimaz([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional] [MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ModRepVidimaz([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// ParentForm is marshalled as IDispatch, so the object passed must be exposable to COM
        /// through IDispatch. This method takes a clsOperatori where the vehicle methods take a
        /// CGestNotai.
        /// </summary>
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Unlike NuovaPratica, this method takes no notary number and no CurAssociazione, so the
        /// caller supplies only the parent object and the operators object.
        /// </summary>
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovaPraticaDaContatto([In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori);
        /// <summary>
        /// bDaContatto is optional and by reference but has no DefaultParameterValue, unlike
        /// CurAssociazione just before it. Read it back only when the caller supplied its own
        /// variable.
        /// </summary>
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovaPraticaInterna([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional] ref bool bDaContatto);
        /// <summary>
        /// oOperatori is passed by reference, so after the call the caller's variable may point to
        /// a different object than the one passed in.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ModPratica([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Same shape as NuovaPratica, with the notary number, parent object, operators object and
        /// optional by-reference CurAssociazione in the same order.
        /// </summary>
        [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovoContatto([In] int CurNotaio, [In, MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In, MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Mirrors ModPratica: operators by reference and CurAssociazione optional with default 0.
        /// </summary>
        [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ModContatto([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// myIDPratica and oPersone are both optional and passed by value. oGestNotai is by
        /// reference, so the component can replace the caller's object.
        /// </summary>
        [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int RepertorioDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Here CGestNotai is passed by reference, unlike NuovoRepVeic, so the caller's variable
        /// may be reassigned.
        /// </summary>
        [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovoRepertorio([In] int CurNotaio, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// The record number comes first and is passed by value, so the component cannot change it
        /// in the caller.
        /// </summary>
        [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int ModRepertorio([In] int myIDPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Takes nothing and returns nothing, so the caller gets no result from the call itself.
        /// </summary>
        [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Termina();
        /// <summary>
        /// Only the CGestNotai is required, and it is passed by reference.
        /// </summary>
        [DispId(0x60030014), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int DuplicaRepertorio([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// bInser is an in/out flag. The caller sets it before the call and must read it
        /// afterwards, because the component may change it. The bool return is separate from this
        /// flag.
        /// </summary>
        [DispId(0x60030015), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InsModPrestazioneFuoriRep([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// myFaiCalcoloOnorario is a required in/out bool that sits between the by-reference
        /// CGestNotai and the optional arguments, so positional callers must keep this order.
        /// </summary>
        [DispId(0x60030016), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int RepertorioDaPratEsec([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Out] ref bool myFaiCalcoloOnorario, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Same shape as NuovoRepVeic.
        /// </summary>
        [DispId(0x60030018), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int NuovaPratCIS([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Same shape as ModRepVeic.
        /// </summary>
        [DispId(0x60030019), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ModPratCIS([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Same shape as InsModPrestazioneFuoriRep, with bInser first as an in/out flag.
        /// </summary>
        [DispId(0x6003001f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InsModPraticaCIS([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Titolo is marshalled as a BSTR by reference, so a string written by the component
        /// replaces the caller's string.
        /// </summary>
        [DispId(0x60030021), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ModPratCIS2([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// Extends InsModPraticaCIS with a trailing optional by-reference Titolo marshalled as a
        /// BSTR.
        /// </summary>
        [DispId(0x60030027), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InsModPraticaCIS2([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Titolo);
        /// <summary>
        /// oPersone is passed by reference even though nothing is returned, so the caller's
        /// variable may be reassigned.
        /// </summary>
        [DispId(0x6003002e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void StampaProspettoCis([In, Out, MarshalAs(UnmanagedType.Interface)] ref clsPersone oPersone);
        /// <summary>
        /// Same parameter shape as RepertorioDaPrat.
        /// </summary>
        [DispId(0x6003002f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int RepertorioDaPratAutentica([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Adds a by-reference CPratica next to the CGestNotai, separate from the oPratica
        /// property, so the caller passes the object explicitly here.
        /// </summary>
        [DispId(0x60030032), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int RepertorioPerAutenica([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [In, Optional] int myIDPratica, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);
        /// <summary>
        /// Same shape as NuovoRepVeic, but the result is a bool.
        /// </summary>
        [DispId(0x6003003b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ImportaPratica([In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione);
        /// <summary>
        /// Several results come back through by-reference parameters. outChangeDataStipula is
        /// required, while outReperoriato, outCambioDir, outOldDir and outNewDir are optional. The
        /// caller must pass its own variables to read them after the call. The two directory
        /// strings are BSTRs.
        /// </summary>
        [DispId(0x6003003e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int pre_ModRep_RepDaPrat([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPratica myPrat, [In, Out] ref int myHwnd, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai myGestNotai, [In, MarshalAs(UnmanagedType.Interface)] clsPersone myPersone, [In, Out] ref bool outChangeDataStipula, [In, Out, Optional] ref bool outReperoriato, [In, Out, Optional] ref bool outCambioDir, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string outNewDir);
        /// <summary>
        /// Both objects are passed by reference and may be replaced in the caller.
        /// </summary>
        [DispId(0x60030043), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int InsModVisDocumenti([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPratica myPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref clsOperatori myOperatori);
        /// <summary>
        /// The database object and myID are both by reference, so the caller's id variable can
        /// change.
        /// </summary>
        [DispId(0x60030050), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool Elimina2([In, Out, MarshalAs(UnmanagedType.Interface)] ref clsDB myODB, [In, Out] ref int myID);
        /// <summary>
        /// bCambiatoResponsabile is an in/out bool, so the component can update the caller's value.
        /// </summary>
        [DispId(0x6003005e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InviaEmail([In, Out] ref bool bCambiatoResponsabile);
        /// <summary>
        /// Same shape as ModPratCIS2.
        /// </summary>
        [DispId(0x60030063), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ModPratCIS3([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// Same shape as InsModPraticaCIS2.
        /// </summary>
        [DispId(0x6003006a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool InsModPraticaCIS3([In, Out] ref bool bInser, [In] int CurNotaio, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, DefaultParameterValue(0)] ref int CurAssociazione, [In, Out, Optional, MarshalAs(UnmanagedType.BStr), DefaultParameterValue("")] ref string Titolo);
        /// <summary>
        /// Parameterless and void, like Termina.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003007e)]
        void RefreshDocCis();
        /// <summary>
        /// The parameter object is passed by reference. AttivaImportPlanimetrie takes the same
        /// CParamImpVisura type.
        /// </summary>
        [DispId(0x60030092), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AttivaImportVisure([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        /// <summary>
        /// myIDPratica is by reference here, unlike ModRepertorio where the same kind of number is
        /// passed by value.
        /// </summary>
        [DispId(0x600300a2), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool ModNotaioAssoc([In, Out] ref int myIDPratica, [In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai);
        /// <summary>
        /// Read-write property like oPratica, with one DispId shared by get and put.
        /// </summary>
        [DispId(0x400300b1)]
        CAllegatiAG oAllegatiAG { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x400300b1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(0x400300b1)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// Takes the same CParamImpVisura parameter as AttivaImportVisure.
        /// </summary>
        [DispId(0x600300b9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AttivaImportPlanimetrie([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);
        /// <summary>
        /// Only a by-reference CGestNotai is needed.
        /// </summary>
        [DispId(0x600300c9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int DuplicaPratica([In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai);
        /// <summary>
        /// One parameter object passed by reference.
        /// </summary>
        [DispId(0x600300e1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool CompilaFirmatari([In, Out, MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);
        /// <summary>
        /// All four strings are by-reference BSTRs. Each is sent in and may be overwritten on
        /// return.
        /// </summary>
        [DispId(0x600300f8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AvviaOnLineVisPlanimetriche([In, Out, MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);
        /// <summary>
        /// The notary number is passed by reference, so the caller's variable may change.
        /// </summary>
        [DispId(0x6003010f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AvviaSiar([In, Out] ref int IDNotaio);
        /// <summary>
        /// IPratica is written with its namespace so this parameter binds to the OADaImplementare
        /// type.
        /// </summary>
        [DispId(0x60030126), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool EliminaOperazioniContatto([In, Out, MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);
        /// <summary>
        /// Read-write property holding a clsDB. Several methods also take a clsDB as an argument,
        /// separately from this property.
        /// </summary>
        [DispId(0x40030136)]
        clsDB oDB { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x40030136), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [DispId(0x40030136)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// IDSelezionati is a by-reference BSTR. IdContesto is a schContesti passed by reference.
        /// oRSloc is an interface passed by reference.
        /// </summary>
        [DispId(0x60030127), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void InsVeloceCampiAggiuntiviMultipli([In, Out, MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In, Out] ref schContesti IdContesto, [In, Out, MarshalAs(UnmanagedType.Interface)] ref clsDBrs oRSloc);
        /// <summary>
        /// Collection comes from the imported VBA namespace. It is passed by reference together
        /// with the database and CGestNotai objects.
        /// </summary>
        [DispId(0x6003013e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetSituazioneContabile([In, Out, MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In, Out, MarshalAs(UnmanagedType.Interface)] ref Collection nIDPratica);
        /// <summary>
        /// Read-write property; its getter and setter share DispId 0x4003014e.
        /// </summary>
        [DispId(0x4003014e)]
        CDichiarazione oDichSucces { [return: MarshalAs(UnmanagedType.Interface)] [DispId(0x4003014e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x4003014e)] [param: In, MarshalAs(UnmanagedType.Interface)] set; }
        /// <summary>
        /// All three arguments are by reference, including the integer idOggBene.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003013f)]
        void AggiornaDevoluzioniOggetto([In, Out, MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [In, Out, MarshalAs(UnmanagedType.Interface)] ref CDichiarazione oDichiarazione, [In, Out] ref int idOggBene);
        /// <summary>
        /// Same parameter shape as ModPratCIS2, with Titolo as an optional by-reference BSTR.
        /// </summary>
        [DispId(0x60030147), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool StampaPDFDichiarazione([In, MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [In, Optional, MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string Titolo);
        /// <summary>
        /// IDPersona, the IspezioneIpotecaria object and the PathTemporanea BSTR are all by
        /// reference, so any of them may come back changed.
        /// </summary>
        [DispId(0x60030159), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool AttivaImportIspezioni([In, Out] ref int IDPersona, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IspezioneIpotecaria IspezioneIpo, [In, Out, MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
    }
}
