/*
 * Declares a hidden COM interface that managed code uses to call into an external component. It
 * exposes object-valued properties and a set of methods that take objects such as CGestNotai,
 * clsPersone, clsOperatori and clsDB. Every member is an InternalCall stub, so no managed code
 * runs. The runtime forwards each call to the COM object and marshals interface arguments as
 * interface pointers and strings as BSTRs. Results, and any ref arguments the component changes,
 * are copied back to the caller.
 */
using System;
using System.Diagnostics.CodeAnalysis;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using OAado;
using OADaImplementare;
using OADichSuccessione;
using OASchede;
using oaPratica;
using VBA;
using WKSNIspezioneIpotecaria;
using WNOperatori;
using WNPersone;

namespace oaInterPratica
{
	/// <summary>
	/// ComImport with this Guid means the runtime generates no implementation; it only casts a COM
	/// object to this interface ID. There is no InterfaceType attribute, so the interface is
	/// treated as dual, and member declaration order must match the COM vtable order. Inserting,
	/// removing or reordering members shifts the slots, and calls would then reach the wrong entry.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[Guid("E5377C39-BB8C-11D7-AF0E-005056400E6D")]
	[ComImport]
	public interface CInterPratica___v4
	{
		/// <summary>
		/// The getter and setter share one DispId, as a COM property pair does. Both marshal the
		/// CPratica as an interface pointer, so the caller and the component work with the same COM
		/// object.
		/// </summary>
		[DispId(1073938432)]
		CPratica oPratica { [DispId(1073938432)] [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1073938432)] [param: In][param: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

		/// <summary>
		/// CurNotaio goes in by value. CurAssociazione is an in/out ref with a default of 0, so a
		/// caller that omits it passes 0, and any value the component writes back lands in the
		/// caller's variable. oPersone may be omitted.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809344)]
		int NuovoRepVeic([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Takes no CurNotaio and returns a bool instead of an int. Both objects are passed in
		/// only, so the caller's references cannot be replaced.
		/// </summary>
		[DispId(1610809345)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ModRepVeic([In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// Has the same parameter shape as NuovoRepVeic, so the same rules apply to the optional
		/// oPersone and the in/out CurAssociazione.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		int NuovoRepVidimaz([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Mirrors ModRepVeic: both objects are passed in only and the result is a bool.
		/// </summary>
		[DispId(1610809347)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ModRepVidimaz([In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// ParentForm is typed object but is handed over as an IDispatch pointer, not as a variant.
		/// The operator object goes in only, while CurAssociazione can be changed and copied back.
		/// </summary>
		[DispId(1610809348)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int NuovaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Takes neither CurNotaio nor CurAssociazione; only the IDispatch parent and the operator
		/// object are passed.
		/// </summary>
		[DispId(1610809349)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int NuovaPraticaDaContatto([In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori);

		/// <summary>
		/// Adds bDaContatto after CurAssociazione. Both are ref parameters, so the component can
		/// change either one and the caller sees the new values.
		/// </summary>
		[DispId(1610809350)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int NuovaPraticaInterna([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione, [Optional][In][Out] ref bool bDaContatto);

		/// <summary>
		/// oOperatori is passed by ref as an interface, so the component may return a different
		/// object and overwrite the caller's variable. Callers that keep the old reference should
		/// read it again after the call.
		/// </summary>
		[DispId(1610809351)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ModPratica([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Takes the same arguments as NuovaPratica, including the IDispatch parent and the
		/// optional in/out CurAssociazione.
		/// </summary>
		[DispId(1610809352)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int NuovoContatto([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] clsOperatori oOperatori, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Mirrors ModPratica: oOperatori by ref and CurAssociazione in/out.
		/// </summary>
		[DispId(1610809353)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ModContatto([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref clsOperatori oOperatori, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// oGestNotai is passed by ref, so the caller's reference can be replaced. myIDPratica and
		/// oPersone go in only and may be omitted.
		/// </summary>
		[DispId(1610809354)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int RepertorioDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional][In] int myIDPratica, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// Combines a required CurNotaio and a by-ref oGestNotai with the optional oPersone and the
		/// in/out CurAssociazione.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809356)]
		int NuovoRepertorio([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// myIDPratica is required here, unlike in RepertorioDaPrat, and oGestNotai is again passed
		/// by ref.
		/// </summary>
		[DispId(1610809357)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int ModRepertorio([In] int myIDPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// Takes and returns nothing; any effect stays inside the COM object.
		/// </summary>
		[DispId(1610809363)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void Termina();

		/// <summary>
		/// Takes no ID or CurNotaio, only the by-ref oGestNotai and the optional oPersone.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809364)]
		int DuplicaRepertorio([In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// bInser comes first and is in/out, so the component can read it and change it. The bool
		/// result is a separate value from that flag.
		/// </summary>
		[DispId(1610809365)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool InsModPrestazioneFuoriRep([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// myFaiCalcoloOnorario is a required in/out bool. It sits before myIDPratica and oPersone
		/// because optional parameters have to come last.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		int RepertorioDaPratEsec([In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In][Out] ref bool myFaiCalcoloOnorario, [Optional][In] int myIDPratica, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// Has the same parameter shape as NuovoRepVeic, and the same rules for oPersone and
		/// CurAssociazione apply.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		int NuovaPratCIS([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Both objects are passed in only, and the result is a bool.
		/// </summary>
		[DispId(1610809369)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ModPratCIS([In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// Has the same parameters as InsModPrestazioneFuoriRep, with bInser in/out and
		/// CurAssociazione defaulting to 0.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809375)]
		bool InsModPraticaCIS([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Titolo is an optional in/out BSTR, so the component can return new text in the caller's
		/// string variable.
		/// </summary>
		[DispId(1610809377)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ModPratCIS2([In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Adds an in/out Titolo, with a declared default, after the parameters of
		/// InsModPraticaCIS.
		/// </summary>
		[DispId(1610809383)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool InsModPraticaCIS2([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Returns nothing, but oPersone is passed by ref and may be replaced by the component.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void StampaProspettoCis([In][Out][MarshalAs(UnmanagedType.Interface)] ref clsPersone oPersone);

		/// <summary>
		/// Has the same parameter list as RepertorioDaPrat: a by-ref oGestNotai plus optional
		/// inputs.
		/// </summary>
		[DispId(1610809391)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		int RepertorioDaPratAutentica([In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [Optional][In] int myIDPratica, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// Passes both oGestNotai and oPratica by ref, so either of the caller's references may be
		/// replaced.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809394)]
		int RepertorioPerAutenica([In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [Optional][In] int myIDPratica, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone);

		/// <summary>
		/// Takes the same inputs as NuovoRepVeic but returns a bool instead of an int.
		/// </summary>
		[DispId(1610809403)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ImportaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione);

		/// <summary>
		/// Has the most write-back parameters of any member. myPrat, myHwnd, myGestNotai and
		/// outChangeDataStipula are in/out, and four optional ref values after myPersone can also
		/// be written by the component. Only myPersone is passed in only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		int pre_ModRep_RepDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref CPratica myPrat, [In][Out] ref int myHwnd, [In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai myGestNotai, [In][MarshalAs(UnmanagedType.Interface)] clsPersone myPersone, [In][Out] ref bool outChangeDataStipula, [Optional][In][Out] ref bool outReperoriato, [Optional][In][Out] ref bool outCambioDir, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string outNewDir);

		/// <summary>
		/// Both the CPratica and the clsOperatori are passed by ref, so either may change on
		/// return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809411)]
		int InsModVisDocumenti([In][Out][MarshalAs(UnmanagedType.Interface)] ref CPratica myPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref clsOperatori myOperatori);

		/// <summary>
		/// Takes a by-ref clsDB and a by-ref int ID and returns a bool.
		/// </summary>
		[DispId(1610809424)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool Elimina2([In][Out][MarshalAs(UnmanagedType.Interface)] ref clsDB myODB, [In][Out] ref int myID);

		/// <summary>
		/// The single argument is an in/out bool, so the component can change the caller's flag as
		/// well as returning a result.
		/// </summary>
		[DispId(1610809438)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool InviaEmail([In][Out] ref bool bCambiatoResponsabile);

		/// <summary>
		/// Has the same signature as ModPratCIS2, including the optional in/out Titolo.
		/// </summary>
		[DispId(1610809443)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ModPratCIS3([In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Has the same signature as InsModPraticaCIS2.
		/// </summary>
		[DispId(1610809450)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool InsModPraticaCIS3([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][DefaultParameterValue(0)][In][Out] ref int CurAssociazione, [Optional][DefaultParameterValue("")][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Takes and returns nothing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809470)]
		void RefreshDocCis();

		/// <summary>
		/// The parameter object is passed by ref and may be replaced on return.
		/// </summary>
		[DispId(1610809490)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool AttivaImportVisure([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

		/// <summary>
		/// myIDPratica is a by-ref int, so the component can write a different ID back to the
		/// caller.
		/// </summary>
		[DispId(1610809506)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool ModNotaioAssoc([In][Out] ref int myIDPratica, [In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai);

		/// <summary>
		/// Like oPratica, the getter and setter share a DispId and exchange an interface pointer.
		/// </summary>
		[DispId(1073938609)]
		CAllegatiAG oAllegatiAG { [DispId(1073938609)] [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1073938609)] [param: In][param: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

		/// <summary>
		/// Has the same signature as AttivaImportVisure, with the same by-ref parameter type.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809529)]
		bool AttivaImportPlanimetrie([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

		/// <summary>
		/// The only argument is the by-ref oGestNotai, and the result is an int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809545)]
		int DuplicaPratica([In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai);

		/// <summary>
		/// The CParamFirmatari object is passed by ref and may be replaced.
		/// </summary>
		[DispId(1610809569)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool CompilaFirmatari([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);

		/// <summary>
		/// All four strings are required in/out BSTRs, so the component can overwrite any of the
		/// caller's values.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809592)]
		bool AvviaOnLineVisPlanimetriche([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);

		/// <summary>
		/// IDNotaio is a by-ref int and may be changed on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809615)]
		bool AvviaSiar([In][Out] ref int IDNotaio);

		/// <summary>
		/// Takes an IPratica rather than a CPratica. Both it and the clsDB are passed by ref.
		/// </summary>
		[DispId(1610809638)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool EliminaOperazioniContatto([In][Out][MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref IPratica Pratica);

		/// <summary>
		/// A clsDB property; the getter and setter share a DispId and exchange an interface
		/// pointer.
		/// </summary>
		[DispId(1073938742)]
		clsDB oDB { [DispId(1073938742)] [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1073938742)] [param: In][param: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

		/// <summary>
		/// Returns nothing, but all three arguments, including the schContesti value and the
		/// clsDBrs, are in/out.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809639)]
		void InsVeloceCampiAggiuntiviMultipli([In][Out][MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In][Out] ref schContesti IdContesto, [In][Out][MarshalAs(UnmanagedType.Interface)] ref clsDBrs oRSloc);

		/// <summary>
		/// nIDPratica is a VBA Collection passed by ref together with the clsDB and CGestNotai.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809662)]
		bool SetSituazioneContabile([In][Out][MarshalAs(UnmanagedType.Interface)] ref clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref Collection nIDPratica);

		/// <summary>
		/// A CDichiarazione property using the same get/set pattern as the other object properties.
		/// </summary>
		[DispId(1073938766)]
		CDichiarazione oDichSucces { [DispId(1073938766)] [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] get; [DispId(1073938766)] [param: In][param: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall)] set; }

		/// <summary>
		/// Returns nothing. The CPratica, the CDichiarazione and idOggBene are all passed by ref.
		/// </summary>
		[DispId(1610809663)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		void AggiornaDevoluzioniOggetto([In][Out][MarshalAs(UnmanagedType.Interface)] ref CPratica oPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref CDichiarazione oDichiarazione, [In][Out] ref int idOggBene);

		/// <summary>
		/// Has the same signature as ModPratCIS2, with an optional in/out Titolo.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809671)]
		bool StampaPDFDichiarazione([In][MarshalAs(UnmanagedType.Interface)] CGestNotai oGestNotai, [Optional][In][MarshalAs(UnmanagedType.Interface)] clsPersone oPersone, [Optional][In][Out][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// IDPersona, the IspezioneIpotecaria object and PathTemporanea are all in/out, so the
		/// component may change any of them before returning its bool.
		/// </summary>
		[DispId(1610809689)]
		[MethodImpl(MethodImplOptions.InternalCall)]
		bool AttivaImportIspezioni([In][Out] ref int IDPersona, [In][Out][MarshalAs(UnmanagedType.Interface)] ref IspezioneIpotecaria IspezioneIpo, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
	}
}
