/*
 * Declares the .NET side of a COM component's type library so managed code can call its objects
 * and receive their events. The two interfaces prefixed with one underscore are called directly on
 * COM objects. The two prefixed with two underscores are event dispinterfaces that the COM objects
 * call back through IDispatch by DispId. Each delegate has the same parameter list as one event
 * method and is the signature a managed handler for that event must have. The enums carry fixed
 * integer values that cross the COM boundary unchanged.
 */
namespace oaInterPratica
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    ///Raccolta dei parametri di processo per l'importazione di una visura
    ///</summary>
    [ComImport()]
    [Guid("BEE16A6A-B9E8-11E0-B6C1-000C29FFA556")]
    [TypeLibType(0x10D0)]
    public interface _CParamImpVisura
    {
        
        /// <summary>
        /// The interface has no InterfaceType attribute, so the runtime treats it as dual: calls go
        /// through vtable slots in declaration order after the IDispatch methods. Moving, adding or
        /// removing a member here shifts every later slot and sends calls to the wrong native
        /// method.
        /// </summary>
        [DispId(0x60030000)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clear();
        
        /// <summary>
        /// The setter and the getter below share DispId 0x68030002, which is how the type library
        /// pairs them into one property. The ref parameter is marshalled both ways, so the
        /// component can write a value back into the caller's variable.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030002)]
        void set_eRichiestaVisuraPlanimetrica([In()][Out()] ref EnumRichiestaVisuraPlanimetrica RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030002)]
        EnumRichiestaVisuraPlanimetrica get_eRichiestaVisuraPlanimetrica();
        
        /// <summary>
        /// The string is marshalled as a BSTR in both directions. Because it is passed by ref, the
        /// caller's variable may hold a different string after the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030001)]
        void set_sNomefileXMLCompletoDaModif([In()] [MarshalAs(UnmanagedType.BStr)] [Out()] ref string RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030001)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_sNomefileXMLCompletoDaModif();
    }
    
    /// <summary>
    ///Implementazione del comando VisGestLV
    ///</summary>
    [ComImport()]
    [Guid("D8A0589F-A584-11E1-B6DA-000C29FFA556")]
    [TypeLibType(0x10D0)]
    public interface _CVisGestLV
    {
        
        /// <summary>
        /// The get/set pairs from here down each share one DispId, forming the properties
        /// 0x68030000 to 0x68030004 and 0x6803000B. Slot order still follows declaration order, so
        /// a pair's place in the list matters as much as its DispId.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030004)]
        void set_ChangeNroOrdine([In()][Out()] ref bool RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030004)]
        bool get_ChangeNroOrdine();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030003)]
        void set_ColonnaNroOrdine([In()][Out()] ref int RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030003)]
        int get_ColonnaNroOrdine();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030002)]
        void set_ChangeOnlyLview([In()][Out()] ref bool RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030002)]
        bool get_ChangeOnlyLview();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030001)]
        void set_itemCollegato([In()][Out()] ref bool RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030001)]
        bool get_itemCollegato();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030000)]
        void set_AddWithKey([In()][Out()] ref bool RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x68030000)]
        bool get_AddWithKey();
        
        /// <summary>
        /// All four arguments are marshalled as IDispatch pointers and passed by ref. The component
        /// receives the caller's objects and may replace any of them with another reference before
        /// returning. Callers must pass objects that expose IDispatch.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030005)]
        void initControlAndGet(
            [In()]
            [MarshalAs(UnmanagedType.IDispatch)]
            [Out()]
            ref object myCol, 
            [In()]
            [MarshalAs(UnmanagedType.IDispatch)]
            [Out()]
            ref object myLview, 
            [In()]
            [MarshalAs(UnmanagedType.IDispatch)]
            [Out()]
            ref object hookedCmdFrecciaSu, 
            [In()]
            [MarshalAs(UnmanagedType.IDispatch)]
            [Out()]
            ref object hookedCmdFrecciaGiu);
        
        /// <summary>
        /// This call and the one below take no arguments. They have adjacent DispIds and are
        /// declared as adjacent slots, so their relative order here must stay as it is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030008)]
        void AbilitaFrecce();
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x60030009)]
        void DisabilitaFrecce();
        
        /// <summary>
        /// This property has DispId 0x6803000B, which breaks the sequence used by the properties
        /// above, yet it sits in the last slot. What counts is the DispId for late-bound calls and
        /// the position for vtable calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6803000B)]
        void set_NroOrdineInOggetto([In()][Out()] ref bool RHS);
        
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [DispId(0x6803000B)]
        bool get_NroOrdineInOggetto();
    }
    
    /// <summary>
    ///Eventi
    ///</summary>
    [ComImport()]
    [Guid("769CEFD6-0FBE-4DC7-A6A9-A13C457E5B92")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(0x1090)]
    public interface __CInterPratica
    {
        
        /// <summary>
        /// The source calls these methods through IDispatch::Invoke using the DispIds 1 to 4, so
        /// only the DispIds must match the type library, not the order. PreserveSig keeps each
        /// signature exactly as written, with no HRESULT-to-exception rewriting.
        /// </summary>
        [DispId(0x00000001)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void PraticaInserita([In()] [Out()] ref int id);
        
        [DispId(0x00000002)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void AdempimentoPRA([In()] [Out()] ref int id);
        
        [DispId(0x00000003)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void Messaggio([In()] [MarshalAs(UnmanagedType.BStr)] [Out()] ref string Msg);
        
        /// <summary>
        /// The argument is a COM interface pointer typed as OACom2DotNet.CEventi. Because it is by
        /// ref, a handler can assign a different object that the source sees after the call
        /// returns.
        /// </summary>
        [DispId(0x00000004)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void snSendMessage([In()] [MarshalAs(UnmanagedType.Interface)] [Out()] ref OACom2DotNet.CEventi oEvent);
    }
    
    /// <summary>
    ///Gestire il messaggio AdempimentoPRA
    ///</summary>
    [ComVisible(false)]
    public delegate void __CInterPratica_AdempimentoPRAEventHandler([In()] [Out()] ref int id);
    
    /// <summary>
    ///Gestire il messaggio Messaggio
    ///</summary>
    [ComVisible(false)]
    public delegate void __CInterPratica_MessaggioEventHandler([In()] [MarshalAs(UnmanagedType.BStr)] [Out()] ref string Msg);
    
    /// <summary>
    ///Gestire il messaggio PraticaInserita
    ///</summary>
    [ComVisible(false)]
    public delegate void __CInterPratica_PraticaInseritaEventHandler([In()] [Out()] ref int id);
    
    /// <summary>
    ///Gestire il messaggio snSendMessage
    ///</summary>
    [ComVisible(false)]
    public delegate void __CInterPratica_snSendMessageEventHandler(
        [In()]
        [MarshalAs(UnmanagedType.Interface)]
        [Out()]
        ref OACom2DotNet.CEventi oEvent);
    
    /// <summary>
    ///Eventi
    ///</summary>
    [ComImport()]
    [Guid("D8A058A0-A584-11E1-B6DA-000C29FFA556")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(0x1090)]
    public interface __CVisGestLV
    {
        
        /// <summary>
        /// These are event callbacks dispatched by DispId from the COM object. A handler for this
        /// event or for SpostaGiu gets no arguments, so it must read any state it needs from the
        /// object itself.
        /// </summary>
        [DispId(0x00000001)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void SpostaSu();
        
        [DispId(0x00000002)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void SpostaGiu();
        
        /// <summary>
        /// The bool is passed by ref, so a handler can set it and the event source can read the new
        /// value once the handler returns. This applies to CanSpostaGiu below as well.
        /// </summary>
        [DispId(0x00000003)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void CanSpostaSu([In()] [Out()] ref bool bCancel);
        
        [DispId(0x00000004)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [PreserveSig()]
        void CanSpostaGiu([In()] [Out()] ref bool bCancel);
    }
    
    /// <summary>
    ///Gestire il messaggio SpostaSu
    ///</summary>
    [ComVisible(false)]
    public delegate void __CVisGestLV_SpostaSuEventHandler();
    
    /// <summary>
    ///Gestire il messaggio SpostaGiu
    ///</summary>
    [ComVisible(false)]
    public delegate void __CVisGestLV_SpostaGiuEventHandler();
    
    /// <summary>
    ///Gestire il messaggio CanSpostaSu
    ///</summary>
    [ComVisible(false)]
    public delegate void __CVisGestLV_CanSpostaSuEventHandler([In()] [Out()] ref bool bCancel);
    
    /// <summary>
    ///Gestire il messaggio CanSpostaGiu
    ///</summary>
    [ComVisible(false)]
    public delegate void __CVisGestLV_CanSpostaGiuEventHandler([In()] [Out()] ref bool bCancel);
    
    /// <summary>
    /// The explicit integer values are what cross the COM boundary. Changing or reusing a value
    /// changes the meaning of data exchanged with the component. The Guid identifies the enum in
    /// the type library.
    /// </summary>
    [Guid("1EBB8415-4233-11DF-B60B-000C29FFA556")]
    public enum enumQuadri : int
    {
        enQuadroNessuno = 0,
        enQuadroA = 1,
        enQuadroB = 2,
        enQuadroC = 3,
    }
    
    /// <summary>
    /// SU is 0 and GIU is 1. These are the only two values declared, but as an int-backed enum it
    /// can still hold any other integer that comes in from COM.
    /// </summary>
    [Guid("89D250F1-B66C-11D5-AA77-006097835031")]
    public enum enumVerso : int
    {
        SU = 0,
        GIU = 1,
    }
}
