using System;
using System.Runtime.InteropServices;

namespace oaInterPratica
{
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ComSourceInterfaces("oaInterPratica.__CInterPratica\0\0")]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("EF8DB66E-B41D-11D5-AA76-006097835031")]
    [ComImport]
    public class CInterPraticaClass : _CInterPratica, CInterPratica, __CInterPratica_Event
    {
        [DispId(1610809344)]
        public extern virtual int NuovoRepVeic([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809345)]
        public extern virtual bool ModRepVeic([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809346)]
        public extern virtual int NuovoRepVidimaz([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809347)]
        public extern virtual bool ModRepVidimaz([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809348)]
        public extern virtual int NuovaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809349)]
        public extern virtual int NuovaPraticaDaContatto([In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori);

        [DispId(1610809350)]
        public extern virtual int NuovaPraticaInterna([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional] ref bool bDaContatto);

        [DispId(1610809351)]
        public extern virtual int ModPratica([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809352)]
        public extern virtual int NuovoContatto([In] int CurNotaio, [In][MarshalAs(UnmanagedType.IDispatch)] object ParentForm, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809353)]
        public extern virtual int ModContatto([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori oOperatori, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809354)]
        public extern virtual int RepertorioDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809356)]
        public extern virtual int NuovoRepertorio([In] int CurNotaio, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809357)]
        public extern virtual int ModRepertorio([In] int myIDPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809363)]
        public extern virtual void Termina();

        [DispId(1610809364)]
        public extern virtual int DuplicaRepertorio([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809365)]
        public extern virtual bool InsModPrestazioneFuoriRep([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809366)]
        public extern virtual int RepertorioDaPratEsec([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out] ref bool myFaiCalcoloOnorario, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809368)]
        public extern virtual int NuovaPratCIS([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809369)]
        public extern virtual bool ModPratCIS([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809375)]
        public extern virtual bool InsModPraticaCIS([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809377)]
        public extern virtual bool ModPratCIS2([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809383)]
        public extern virtual bool InsModPraticaCIS2([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809390)]
        public extern virtual void StampaProspettoCis([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNPersone.clsPersone oPersone);

        [DispId(1610809391)]
        public extern virtual int RepertorioDaPratAutentica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809394)]
        public extern virtual int RepertorioPerAutenica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In][Optional] int myIDPratica, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone);

        [DispId(1610809403)]
        public extern virtual bool ImportaPratica([In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione);

        [DispId(1610809406)]
        public extern virtual int pre_ModRep_RepDaPrat([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPrat, [In][Out] ref int myHwnd, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai myGestNotai, [In][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone myPersone, [In][Out] ref bool outChangeDataStipula, [In][Out][Optional] ref bool outReperoriato, [In][Out][Optional] ref bool outCambioDir, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string outOldDir, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string outNewDir);

        [DispId(1610809411)]
        public extern virtual int InsModVisDocumenti([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica myPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.clsOperatori myOperatori);

        [DispId(1610809424)]
        public extern virtual bool Elimina2([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB myODB, [In][Out] ref int myID);

        [DispId(1610809438)]
        public extern virtual bool InviaEmail([In][Out] ref bool bCambiatoResponsabile);

        [DispId(1610809443)]
        public extern virtual bool ModPratCIS3([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809450)]
        public extern virtual bool InsModPraticaCIS3([In][Out] ref bool bInser, [In] int CurNotaio, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][DefaultParameterValue(0)] ref int CurAssociazione, [In][Out][Optional][DefaultParameterValue("")][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809470)]
        public extern virtual void RefreshDocCis();

        [DispId(1610809490)]
        public extern virtual bool AttivaImportVisure([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

        [DispId(1610809506)]
        public extern virtual bool ModNotaioAssoc([In][Out] ref int myIDPratica, [In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai);

        [DispId(1610809529)]
        public extern virtual bool AttivaImportPlanimetrie([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamImpVisura oPraramImpVisura);

        [DispId(1610809545)]
        public extern virtual int DuplicaPratica([In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai);

        [DispId(1610809569)]
        public extern virtual bool CompilaFirmatari([In][Out][MarshalAs(UnmanagedType.Interface)] ref CParamFirmatari myParamFirmatari);

        [DispId(1610809592)]
        public extern virtual bool AvviaOnLineVisPlanimetriche([In][Out][MarshalAs(UnmanagedType.BStr)] ref string sPathFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFileXML, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sCodiceInvio, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string sNomeFilePDF);

        [DispId(1610809615)]
        public extern virtual bool AvviaSiar([In][Out] ref int IDNotaio);

        [DispId(1610809638)]
        public extern virtual bool EliminaOperazioniContatto([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OADaImplementare.IPratica Pratica);

        [DispId(1610809639)]
        public extern virtual void InsVeloceCampiAggiuntiviMultipli([In][Out][MarshalAs(UnmanagedType.BStr)] ref string IDSelezionati, [In][Out] ref OASchede.schContesti IdContesto, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDBrs oRSloc);

        [DispId(1610809662)]
        public extern virtual bool SetSituazioneContabile([In][Out][MarshalAs(UnmanagedType.Interface)] ref OAado.clsDB oDB, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WNOperatori.CGestNotai oGestNotai, [In][Out][MarshalAs(UnmanagedType.Interface)] ref VBA.Collection nIDPratica);

        [DispId(1610809663)]
        public extern virtual void AggiornaDevoluzioniOggetto([In][Out][MarshalAs(UnmanagedType.Interface)] ref oaPratica.CPratica oPratica, [In][Out][MarshalAs(UnmanagedType.Interface)] ref OADichSuccessione.CDichiarazione oDichiarazione, [In][Out] ref int idOggBene);

        [DispId(1610809671)]
        public extern virtual bool StampaPDFDichiarazione([In][MarshalAs(UnmanagedType.Interface)] WNOperatori.CGestNotai oGestNotai, [In][Optional][MarshalAs(UnmanagedType.Interface)] WNPersone.clsPersone oPersone, [In][Out][Optional][MarshalAs(UnmanagedType.BStr)] ref string Titolo);

        [DispId(1610809689)]
        public extern virtual bool AttivaImportIspezioni([In][Out] ref int IDPersona, [In][Out][MarshalAs(UnmanagedType.Interface)] ref WKSNIspezioneIpotecaria.IspezioneIpotecaria IspezioneIpo, [In][Out][MarshalAs(UnmanagedType.BStr)] ref string PathTemporanea);

        public extern virtual event __CInterPratica_PraticaInseritaEventHandler PraticaInserita;
        public extern virtual event __CInterPratica_AdempimentoPRAEventHandler AdempimentoPRA;
        public extern virtual event __CInterPratica_MessaggioEventHandler Messaggio;
        public extern virtual event __CInterPratica_snSendMessageEventHandler snSendMessage;
    }
}
