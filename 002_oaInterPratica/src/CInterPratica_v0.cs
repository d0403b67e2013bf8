/*
 * Declares a COM interface that has no managed implementation. Every member call goes through the
 * runtime-callable wrapper to the COM object behind it, so the GUID, member order, DispIds and
 * marshaling attributes here make up the whole contract. Callers can read or replace object-valued
 * properties and call methods that take operator, person and database objects. Results come back
 * both as return values and through by-reference arguments the component may overwrite. A failed
 * HRESULT from any member reaches the caller as a COMException, because no member sets
 * PreserveSig.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace oaInterPratica
{

	/// <summary>
	/// The Guid must equal the interface ID the component answers to in QueryInterface, or casting
	/// a wrapper to this type throws InvalidCastException. No InterfaceType attribute is given, so
	/// the interface is dual and early-bound calls go through the vtable. Inserting, removing or
	/// reordering members therefore sends calls to the wrong slot. FHidden only hides the interface
	/// from type-library browsers and does not affect calls.
	/// </summary>
	[ComImport()]
	[Guid("EF8DB66D-B41D-11D5-AA76-006097835031")]
	[TypeLibType(TypeLibTypeFlags.FHidden)]
	public interface CInterPratica_v0
	{
		/// <summary>
		/// The getter and setter share one DispId, so late-bound callers reach them as the propget
		/// and propput of a single dispatch member.
		/// </summary>
		[DispId(1073938432)]
		oaPratica.CPratica oPratica
		{
			// The returned interface pointer is wrapped in a runtime-callable wrapper of type
			// oaPratica.CPratica, and the cast fails if the object does not support that
			// interface.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938432)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			// The setter is In-only, so the component receives the caller's reference and nothing
			// is written back.
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938432)]
			[param: MarshalAs(UnmanagedType.Interface)]
			[param: In()]
			set;
		}

		/// <summary>
		/// CurAssociazione is optional with a default of 0, and C# lets COM callers omit ref here.
		/// An omitted argument sends 0 and throws away anything the component writes back. To read
		/// the value, pass a variable: with int a = 0, calling with ref a leaves in a whatever the
		/// component stored.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809344)]
		int NuovoRepVeic([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// The bool result uses the default COM marshaling, VARIANT_BOOL, so any nonzero
		/// VARIANT_BOOL from the component arrives as true.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809345)]
		bool ModRepVeic([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
			[In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// Same parameter shape as NuovoRepVeic: CurNotaio and oGestNotai are required, oPersone is
		/// optional, and CurAssociazione is written back.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809346)]
		int NuovoRepVidimaz([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Mirrors ModRepVeic, taking only the operator and optional person objects.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809347)]
		bool ModRepVidimaz([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
			[In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// ParentForm is marshaled as an IDispatch pointer, so the component sees it only through
		/// late binding. Any object passed must be reachable as IDispatch, or marshaling fails
		/// before the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809348)]
		int NuovaPratica([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm,
			[In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Unlike NuovaPratica, this method takes no CurNotaio or CurAssociazione, only the parent
		/// object and the operators object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809349)]
		int NuovaPraticaDaContatto([In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm,
			[In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);

		/// <summary>
		/// bDaContatto is optional but has no DefaultParameterValue, unlike CurAssociazione. A
		/// caller that wants its written-back value must pass a variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809350)]
		int NuovaPraticaInterna([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm,
			[In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione,
			[In()] [Out()] [Optional()] ref bool bDaContatto);

		/// <summary>
		/// oOperatori is a ref interface marked In and Out, so the component may hand back a
		/// different object. After the call, the caller's variable can point elsewhere, and other
		/// references held to the old object are not updated.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809351)]
		int ModPratica([In()] int CurNotaio, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori
			oOperatori, [In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809352)]
		int NuovoContatto([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.IDispatch)] object ParentForm,
			[In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Same signature as ModPratica, including the write-back of both oOperatori and
		/// CurAssociazione.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809353)]
		int ModContatto([In()] int CurNotaio, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori
			oOperatori, [In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// oGestNotai is passed by reference and may be replaced. myIDPratica is an optional
		/// In-only int, so nothing is returned through it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809354)]
		int RepertorioDaPrat([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai,
			[In()] [Optional()] int myIDPratica, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone);

		/// <summary>
		/// Differs from the NuovoRepVeic family in that oGestNotai is ref here and can come back
		/// changed.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809356)]
		int NuovoRepertorio([In()] int CurNotaio, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref
			WNOperatori.CGestNotai oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone, [In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// myIDPratica is required here and comes first, while in RepertorioDaPrat it is optional
		/// and comes after oGestNotai.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809357)]
		int ModRepertorio([In()] int myIDPratica, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref
			WNOperatori.CGestNotai oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone);

		/// <summary>
		/// Takes and returns nothing, so its only observable outcome to the caller is success or a
		/// thrown COMException.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809363)]
		void Termina();

		/// <summary>
		/// Only oGestNotai is written back; oPersone is optional and In-only.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809364)]
		int DuplicaRepertorio([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// bInser comes first and travels both ways, so its value after the call may differ from
		/// the one passed in. The caller must supply a variable, because it is not optional.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809365)]
		bool InsModPrestazioneFuoriRep([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// myFaiCalcoloOnorario is a required in/out bool placed before the optional myIDPratica.
		/// Positional callers must supply it before they can pass an ID.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809366)]
		int RepertorioDaPratEsec([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai
			oGestNotai, [In()] [Out()] ref bool myFaiCalcoloOnorario, [In()] [Optional()] int myIDPratica,
			[In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809368)]
		int NuovaPratCIS([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// The result is a VARIANT_BOOL, like the other Mod methods that return bool rather than
		/// int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809369)]
		bool ModPratCIS([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone);

		/// <summary>
		/// Shares the signature of InsModPrestazioneFuoriRep, with the same in/out bInser and
		/// CurAssociazione.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809375)]
		bool InsModPraticaCIS([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Adds an optional in/out BSTR Titolo to the ModPratCIS signature. The string crosses as a
		/// BSTR in both directions, so the caller's string variable may be replaced by the
		/// component's value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809377)]
		bool ModPratCIS2([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Extends InsModPraticaCIS with the same optional in/out Titolo as ModPratCIS2.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809383)]
		bool InsModPraticaCIS2([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione, [In()] [Out()] [Optional()]
			[DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Here oPersone is required and passed by reference, unlike the optional In-only oPersone
		/// of most other methods.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809390)]
		void StampaProspettoCis([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone
			oPersone);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809391)]
		int RepertorioDaPratAutentica([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] int myIDPratica, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone);

		/// <summary>
		/// Takes an oaPratica.CPratica by reference in addition to the oPratica property. The
		/// component may replace the caller's variable independently of what the property returns.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809394)]
		int RepertorioPerAutenica([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai
			oGestNotai, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica
			oPratica, [In()] [Optional()] int myIDPratica, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809403)]
		bool ImportaPratica([In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Only outChangeDataStipula among the trailing flags is required. outReperoriato,
		/// outCambioDir, outOldDir and outNewDir are optional, and any that are omitted have their
		/// written-back values discarded. myHwnd is a by-reference int, so a window handle passed
		/// here must fit in 32 bits.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809406)]
		int pre_ModRep_RepDaPrat([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica
			myPrat, [In()] [Out()] ref int myHwnd, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai
			myGestNotai, [In()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In()] [Out()]
			ref bool outChangeDataStipula, [In()] [Out()] [Optional()] ref bool outReperoriato, [In()] [Out()]
			[Optional()] ref bool outCambioDir, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref
			string outOldDir, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string outNewDir);

		/// <summary>
		/// Both the CPratica and the operators object may be replaced by the component.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809411)]
		int InsModVisDocumenti([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica
			myPratica, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);

		/// <summary>
		/// Both the database object and myID are in/out, so the caller's ID variable may change
		/// after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809424)]
		bool Elimina2([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In()] [Out()] ref int myID);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809438)]
		bool InviaEmail([In()] [Out()] ref bool bCambiatoResponsabile);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809443)]
		bool ModPratCIS3([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone
			oPersone, [In()] [Out()] [Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809450)]
		bool InsModPraticaCIS3([In()] [Out()] ref bool bInser, [In()] int CurNotaio, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai, [In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone,
			[In()] [Out()] [Optional()] [DefaultParameterValue(0)] ref int CurAssociazione, [In()] [Out()] [Optional()]
			[DefaultParameterValue("")] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809470)]
		void RefreshDocCis();

		/// <summary>
		/// CParamImpVisura is resolved within this namespace and passed by reference, so settings
		/// the component writes into or replaces in it are visible afterwards.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809490)]
		bool AttivaImportVisure([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809506)]
		bool ModNotaioAssoc([In()] [Out()] ref int myIDPratica, [In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai
			oGestNotai);

		/// <summary>
		/// The attribute order on the setter differs from oPratica's, but attribute order has no
		/// effect on marshaling.
		/// </summary>
		[DispId(1073938609)]
		OADichSuccessione.CAllegatiAG oAllegatiAG
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938609)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938609)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// Takes the same CParamImpVisura type as AttivaImportVisure, so one parameter object type
		/// serves both imports.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809529)]
		bool AttivaImportPlanimetrie([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura
			oPraramImpVisura);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809545)]
		int DuplicaPratica([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809569)]
		bool CompilaFirmatari([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);

		/// <summary>
		/// All four strings are required in/out BSTRs. The caller must pass variables, and each may
		/// hold a different value after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809592)]
		bool AvviaOnLineVisPlanimetriche([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML,
			[In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref
			string sCodiceInvio, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);

		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809615)]
		bool AvviaSiar([In()] [Out()] ref int IDNotaio);

		/// <summary>
		/// Pratica is typed as OADaImplementare.IPratica rather than oaPratica.CPratica, so the
		/// object passed must support that interface.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809638)]
		bool EliminaOperazioniContatto([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB
			oDB, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);

		/// <summary>
		/// Exposed alongside methods that take an OAado.clsDB argument directly. Setting this
		/// property does not change the objects passed to those methods.
		/// </summary>
		[DispId(1073938742)]
		OAado.clsDB oDB
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938742)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938742)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// IdContesto is passed by reference without a MarshalAs attribute, so the default
		/// marshaling for OASchede.schContesti applies in both directions.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809639)]
		void InsVeloceCampiAggiuntiviMultipli([In()] [Out()] [MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati,
			[In()] [Out()] ref OASchede.schContesti IdContesto, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref
			OAado.clsDBrs oRSloc);

		/// <summary>
		/// nIDPratica is a VBA.Collection passed by reference, so the component may return a
		/// different collection object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809662)]
		bool SetSituazioneContabile([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB,
			[In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In()]
			[Out()] [MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);

		[DispId(1073938766)]
		OADichSuccessione.CDichiarazione oDichSucces
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938766)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1073938766)]
			[param: In()]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// idOggBene is in/out, alongside the by-reference CPratica and CDichiarazione, all of
		/// which may change.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809663)]
		void AggiornaDevoluzioniOggetto([In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica
			oPratica, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione
			oDichiarazione, [In()] [Out()] ref int idOggBene);

		/// <summary>
		/// Has the same parameter shape as ModPratCIS2 and ModPratCIS3, including the optional
		/// in/out Titolo.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809671)]
		bool StampaPDFDichiarazione([In()] [MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai,
			[In()] [Optional()] [MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In()] [Out()]
			[Optional()] [MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// PathTemporanea is an in/out BSTR, and IDPersona is a by-reference int that the component
		/// may overwrite.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809689)]
		bool AttivaImportIspezioni([In()] [Out()] ref int IDPersona, [In()] [Out()] [MarshalAs(UnmanagedType.Interface)] ref
			WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In()] [Out()] [MarshalAs(UnmanagedType.BStr)]
			ref string PathTemporanea);
	}

}
