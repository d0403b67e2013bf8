/*
 * Declares managed bindings for COM objects so that C# code can create and call them; none of the
 * methods here has a managed body, and the runtime forwards every call to the underlying COM
 * implementation. Two classes, CParamImpVisuraClass and CVisGestLVClass, each have a hidden
 * interface that repeats their methods under the same dispatch ids, so late-bound callers reach
 * the same COM member by either route. Values passed through the set_ methods are held by the COM
 * object, not in managed fields, and are read back with the matching get_ method. The two enums
 * carry integer codes that cross the COM boundary unchanged.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace oaInterPratica
{
	/// <summary>
	/// ComImport with this Guid makes `new CParamImpVisuraClass()` create the COM object registered
	/// under that class id. If that class is not registered on the machine, creation throws a
	/// COMException. ClassInterfaceType.None means no extra class interface is produced, so callers
	/// reach the members only through the interfaces listed on the class.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("5446CF1F-5C47-11DF-B616-000C29FFA556")]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	[global::System.Runtime.InteropServices.TypeLibType(TypeLibTypeFlags.FCanCreate)]
	[global::System.Runtime.InteropServices.ComImport]
	public class CParamImpVisuraClass : _CParamImpVisura, CParamImpVisura
	{
		/// <summary>
		/// Clear has no managed body: InternalCall with MethodCodeType.Runtime tells the runtime to
		/// route the call into the COM object. It takes and returns nothing, so what it resets is
		/// decided entirely by the COM implementation.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809344)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void Clear();

		/// <summary>
		/// The setter takes its value by reference and marshals it in both directions. A variable
		/// rather than a literal must be passed, and the COM side may write a different value back
		/// into it. It shares its dispatch id with get_eRichiestaVisuraPlanimetrica, which is how
		/// late-bound callers see the pair as one property. The enum crosses as its underlying int.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_eRichiestaVisuraPlanimetrica([In][Out] ref EnumRichiestaVisuraPlanimetrica p0);

		/// <summary>
		/// The integer returned by the COM object is cast to the enum without any range check. A
		/// code outside 0 to 6, for example 9, therefore comes back as an unnamed enum value rather
		/// than as an error.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern EnumRichiestaVisuraPlanimetrica get_eRichiestaVisuraPlanimetrica();

		/// <summary>
		/// The string is marshalled as a BSTR in both directions, so the variable passed may hold
		/// different text on return. It shares its dispatch id with
		/// get_sNomefileXMLCompletoDaModif, forming one late-bound property.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_sNomefileXMLCompletoDaModif([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		/// <summary>
		/// The marshaller copies the returned BSTR into a managed string and frees the native copy.
		/// A null BSTR comes back as null, so callers must handle a null result as well as an empty
		/// one.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string get_sNomefileXMLCompletoDaModif();
	}
}
namespace oaInterPratica
{
	/// <summary>
	/// FHidden keeps this interface out of type library browsers. With ComImport and no
	/// InterfaceType attribute, the runtime treats the interface as dual and early-bound calls go
	/// through its vtable. Member order here must therefore match the COM layout, and reordering or
	/// inserting members would send calls to the wrong slot.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("5446CF1E-5C47-11DF-B616-000C29FFA556")]
	[global::System.Runtime.InteropServices.TypeLibType(TypeLibTypeFlags.FHidden)]
	[global::System.Runtime.InteropServices.ComImport]
	public interface CParamImpVisura___v0
	{
		/// <summary>
		/// lHwnd is a plain 32-bit int property. Unlike the set_ methods, its setter passes the
		/// value by value with [In], so nothing is written back to the caller.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1073938432)]
		int lHwnd
		{
			[global::System.Runtime.InteropServices.DispId(1073938432)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In]
			set;
			[global::System.Runtime.InteropServices.DispId(1073938432)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Assigning oPratica hands the COM object an interface pointer for the given CPratica. The
		/// getter wraps whatever interface pointer the COM side returns, which may be null.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1073938433)]
		oaPratica.CPratica oPratica
		{
			[global::System.Runtime.InteropServices.DispId(1073938433)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
			[global::System.Runtime.InteropServices.DispId(1073938433)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// oPersone is marshalled in the same way as oPratica, as an interface pointer for a
		/// WNPersone.clsPersone object in both directions.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1073938434)]
		WNPersone.clsPersone oPersone
		{
			[global::System.Runtime.InteropServices.DispId(1073938434)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Interface)]
			set;
			[global::System.Runtime.InteropServices.DispId(1073938434)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// Under the default rule for COM interface members, the bool is marshalled as a
		/// VARIANT_BOOL. True therefore arrives on the COM side as -1 and false as 0, and any
		/// nonzero value read back becomes true.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1073938435)]
		bool IsGestDocConfigurata
		{
			[global::System.Runtime.InteropServices.DispId(1073938435)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			[param: In]
			set;
			[global::System.Runtime.InteropServices.DispId(1073938435)]
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
			get;
		}

		/// <summary>
		/// Clear carries the same dispatch id as CParamImpVisuraClass.Clear, so late-bound calls
		/// reach the same COM method by either route.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809344)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void Clear();

		/// <summary>
		/// This is the same by-reference setter as on the class: pass a variable, and expect that
		/// it may be rewritten when the call returns.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_eRichiestaVisuraPlanimetrica([In][Out] ref EnumRichiestaVisuraPlanimetrica p0);

		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		EnumRichiestaVisuraPlanimetrica get_eRichiestaVisuraPlanimetrica();

		/// <summary>
		/// Each get_ and set_ pair keeps its declared position because this interface is bound
		/// through its vtable.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_sNomefileXMLCompletoDaModif([In][Out][MarshalAs(UnmanagedType.BStr)] ref string p0);

		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[return: MarshalAs(UnmanagedType.BStr)]
		string get_sNomefileXMLCompletoDaModif();
	}
}
namespace oaInterPratica
{
	/// <summary>
	/// ComSourceInterfaces names __CVisGestLV as the outgoing event interface, with the null
	/// terminators the attribute's list format requires. The runtime uses this interface to connect
	/// the four events declared below to the COM object. Creation through `new` follows the same
	/// class-id rule as CParamImpVisuraClass.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("89D250F0-B66C-11D5-AA77-006097835031")]
	[global::System.Runtime.InteropServices.ComSourceInterfaces("oaInterPratica.__CVisGestLV\x0\0")]
	[global::System.Runtime.InteropServices.ClassInterface(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
	[global::System.Runtime.InteropServices.ComImport]
	public class CVisGestLVClass : _CVisGestLV, CVisGestLV, __CVisGestLV_Event
	{
		/// <summary>
		/// ChangeNroOrdine, ChangeOnlyLview, itemCollegato, AddWithKey and NroOrdineInOggetto are
		/// bool values held by the COM object. Each setter takes ref bool, marshalled as
		/// VARIANT_BOOL, so a variable must be passed and may be rewritten on return.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027076)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_ChangeNroOrdine([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027076)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern bool get_ChangeNroOrdine();

		/// <summary>
		/// ColonnaNroOrdine is a 32-bit int on both sides. Managed code makes no check on it, so
		/// any int, including a negative one, reaches the COM object as it is.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027075)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_ColonnaNroOrdine([In][Out] ref int p0);

		[global::System.Runtime.InteropServices.DispId(1745027075)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern int get_ColonnaNroOrdine();

		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_ChangeOnlyLview([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern bool get_ChangeOnlyLview();

		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_itemCollegato([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern bool get_itemCollegato();

		[global::System.Runtime.InteropServices.DispId(1745027072)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_AddWithKey([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027072)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern bool get_AddWithKey();

		/// <summary>
		/// All four arguments are marshalled as IDispatch pointers in and out. Each must be an
		/// object that can be handed out through IDispatch, and the variables may refer to
		/// different objects after the call. What the COM side does with them is decided by its
		/// implementation.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809349)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void initControlAndGet([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object myCol, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object myLview, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object hookedCmdFrecciaSu, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object hookedCmdFrecciaGiu);

		/// <summary>
		/// AbilitaFrecce and DisabilitaFrecce take no arguments and return nothing. Their whole
		/// effect lies inside the COM implementation.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809352)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void AbilitaFrecce();

		[global::System.Runtime.InteropServices.DispId(1610809353)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void DisabilitaFrecce();

		/// <summary>
		/// NroOrdineInOggetto follows the same by-reference bool pattern as the other flags, with
		/// its own dispatch id shared by its getter and setter.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1745027083)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern void set_NroOrdineInOggetto([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027083)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern bool get_NroOrdineInOggetto();

		/// <summary>
		/// The add and remove accessors of these events are extern and supplied by the runtime.
		/// Attaching a handler connects a sink to the COM object through __CVisGestLV, and that
		/// handler stays attached until it is removed. Handler signatures come from the delegate
		/// types, not from this class.
		/// </summary>
		[method: global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern event __CVisGestLV_SpostaSuEventHandler SpostaSu;
		[method: global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern event __CVisGestLV_SpostaGiuEventHandler SpostaGiu;
		/// <summary>
		/// CanSpostaSu and CanSpostaGiu are wired in the same way as SpostaSu and SpostaGiu, each
		/// through its own delegate type.
		/// </summary>
		[method: global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern event __CVisGestLV_CanSpostaSuEventHandler CanSpostaSu;
		[method: global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall, MethodCodeType = global::System.Runtime.CompilerServices.MethodCodeType.Runtime)]
		public virtual extern event __CVisGestLV_CanSpostaGiuEventHandler CanSpostaGiu;
	}
}
namespace oaInterPratica
{
	/// <summary>
	/// This interface repeats every non-event member of CVisGestLVClass under identical dispatch
	/// ids. Because it is ComImport with no InterfaceType attribute, it is bound through its
	/// vtable, so its member order must stay as declared.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("89D250EF-B66C-11D5-AA77-006097835031")]
	[global::System.Runtime.InteropServices.TypeLibType((short)0x0010)]
	[global::System.Runtime.InteropServices.ComImport]
	public interface CVisGestLV___v0
	{
		[global::System.Runtime.InteropServices.DispId(1745027076)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_ChangeNroOrdine([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027076)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool get_ChangeNroOrdine();

		[global::System.Runtime.InteropServices.DispId(1745027075)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_ColonnaNroOrdine([In][Out] ref int p0);

		[global::System.Runtime.InteropServices.DispId(1745027075)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		int get_ColonnaNroOrdine();

		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_ChangeOnlyLview([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027074)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool get_ChangeOnlyLview();

		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_itemCollegato([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027073)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool get_itemCollegato();

		[global::System.Runtime.InteropServices.DispId(1745027072)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_AddWithKey([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027072)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool get_AddWithKey();

		/// <summary>
		/// As on the class, the four IDispatch arguments travel in both directions and may be
		/// replaced by the COM side.
		/// </summary>
		[global::System.Runtime.InteropServices.DispId(1610809349)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void initControlAndGet([In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object myCol, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object myLview, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object hookedCmdFrecciaSu, [In][Out][MarshalAs(UnmanagedType.IDispatch)] ref object hookedCmdFrecciaGiu);

		[global::System.Runtime.InteropServices.DispId(1610809352)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void AbilitaFrecce();

		[global::System.Runtime.InteropServices.DispId(1610809353)]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void DisabilitaFrecce();

		[global::System.Runtime.InteropServices.DispId(1745027083)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		void set_NroOrdineInOggetto([In][Out] ref bool p0);

		[global::System.Runtime.InteropServices.DispId(1745027083)]
		[global::System.Runtime.CompilerServices.SpecialName]
		[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		bool get_NroOrdineInOggetto();
	}
}
namespace oaInterPratica
{
	/// <summary>
	/// Values cross COM as their integer codes. Zero is also the default for this type, so an
	/// unassigned field of this enum reads as enRDD_Repertorio.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("B8624471-AA0C-11DB-B32B-000C29481134")]
	public enum EnumRepertDaDove
	{
		enRDD_Repertorio = 0,
		enRDD_DaPraticaAperta = 1
	}
}
namespace oaInterPratica
{
	/// <summary>
	/// These codes are what get_ and set_eRichiestaVisuraPlanimetrica exchange with the COM object.
	/// The numbers must match the COM side exactly, so existing members must not be renumbered.
	/// </summary>
	[global::System.Runtime.InteropServices.Guid("BEE16A6B-B9E8-11E0-B6C1-000C29FFA556")]
	public enum EnumRichiestaVisuraPlanimetrica
	{
		/// <summary>
		/// Zero is the default value of the enum, so a field of this type that is never assigned
		/// holds eNessuna.
		/// </summary>
		eNessuna = 0,
		eNuovaRichiestaPlanDaPratica = 1,
		eNuovaRichiestaPlanOnLine = 2,
		eFirmaRichiestaPlanimetria = 3,
		eInvioRichiestaPlanimetria = 4,
		eModificaRichiestaPlanimetria = 5,
		eVisualizzaRichiestaPlanimetria = 6
	}
}
