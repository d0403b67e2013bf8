/*
 * Declares a COM-imported interface that lets managed code call members of an existing COM object.
 * None of its members has a managed body: each is marked InternalCall with runtime code, so the
 * runtime forwards every call to the COM object behind a runtime-callable wrapper. A caller gets
 * the interface by casting a COM object obtained elsewhere, and that cast succeeds only if the
 * object answers QueryInterface for the Guid declared here. No member uses PreserveSig, so each
 * non-void return type is the COM method's retval, and a failing HRESULT arrives as an exception
 * rather than as a returned code. Four read/write properties hold COM object references, and many
 * methods take further COM objects or values by reference, so the callee can hand back different
 * values or objects.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace oaInterPratica
{
	/// <summary>
	/// The Guid must equal the interface id the COM server exposes. With no InterfaceType attribute
	/// the interface is treated as dual, and each member's vtable slot follows declaration order,
	/// not DispId. Reordering, inserting or removing a member, or swapping a get and set, shifts
	/// every later slot, so calls would reach the wrong COM method. For example, oDB (0x40030136)
	/// is declared before InsVeloceCampiAggiuntiviMultipli (0x60030127), which has a lower DispId,
	/// and that order must stay.
	/// </summary>
	[Guid("A13B87B4-E4F4-11E0-B6C2-000C29FFA556")]
	[ComImport]
	[TypeLibType((short)0x10)]
	public interface CInterPratica___v21
	{
		/// <summary>
		/// Both accessors carry the property's DispId for late-bound access. For vtable calls they
		/// take two consecutive slots here, get first, then set.
		/// </summary>
		[DispId(0x40030000)]
		oaPratica.CPratica oPratica
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x40030000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			// The setter receives the new reference as an input-only interface pointer.
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x40030000)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// CurAssociazione is an optional in/out int with a declared default of 0. A C# caller may
		/// omit it, in which case 0 is sent and whatever the callee writes back is lost, or it may
		/// pass a variable to read the written value. On ComImport interfaces C# also accepts ref
		/// arguments without the ref keyword, through a hidden temporary whose result is discarded.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030000)]
		int NuovoRepVeic([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// The bool result is marshaled as a COM VARIANT_BOOL. oPersone is optional with no
		/// declared default, so omitting it in C# sends null.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030001)]
		bool ModRepVeic([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// Has the same parameter layout as NuovoRepVeic; at run time the two are told apart only
		/// by slot and DispId.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030002)]
		int NuovoRepVidimaz([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030003)]
		bool ModRepVidimaz([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// ParentForm is sent as an IDispatch pointer, so the callee can reach it only through
		/// late-bound calls. oOperatori is input-only here, unlike in ModPratica and ModContatto,
		/// where it is passed by reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030004)]
		int NuovaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Takes neither CurNotaio nor CurAssociazione, only the two objects.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030005)]
		int NuovaPraticaDaContatto([In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);

		/// <summary>
		/// bDaContatto is an optional ref bool with no declared default, so a C# caller that omits
		/// it sends false and drops the returned value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030006)]
		int NuovaPraticaInterna([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional] ref bool bDaContatto);

		/// <summary>
		/// oOperatori is passed by reference, so after the call the caller's variable may refer to
		/// a different object than the one passed in. Code that kept the old reference elsewhere
		/// should re-read the variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030007)]
		int ModPratica([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030008)]
		int NuovoContatto([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030009)]
		int ModContatto([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// myIDPratica is optional and passed by value with no declared default, so omitting it
		/// sends 0. For example, RepertorioDaPrat(ref g) sends g, 0 and null.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003000A)]
		int RepertorioDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003000C)]
		int NuovoRepertorio([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Here myIDPratica is the first and a required parameter, in contrast with
		/// RepertorioDaPrat.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003000D)]
		int ModRepertorio([In] int myIDPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// Takes and returns nothing; any failure the COM side reports is raised as an exception.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030013)]
		void Termina();

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030014)]
		int DuplicaRepertorio([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// bInser comes first and is in/out, so the callee both reads it and may overwrite it. The
		/// bool result is a separate value.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030015)]
		bool InsModPrestazioneFuoriRep([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// myFaiCalcoloOnorario is a required ref bool placed before the optional myIDPratica.
		/// Positional callers must therefore always supply a variable for it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030016)]
		int RepertorioDaPratEsec([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out] ref bool myFaiCalcoloOnorario, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030018)]
		int NuovaPratCIS([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030019)]
		bool ModPratCIS([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// Shares the parameter layout of InsModPrestazioneFuoriRep.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003001F)]
		bool InsModPraticaCIS([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Titolo is an optional ref string marshaled as a BSTR with no declared default, so
		/// omitting it in C# sends null.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030021)]
		bool ModPratCIS2([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Unlike ModPratCIS2 and ModPratCIS3, this method declares an explicit default for Titolo.
		/// Omitting Titolo therefore sends that declared value here, but the string type's default,
		/// null, there.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030027)]
		bool InsModPraticaCIS2([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// The only argument, oPersone, is required here and passed by reference, unlike the
		/// optional input-only oPersone of most other methods.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003002E)]
		void StampaProspettoCis([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003002F)]
		int RepertorioDaPratAutentica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		/// <summary>
		/// Receives a CPratica by reference in addition to the oPratica property, so the callee may
		/// replace the caller's variable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030032)]
		int RepertorioPerAutenica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003003B)]
		bool ImportaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

		/// <summary>
		/// Every parameter prefixed "out" is [In][Out] ref, not a C# out parameter. The caller must
		/// therefore initialise each one, and its starting value reaches the callee.
		/// outChangeDataStipula is required. The four after it are optional, and when they are
		/// omitted their returned values are discarded. myHwnd travels as a 32-bit int by
		/// reference.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003003E)]
		int pre_ModRep_RepDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [In][Out] ref int myHwnd, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [In][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In][Out] ref bool outChangeDataStipula, [In][Out][Optional] ref bool outReperoriato, [In][Out][Optional] ref bool outCambioDir, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string outNewDir);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030043)]
		int InsModVisDocumenti([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);

		/// <summary>
		/// myID is by reference, so the callee may change the caller's variable. myODB may likewise
		/// come back as a different object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030050)]
		bool Elimina2([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In][Out] ref int myID);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003005E)]
		bool InviaEmail([In][Out] ref bool bCambiatoResponsabile);

		/// <summary>
		/// Its signature is identical to ModPratCIS2; only the slot and DispId distinguish the two.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030063)]
		bool ModPratCIS3([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// Has the same layout and Titolo default as InsModPraticaCIS2.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003006A)]
		bool InsModPraticaCIS3([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003007E)]
		void RefreshDocCis();

		/// <summary>
		/// Shares its signature with AttivaImportPlanimetrie. Both take a CParamImpVisura by
		/// reference, so the callee may replace the object the caller holds.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030092)]
		bool AttivaImportVisure([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

		/// <summary>
		/// myIDPratica is passed by reference and placed first, so the callee may overwrite it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x600300A2)]
		bool ModNotaioAssoc([In][Out] ref int myIDPratica, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);

		/// <summary>
		/// This property is declared between methods, so its get and set occupy the two slots at
		/// this point in the order.
		/// </summary>
		[DispId(0x400300B1)]
		OADichSuccessione.CAllegatiAG oAllegatiAG
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x400300B1)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x400300B1)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x600300B9)]
		bool AttivaImportPlanimetrie([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x600300C9)]
		int DuplicaPratica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x600300E1)]
		bool CompilaFirmatari([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);

		/// <summary>
		/// All four strings are required in/out BSTRs, and the callee may replace any of them.
		/// Callers should read all four back after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x600300F8)]
		bool AvviaOnLineVisPlanimetriche([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);

		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003010F)]
		bool AvviaSiar([In][Out] ref int IDNotaio);

		/// <summary>
		/// Both the database object and the IPratica are passed by reference and may come back
		/// replaced.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030126)]
		bool EliminaOperazioniContatto([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);

		/// <summary>
		/// Holds a clsDB reference of the same type that SetSituazioneContabile and
		/// EliminaOperazioniContatto take as parameters. Those methods receive it separately, not
		/// through this property.
		/// </summary>
		[DispId(0x40030136)]
		OAado.clsDB oDB
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x40030136)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x40030136)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// IDSelezionati is a BSTR passed by reference. IdContesto and oRSloc are also in/out, so
		/// all three may be changed on return.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030127)]
		void InsVeloceCampiAggiuntiviMultipli([In][Out][MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In][Out] ref OASchede.schContesti IdContesto, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);

		/// <summary>
		/// nIDPratica is a VBA.Collection passed as an interface by reference, not an int. The
		/// callee may therefore return a different collection.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003013E)]
		bool SetSituazioneContabile([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);

		/// <summary>
		/// Its accessors occupy two slots at this position, ahead of AggiornaDevoluzioniOggetto,
		/// although that method has a lower DispId.
		/// </summary>
		[DispId(0x4003014E)]
		OADichSuccessione.CDichiarazione oDichSucces
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x4003014E)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
			[DispId(0x4003014E)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
		}

		/// <summary>
		/// Takes a CPratica and a CDichiarazione by reference, the same types as the oPratica and
		/// oDichSucces properties, and idOggBene as an in/out int.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x6003013F)]
		void AggiornaDevoluzioniOggetto([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [In][Out] ref int idOggBene);

		/// <summary>
		/// Has the same parameter layout as ModPratCIS2, including the optional BSTR Titolo with no
		/// declared default.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030146)]
		bool StampaPDFDichiarazione([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

		/// <summary>
		/// All three parameters are required and in/out. The callee may change the person id,
		/// replace the IspezioneIpotecaria object or rewrite the path string.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
		[DispId(0x60030158)]
		bool AttivaImportIspezioni([In][Out] ref int IDPersona, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);
	}
}
