Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_xsltKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_xsltKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_xsltSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_xsltSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketXsltLogoImzaOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketXsltLogoImzaOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketXsltLogoImzaKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketXsltLogoImzaKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_xsltTanimliSirketleriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_xsltTanimliSirketleriOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_xsltOnizlemeCompletedEventHandler(ByVal sender As Object, ByVal e As ff_xsltOnizlemeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_xsltDosyasiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_xsltDosyasiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hakedisListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hakedisListesiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hakedisOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hakedisOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hakedisKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hakedisKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hakedisSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hakedisSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hakedisTahsilatDetayOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hakedisTahsilatDetayOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hakedisTahsilatDetayKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hakedisTahsilatDetayKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_vergiTcKimlikNoDogrulaCompletedEventHandler(ByVal sender As Object, ByVal e As ff_vergiTcKimlikNoDogrulaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeDonemleriKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeDonemleriKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeDonemiTanimiSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeDonemiTanimiSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeDonemleriniSirketKontrolleriniYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeDonemleriniSirketKontrolleriniYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeArsivIcinTanimOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeArsivIcinTanimOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_topluRaporSirketleriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_topluRaporSirketleriOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeArsiviOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeArsiviOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeIndirCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeIndirCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_uyariServisleriCalismaBilgileriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_uyariServisleriCalismaBilgileriOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_uyariServisiDurumuUpdateEtCompletedEventHandler(ByVal sender As Object, ByVal e As ff_uyariServisiDurumuUpdateEtCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_uyariServisiCalismaDurumuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_uyariServisiCalismaDurumuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_naceKoduListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_naceKoduListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_naceKoduOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_naceKoduOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_naceKoduIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_naceKoduIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_musavirBilgileriniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_musavirBilgileriniOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_musavirIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_musavirIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_maliMuhurListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_maliMuhurListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_maliMuhurBilgileriniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_maliMuhurBilgileriniOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_maliMuhurIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_maliMuhurIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kaynakDosyaKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kaynakDosyaKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kaynakDosyaIndirCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kaynakDosyaIndirCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_modulMesajlariOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_modulMesajlariOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ceviriMesajlariListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ceviriMesajlariListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ceviriMesajiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ceviriMesajiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ceviriMesajiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ceviriMesajiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ceviriOnerCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ceviriOnerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ceviriMesajlariniUretCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ceviriMesajlariniUretCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ulkeListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ulkeListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ulkeOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ulkeOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ulkeKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ulkeKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketYevmiyeTarihiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketYevmiyeTarihiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketYevmiyeTarihiDegistirCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketYevmiyeTarihiDegistirCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_grupIciFirmaCariKartlariListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_grupIciFirmaCariKartlariListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonCariKartlariListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonCariKartlariListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ikPersonelEksikBilgileriRaporuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ikPersonelEksikBilgileriRaporuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullaniciEsitlemeOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullaniciEsitlemeOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullaniciGecerlilikKontroluCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullaniciGecerlilikKontroluCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuFormlariOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuFormlariOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuDetayOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuDetayOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuRtfOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuRtfOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuBaslikSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuBaslikSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuSiralamayiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuSiralamayiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullanimKilavuzuKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullanimKilavuzuKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketEdefterDurumListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketEdefterDurumListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketEdefterAnaliziCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketEdefterAnaliziCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevTanimiCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevTanimiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevTanimiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevTanimiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevAktifPasifCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevAktifPasifCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevHataCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevHataCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevCalistiCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevCalistiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevTanimiSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevTanimiSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevYoneticisiAyarlariniKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevYoneticisiAyarlariniKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gorevYoneticisiAyarlariniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gorevYoneticisiAyarlariniOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kurListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kurListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kurKopyalaCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kurKopyalaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_xsltListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_xsltListesiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_xsltOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_xsltOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonCevirimKurlariOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonCevirimKurlariOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonCevirimKurlariKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonCevirimKurlariKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonCevirimKurlariOrtalamaBulCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonCevirimKurlariOrtalamaBulCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonMizanVerisiAlCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonMizanVerisiAlCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonMizanVerileriListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonMizanVerileriListesiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonMizanVerileriSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonMizanVerileriSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonKarMasrafMerkeziOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonKarMasrafMerkeziOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonKarMasrafMerkeziKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonKarMasrafMerkeziKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_bilancoTanimiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_bilancoTanimiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_bilancoTanimiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_bilancoTanimiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gelirTablosuTanimiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gelirTablosuTanimiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gelirTablosuTanimiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gelirTablosuTanimiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_dipnotTanimiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_dipnotTanimiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_dipnotTanimiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_dipnotTanimiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sabitKiymetHareketTablosuTanimiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sabitKiymetHareketTablosuTanimiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sabitKiymetHareketTablosuTanimiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sabitKiymetHareketTablosuTanimiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_vukKilitleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_vukKilitleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_vukKilitOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_vukKilitOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketKilitListesiCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketKilitListesiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketKilitleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketKilitleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketleriKilitleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketleriKilitleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_duyuruOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_duyuruOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_duyuruListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_duyuruListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_duyuruIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_duyuruIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_duyuruOkunduCompletedEventHandler(ByVal sender As Object, ByVal e As ff_duyuruOkunduCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_takvimOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_takvimOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_takvimListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_takvimListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_takvimIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_takvimIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_takvimDuzenleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_takvimDuzenleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketKullanicilariListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketKullanicilariListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_resmiTatilOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_resmiTatilOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_resmiTatilListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_resmiTatilListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_resmiTatilIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_resmiTatilIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepVeDokumanOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepVeDokumanOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepGorusmeKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepGorusmeKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hataTalepListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hataTalepListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepListeleSayfaliCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepListeleSayfaliCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepYonetimiOnayRedIslemiYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepYonetimiOnayRedIslemiYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepDokumanOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepDokumanOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepDokumanIslemYapCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepDokumanIslemYapCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_hataTalepListeleYeniCompletedEventHandler(ByVal sender As Object, ByVal e As ff_hataTalepListeleYeniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepOkuYeniCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepOkuYeniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepGorusmeKaydetYeniCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepGorusmeKaydetYeniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepIslemYapYeniCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepIslemYapYeniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepDokumanOkuYeniCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepDokumanOkuYeniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepDokumanIslemYapYeniCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepDokumanIslemYapYeniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_talepListeleSayfaliYeniCompletedEventHandler(ByVal sender As Object, ByVal e As ff_talepListeleSayfaliYeniCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_weblogListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_weblogListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_weblogSayfaliListeleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_weblogSayfaliListeleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_weblogKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_weblogKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeTanimlariListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeTanimlariListesiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeTanimiKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeTanimiKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeTanimiSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeTanimiSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_tmsBelgeDonemleriniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_tmsBelgeDonemleriniOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_baglantiKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_baglantiKontrolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_baglantiServisKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_baglantiServisKontrolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_baglantiSqlKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_baglantiSqlKontrolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_personelKartLoginKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_personelKartLoginKontrolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_girisKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_girisKontrolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_girisKontrolVersiyonCompletedEventHandler(ByVal sender As Object, ByVal e As ff_girisKontrolVersiyonCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_girisKontrolLojistikTerminalCompletedEventHandler(ByVal sender As Object, ByVal e As ff_girisKontrolLojistikTerminalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_girisWebCompletedEventHandler(ByVal sender As Object, ByVal e As ff_girisWebCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_webYetkiKontroluCompletedEventHandler(ByVal sender As Object, ByVal e As ff_webYetkiKontroluCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_webYetkiliSirketleriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_webYetkiliSirketleriOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_girisYonetimCompletedEventHandler(ByVal sender As Object, ByVal e As ff_girisYonetimCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_oturumNumarasiAcCompletedEventHandler(ByVal sender As Object, ByVal e As ff_oturumNumarasiAcCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_oturumNumarasiKapatCompletedEventHandler(ByVal sender As Object, ByVal e As ff_oturumNumarasiKapatCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ikiAdimliDogrulamaKoduGonderCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ikiAdimliDogrulamaKoduGonderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_ikiAdimliDogrulamaKoduKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_ikiAdimliDogrulamaKoduKontrolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullaniciSifreDegistirBilgileriGuncelleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullaniciSifreDegistirBilgileriGuncelleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sifreDegistirCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sifreDegistirCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sifreDegistirPersonelCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sifreDegistirPersonelCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_oturumNumarasiKontrolEtCompletedEventHandler(ByVal sender As Object, ByVal e As ff_oturumNumarasiKontrolEtCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullaniciDogrulamaCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullaniciDogrulamaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_KullaniciDogrulamaPostasiYenidenGonderCompletedEventHandler(ByVal sender As Object, ByVal e As ff_KullaniciDogrulamaPostasiYenidenGonderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_KullaniciDogrulamaPostasiTopluGonderCompletedEventHandler(ByVal sender As Object, ByVal e As ff_KullaniciDogrulamaPostasiTopluGonderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gerekliDosyaKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gerekliDosyaKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gerekliDosyaBilgisiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gerekliDosyaBilgisiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gerekliDosyaKaynakOlusturCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gerekliDosyaKaynakOlusturCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gerekliDosyaVersiyonlaCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gerekliDosyaVersiyonlaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gerekliDosyaIndirCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gerekliDosyaIndirCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gerekliVersiyonDosyaIndirCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gerekliVersiyonDosyaIndirCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_gerekliDosyaListesiCompletedEventHandler(ByVal sender As Object, ByVal e As ff_gerekliDosyaListesiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kartSinifBilgisiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kartSinifBilgisiOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_globalKartSinifKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_globalKartSinifKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_globalKartSinifSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_globalKartSinifSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sifreSifirlaCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sifreSifirlaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_yeniAcilanCarilerRaporuOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_yeniAcilanCarilerRaporuOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_topluCariKartDuzenleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_topluCariKartDuzenleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kullaniciYetkiliSirketVeModulleriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kullaniciYetkiliSirketVeModulleriOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_cezayirHesapTurleriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_cezayirHesapTurleriOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_cezayirHesapTurleriKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_cezayirHesapTurleriKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_yetkiGruplariniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_yetkiGruplariniOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_evrakSablonEkleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_evrakSablonEkleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_evrakSablonSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_evrakSablonSilCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_sirketKopyalamaCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sirketKopyalamaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_errorKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_errorKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kasaBankaBakiyeOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kasaBankaBakiyeOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kasaBankaBakiyeRaporCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kasaBankaBakiyeRaporCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_kasaBankaBakiyeKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kasaBankaBakiyeKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_versiyonGunluguOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_versiyonGunluguOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonYapisiOranlariOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonYapisiOranlariOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonSirketleriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonSirketleriOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_azinlikRaporuParametreleriniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_azinlikRaporuParametreleriniOkuCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ff_konsolidasyonSirketleriKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_konsolidasyonSirketleriKaydetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_globalKartSinifSilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outputs of the finished call, one slot per returned value. Result reads only slot 0, so
        ''' the array must hold at least one element by the time Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access means only code in this assembly can build the object. It bundles the
        ''' outputs with the error, the cancellation flag and the caller state that end one
        ''' asynchronous call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps exception, cancelled and userState. These back the public Error,
            ' Cancelled and UserState properties and the guard that Result uses.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as given, with no checks. A Nothing or empty array goes
            ' unnoticed here and only fails when Result indexes it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before results is touched: a TargetInvocationException wrapping Error if
                ' the call failed, or InvalidOperationException if it was cancelled. Handlers that
                ' want to avoid the throw test Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is converted to String. A Nothing slot comes back as Nothing, so callers
                ' must allow for Nothing as well as for an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_sifreSifirlaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result uses only the first entry. Any later entries in the array are kept but never
        ''' exposed by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The signature matches the other completion classes here: the outputs first, then the
        ''' outcome values the base class needs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is kept unchanged, so a handler shared by several pending calls can use
            ' UserState to tell which call this completion belongs to.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept rather than cast here, so casting and indexing wait until Result
            ' is read, and bad outputs cause no failure while the object is being built.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Because of this guard, reading Result after a failed call throws instead of
                ' yielding Nothing. A handler that reads it without checking Error needs its own
                ' Try block.
                Me.RaiseExceptionIfNecessary
                ' If slot 0 holds a value that is not a String, VB tries to convert it and throws
                ' InvalidCastException when no conversion exists.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_yeniAcilanCarilerRaporuOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold a Byte array. Nothing in this class checks that until Result
        ''' casts it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The outcome arguments go unchanged to the base class, and the outputs stay here for
        ''' Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' When cancelled is True, Result refuses to return even if results already holds data.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored, so this object and the code that passed the
            ' array share the same array instance.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Both a failure and a cancellation become exceptions here, and the check is
                ' repeated on every read of Result.
                Me.RaiseExceptionIfNecessary
                ' The cast returns the same Byte array object, not a copy. Changes a handler makes
                ' to it are seen on later reads. Nothing in slot 0 comes back as Nothing, and a
                ' value that is not a Byte array throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_topluCariKartDuzenleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw outputs of the call. This class reads only slot 0, as a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Apart from the results array, the parameters mirror the base constructor. Exception,
        ''' cancelled and userState keep the same order the base expects.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' An empty array is accepted. Once the error and cancellation check passes, Result
            ' would then throw IndexOutOfRangeException on results(0).
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' The check runs on each read, not just once, so Result behaves the same however
                ' many times it is read.
                Me.RaiseExceptionIfNecessary
                ' An empty Byte array and Nothing are different results here. The cast passes
                ' either one through unchanged, so callers must test for both.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_kullaniciYetkiliSirketVeModulleriOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's outputs until a handler reads Result. Result needs slot 0 to exist.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Handlers of ff_kullaniciYetkiliSirketVeModulleriOkuCompletedEventHandler receive an
        ''' instance of this class as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are read-only on the base class, so the outcome
            ' cannot change once this object exists.
            MyBase.New(exception, cancelled, userState)
            ' results has no setter. After this line the field is only read, and only by Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A cancelled call makes this throw InvalidOperationException even though no error
                ' occurred.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 gives Nothing. Any other object that is not a Byte array
                ' throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_cezayirHesapTurleriOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result reads results(0) as a Byte array. If the array itself is Nothing, that read
        ''' raises NullReferenceException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' None of the four parameters is validated, so even a failing call produces a usable
        ''' object. Problems only surface when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array is read only after the guard in Result has passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Checking Error before reading Result avoids the wrapped exception. Error holds
                ' the original failure, and this guard raises a TargetInvocationException around
                ' it.
                Me.RaiseExceptionIfNecessary
                ' For example, if results is {Nothing}, Result returns Nothing without error. If
                ' results is {"x"}, the cast throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_cezayirHesapTurleriKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this class, slot 0 carries a String. Any further entries the array may hold are
        ''' ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same arguments, in the same order, as each of the other completion classes in
        ''' this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as passed; its length and contents are first tested when Result indexes slot
            ' 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Order matters here. The guard runs before the index, so a failed call reports
                ' its error even when results is Nothing or empty.
                Me.RaiseExceptionIfNecessary
                ' A String in slot 0 is returned as is. CType to String on an Object converts
                ' rather than only casting, so a numeric slot would come back as its text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_yetkiGruplariniOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The outputs are kept as Object, so one field type fits any result shape. Result casts
        ''' slot 0 to Byte().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class handles error and cancellation, and this constructor only adds the
        ''' results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigning the array last means the base has already recorded the outcome before any
            ' output is stored.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' If both an error and cancellation are set, the error wins, because
                ' RaiseExceptionIfNecessary checks Error before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' The returned array is the same object as results(0). The cast makes no separate
                ' copy.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_evrakSablonEkleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the String that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access limits construction to this assembly. Code outside it only receives
        ''' instances.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState passes through untouched. It can be Nothing when the call was started
            ' without one.
            MyBase.New(exception, cancelled, userState)
            ' Kept for the Result getter, which is the only reader of this field in the class.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Without this guard, Result after a failed call would depend on whatever results
                ' contained, and the failure itself would not surface.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot passes through as Nothing. A value that is not a String goes
                ' through VB's String conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_evrakSablonSilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' As in the sibling classes, only results(0) is exposed, and the field itself stays
        ''' private.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Handlers of ff_evrakSablonSilCompletedEventHandler receive instances of this class as
        ''' the e argument.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Exception and cancelled are recorded here before the outputs are stored on the next
            ' line.
            MyBase.New(exception, cancelled, userState)
            ' An empty or Nothing array is not rejected at this point.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler may read Error first and skip Result entirely. Result is only worth
                ' reading when Error is Nothing and Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing rather than as an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_sirketKopyalamaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Output array for the call. Slot 0 is the String result, and later slots go unread.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no work beyond handing the outcome to the base and storing the
        ''' outputs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' cancelled set to True here makes every later read of Result throw
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            ' The array is shared, not duplicated, with whoever passed it in.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result for a successful call skips both exceptions and goes straight to
                ' slot 0.
                Me.RaiseExceptionIfNecessary
                ' If the array is empty, this index throws IndexOutOfRangeException even after a
                ' successful call.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_errorKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is read as a Boolean. See Result for how a missing value is treated.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as the other classes here. Only the type of Result differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The outputs stay boxed as Object until Result converts slot 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' An exception here is the only way a failure shows through Result, since a
                ' Boolean value cannot signal it.
                Me.RaiseExceptionIfNecessary
                ' CType turns Nothing into False, so a missing value reads exactly like a real
                ' False. A boxed True returns True, and a String such as "True" is also converted
                ' to True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_kasaBankaBakiyeOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a DataSet, and Result returns that same instance.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Handlers of ff_kasaBankaBakiyeOkuCompletedEventHandler get this object as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the reference to the outputs is kept; no DataSet is created or cloned here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled or failed call throws here, so Result never hands back a DataSet
                ' from an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' The stored DataSet object itself is returned, so tables or rows changed by one
                ' handler are seen on every later read. Nothing passes through as Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_kasaBankaBakiyeRaporCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to be a DataSet. Any other type fails only when Result casts it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled and userState go to the base unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without inspection. The array's length is first relied on in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error is checked before Cancelled, so a call that both failed and was cancelled
                ' throws TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' An object in slot 0 that is not a DataSet throws InvalidCastException. A Nothing
                ' slot returns Nothing, so callers test for it before reading Tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_kasaBankaBakiyeKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outputs of the call. Result exposes slot 0 as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built from the same four arguments as the sibling classes in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept as is for Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards Result against failed and cancelled calls on every read.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, and other slot values go through VB's String conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_versiyonGunluguOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries the DataSet that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Handlers of ff_versiyonGunluguOkuCompletedEventHandler receive instances of this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is neither copied nor checked here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure and cancellation surface here as exceptions instead of as an empty or
                ' Nothing result.
                Me.RaiseExceptionIfNecessary
                ' Every read returns the same DataSet instance, shared by all handlers that read
                ' Result.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_konsolidasyonYapisiOranlariOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result reads slot 0 as a Byte array, and further slots are not exposed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor records the outcome in the base class and keeps the outputs in results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A Nothing array is accepted here and would fail at results(0) once the guard passes.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Runs before the index, so the call's own error is reported ahead of any problem
                ' with results.
                Me.RaiseExceptionIfNecessary
                ' The Byte array is returned by reference. Nothing gives Nothing, and a value of
                ' another type throws InvalidCastException.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_konsolidasyonSirketleriOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One output slot is used: slot 0, as a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Instances are what handlers of ff_konsolidasyonSirketleriOkuCompletedEventHandler
        ''' receive as e.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array is read only by Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' A cancelled call throws InvalidOperationException here even when results holds
                ' data.
                Me.RaiseExceptionIfNecessary
                ' An empty Byte array and Nothing pass through unchanged and mean different things
                ' to callers that test for them.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_azinlikRaporuParametreleriniOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the Byte array that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same argument order as the other completion classes: results, exception, cancelled,
        ''' userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as passed for Result to index later.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws TargetInvocationException around Error when the call failed, so the
                ' original failure is available as its InnerException.
                Me.RaiseExceptionIfNecessary
                ' The same array object is returned on each read, and changes made through one
                ' read are visible through the next.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ff_konsolidasyonSirketleriKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two outputs are read: slot 0 by Result and slot 1 by dtYeniIdlerVeUlar, so both work
        ''' only when the array has at least two entries.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor shape as the single-output classes. The extra output simply travels in
        ''' the same array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Both properties index this one array, so they always read from the same set of
            ' outputs.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Each property repeats the guard, so reading either one after a failed or
                ' cancelled call throws in the same way.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 gives the String result. Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property dtYeniIdlerVeUlar() As System.Data.DataTable
            Get
                ' This guard runs on its own and does not depend on Result having been read first.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is cast to DataTable. With a one-element array such as {"ok"}, Result
                ' returns "ok" while this read throws IndexOutOfRangeException.
                Return CType(Me.results(1),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://root.velvoro.com")>  _
    Public Enum IslemTuru
        
        '''<remarks/>
        Ekle
        
        '''<remarks/>
        Guncelle
        
        '''<remarks/>
        Sil
        
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://root.velvoro.com")>  _
    Public Enum KartTipleri
        
        '''<remarks/>
        Cari
        
        '''<remarks/>
        Stok
        
        '''<remarks/>
        Hizmet
        
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://root.velvoro.com")>  _
    Public Enum SurecDurumlari
        
        '''<remarks/>
        Onaylandi
        
        '''<remarks/>
        Reddedildi
        
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://root.velvoro.com")>  _
    Public Enum EvrakTurleri
        
        '''<remarks/>
        Fatura
        
        '''<remarks/>
        Irsaliye
        
        '''<remarks/>
        Siparis
        
    End Enum
    
    
End Namespace
