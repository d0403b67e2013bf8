/*
 * Exposes a COM object as a managed class: creating it starts the registered COM coclass, each
 * method call is passed by the runtime to the matching member of that object, and each event is
 * wired to the object's outgoing event interface. Each method has no managed body. Arguments are
 * marshalled as their attributes declare: interface pointers, BSTR strings, and by-reference
 * values the COM side may overwrite. The class keeps no managed state of its own; any state lives
 * in the COM object behind it.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace oaInterPratica
{
    /// <summary>
    /// Because of ComImport with this Guid, `new CInterPraticaClass()` asks COM to create the
    /// object registered under that class id; FCanCreate marks the type as creatable. With
    /// ClassInterfaceType.None, the only contract is the three implemented interfaces.
    /// ComSourceInterfaces names __CInterPratica as the event source. Its string is a
    /// null-separated list, so the trailing pair of null characters ends the list.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComSourceInterfaces("oaInterPratica.__CInterPratica\0\0")]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("EF8DB66E-B41D-11D5-AA76-006097835031")]
    [ComImport]
    public class CInterPraticaClass : _CInterPratica, CInterPratica, __CInterPratica_Event
    {
        /// <summary>
        /// Each extern method marked InternalCall/Runtime gets its body from the runtime, which
        /// forwards the call to the COM object. The DispId must equal the id the type library gives
        /// this member, because late-bound callers dispatch by that number. A failing HRESULT from
        /// the COM side reaches the caller as an exception, not as a return value. CurAssociazione
        /// is in/out with default 0: callers who omit it pass 0, and any value the COM side writes
        /// is copied back into the caller's variable.
        /// </summary>
        [DispId(1610809344)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovoRepVeic([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// Unlike NuovoRepVeic, it takes no CurNotaio or CurAssociazione and returns a bool rather
        /// than an int; oPersone may be left out.
        /// </summary>
        [DispId(1610809345)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool ModRepVeic([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Its parameter list matches NuovoRepVeic exactly, so the two differ only in DispId and in
        /// what the COM object does.
        /// </summary>
        [DispId(1610809346)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovoRepVidimaz([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool ModRepVidimaz([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// ParentForm is marshalled as an IDispatch pointer, so any object that exposes IDispatch
        /// can be passed; nothing here checks its type. This group of methods takes clsOperatori
        /// where the repertorio methods take CGestNotai.
        /// </summary>
        [DispId(1610809348)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// Only ParentForm and oOperatori are passed: there is no CurNotaio and no in/out
        /// CurAssociazione for the COM side to report back through.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovaPraticaDaContatto([In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);

        /// <summary>
        /// bDaContatto is optional and in/out, but no DefaultParameterValue is declared for it,
        /// unlike CurAssociazione, which defaults to 0.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovaPraticaInterna([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional] ref bool bDaContatto);

        /// <summary>
        /// oOperatori is passed by reference as in/out, so after the call the caller's variable may
        /// point to a different COM object than the one passed in.
        /// </summary>
        [DispId(1610809351)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int ModPratica([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809352)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovoContatto([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809353)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int ModContatto([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// myIDPratica is an optional int passed by value with no declared default; only oGestNotai
        /// comes back through the reference.
        /// </summary>
        [DispId(1610809354)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int RepertorioDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// The dispatch ids skip from 1610809354 to 1610809356, so ids are not consecutive here.
        /// Any new member needs the exact id from the type library, not the next integer.
        /// </summary>
        [DispId(1610809356)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovoRepertorio([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809357)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int ModRepertorio([In] int myIDPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// Takes no arguments and returns nothing, so the caller learns of a failure only through
        /// the exception raised for a failing HRESULT.
        /// </summary>
        [DispId(1610809363)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual void Termina();

        [DispId(1610809364)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int DuplicaRepertorio([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// bInser is an in/out flag: the caller passes a bool variable and reads it again after the
        /// call, because the COM side may change it.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool InsModPrestazioneFuoriRep([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int RepertorioDaPratEsec([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out] ref bool myFaiCalcoloOnorario, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809368)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int NuovaPratCIS([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809369)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool ModPratCIS([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809375)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool InsModPraticaCIS([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// Titolo is marshalled as a BSTR in both directions. A managed string is converted on
        /// entry, and a new managed string is built from whatever BSTR comes back.
        /// </summary>
        [DispId(1610809377)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool ModPratCIS2([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        /// <summary>
        /// Same as InsModPraticaCIS plus a trailing in/out Titolo that defaults to an empty string
        /// when omitted.
        /// </summary>
        [DispId(1610809383)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool InsModPraticaCIS2([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809390)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual void StampaProspettoCis([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);

        [DispId(1610809391)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int RepertorioDaPratAutentica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        /// <summary>
        /// The member name is used as it stands; the late-bound name and the DispId must both match
        /// the type library. Both the CGestNotai and the oaPratica.CPratica references can be
        /// replaced by the callee.
        /// </summary>
        [DispId(1610809394)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int RepertorioPerAutenica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809403)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool ImportaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        /// <summary>
        /// outChangeDataStipula is the only required in/out flag. outReperoriato, outCambioDir,
        /// outOldDir and outNewDir are optional and have no declared defaults. myPersone is input
        /// only, while myPrat, myHwnd and myGestNotai all return through their references.
        /// </summary>
        [DispId(1610809406)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int pre_ModRep_RepDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [In][Out] ref int myHwnd, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [In][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In][Out] ref bool outChangeDataStipula, [In][Out][Optional] ref bool outReperoriato, [In][Out][Optional] ref bool outCambioDir, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string outNewDir);

        [DispId(1610809411)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int InsModVisDocumenti([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);

        /// <summary>
        /// Both the OAado.clsDB reference and myID are in/out, so the caller's database object and
        /// id variable may both differ after the call.
        /// </summary>
        [DispId(1610809424)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool Elimina2([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In][Out] ref int myID);

        [DispId(1610809438)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool InviaEmail([In][Out] ref bool bCambiatoResponsabile);

        [DispId(1610809443)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool ModPratCIS3([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809450)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool InsModPraticaCIS3([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809470)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual void RefreshDocCis();

        /// <summary>
        /// CParamImpVisura is the same by-reference parameter type that AttivaImportPlanimetrie
        /// takes, so one parameter object type serves both entry points.
        /// </summary>
        [DispId(1610809490)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool AttivaImportVisure([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

        [DispId(1610809506)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool ModNotaioAssoc([In][Out] ref int myIDPratica, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);

        [DispId(1610809529)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool AttivaImportPlanimetrie([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

        [DispId(1610809545)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual int DuplicaPratica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);

        [DispId(1610809569)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool CompilaFirmatari([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);

        /// <summary>
        /// All four strings are required in/out BSTRs. Each must be passed as a variable, and each
        /// may be replaced by the COM side.
        /// </summary>
        [DispId(1610809592)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool AvviaOnLineVisPlanimetriche([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);

        [DispId(1610809615)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool AvviaSiar([In][Out] ref int IDNotaio);

        [DispId(1610809638)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool EliminaOperazioniContatto([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);

        /// <summary>
        /// IDSelezionati, IdContesto and oRSloc are all in/out, so the caller must pass variables
        /// for the selection string, the OASchede.schContesti value and the OAado.clsDBrs
        /// recordset.
        /// </summary>
        [DispId(1610809639)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual void InsVeloceCampiAggiuntiviMultipli([In][Out][MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In][Out] ref OASchede.schContesti IdContesto, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);

        /// <summary>
        /// nIDPratica is a VBA.Collection passed by reference, so the COM side receives and may
        /// replace the collection object itself rather than a managed list.
        /// </summary>
        [DispId(1610809662)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool SetSituazioneContabile([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);

        [DispId(1610809663)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual void AggiornaDevoluzioniOggetto([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [In][Out] ref int idOggBene);

        [DispId(1610809671)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool StampaPDFDichiarazione([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809689)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual bool AttivaImportIspezioni([In][Out] ref int IDPersona, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);

        /// <summary>
        /// The runtime provides the add and remove accessors. Subscribing goes through
        /// __CInterPratica_Event, which connects the handler to the COM source interface named on
        /// the class; the COM object raises the event, not managed code.
        /// </summary>
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual event __CInterPratica_PraticaInseritaEventHandler PraticaInserita;
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual event __CInterPratica_AdempimentoPRAEventHandler AdempimentoPRA;
        /// <summary>
        /// Messaggio and snSendMessage use the same event wiring as the events above; each handler
        /// delegate type fixes the arguments the COM object supplies.
        /// </summary>
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual event __CInterPratica_MessaggioEventHandler Messaggio;
        [method: MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        public extern virtual event __CInterPratica_snSendMessageEventHandler snSendMessage;
    }
}
