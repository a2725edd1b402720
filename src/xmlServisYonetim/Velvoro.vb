Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="VelvoroSoap", [Namespace]:="https://root.velvoro.com")>  _
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each Private SendOrPostCallback field in this list has a public event with the same stem
        ''' in the list of events below. For example, ff_xsltKaydetOperationCompleted goes with
        ''' ff_xsltKaydetCompleted, and both lists keep the same order. Adding, renaming or dropping
        ''' an operation means editing both lists so the pairing stays one to one.
        ''' </summary>
        Private ff_xsltKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These are instance fields, not Shared, so each Velvoro object keeps its own set and two
        ''' proxy instances never share a callback through them.
        ''' </summary>
        Private ff_xsltSilOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A delegate field starts as Nothing, so anything that invokes one has to assign it first
        ''' or check for Nothing. Calling Invoke on a Nothing delegate throws
        ''' NullReferenceException.
        ''' </summary>
        Private ff_sirketXsltLogoImzaOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A SendOrPostCallback takes a single Object argument. Whatever state is handed to it
        ''' arrives untyped and has to be cast back to its real type by the receiver.
        ''' </summary>
        Private ff_sirketXsltLogoImzaKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SendOrPostCallback is the delegate type that SynchronizationContext.Post and Send
        ''' accept. When one of these callbacks is posted through a Windows Forms context, it runs
        ''' on the UI thread that owns that context rather than on the posting thread.
        ''' </summary>
        Private ff_xsltTanimliSirketleriOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Nothing in the language links this field to ff_xsltOnizlemeCompleted. The field is a
        ''' SendOrPostCallback, while the event uses ff_xsltOnizlemeCompletedEventHandler, and the
        ''' two are unrelated delegate types. The pairing exists only in the names, so a rename has
        ''' to change the field, the event and every reference to either.
        ''' </summary>
        Private ff_xsltOnizlemeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because the field is Private, only code inside Velvoro can read or assign it, and that
        ''' includes any other Partial declaration of the class. Derived classes and callers cannot
        ''' reach it. For this completion, their only public entry point is the
        ''' ff_xsltDosyasiOkuCompleted event.
        ''' </summary>
        Private ff_xsltDosyasiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A SendOrPostCallback is a Sub, so a callback stored here cannot return a value to
        ''' whoever posted it. Any result it produces has to travel inside the single state object
        ''' it receives.
        ''' </summary>
        Private ff_hakedisListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SoapHttpClientProtocol base class offers InvokeAsync, whose completion parameter has
        ''' exactly this SendOrPostCallback type and comes with a userState object. A callback held
        ''' in this field is the kind of value that method accepts, and it receives that state when
        ''' the request finishes.
        ''' </summary>
        Private ff_hakedisOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One field holds one delegate per proxy instance, so every concurrent ff_hakedisKaydet
        ''' request started on the same instance would share it. Data that belongs to a single
        ''' request cannot live here. It has to travel in the per-call state object.
        ''' </summary>
        Private ff_hakedisKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegates are immutable. After a callback reference has been handed to a call, replacing
        ''' this field's value changes only what later calls pick up. A request already under way
        ''' keeps the delegate it was given.
        ''' </summary>
        Private ff_hakedisSilOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigning with = replaces whatever delegate the field held before. To run two targets,
        ''' join the delegates with Delegate.Combine. Invocation then calls them in the order they
        ''' were combined, and an exception thrown by one stops the ones after it.
        ''' </summary>
        Private ff_hakedisTahsilatDetayOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Copy this field into a local variable before testing it for Nothing and invoking it. The
        ''' local is a stable reference, because another thread replacing the field afterwards
        ''' cannot change the delegate the local already points to.
        ''' </summary>
        Private ff_hakedisTahsilatDetayKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Where no SynchronizationContext is installed, as in a console program or a Windows
        ''' service, SynchronizationContext.Post runs a SendOrPostCallback on a thread-pool thread.
        ''' A callback reached that way may run off the thread that started the call, so it must not
        ''' touch UI controls directly.
        ''' </summary>
        Private ff_vergiTcKimlikNoDogrulaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_tmsBelgeDonemleriKaydet, ff_tmsBelgeDonemiTanimiSil and the
        ''' ff_tmsBelgeDonemleriniSirketKontrol fields below differ by only a few letters, yet each
        ''' is a separate member. ff_tmsBelgeDonemleriniOkuOperationCompleted belongs to the same
        ''' naming family but sits much further down, so it is easy to miss when editing this block.
        ''' </summary>
        Private ff_tmsBelgeDonemleriKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeDonemiTanimiSilOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name and the one on the next line differ only in ListesiniOku versus ListesiKaydet.
        ''' A handler written for one therefore never fires for the other, so check both names
        ''' carefully when wiring or renaming either.
        ''' </summary>
        Private ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_tmsBelgeDonemleriniSirketKontrolleriniYap and
        ''' ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAt share a long prefix but are
        ''' independent members. Completion of one does not signal completion of the other.
        ''' </summary>
        Private ff_tmsBelgeDonemleriniSirketKontrolleriniYapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The list is not alphabetical. ff_topluRaporSirketleriOkuOperationCompleted sits between
        ''' two tmsBelge fields, so searching by prefix rather than by position is the reliable way
        ''' to find every member of a family.
        ''' </summary>
        Private ff_tmsBelgeArsivIcinTanimOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_topluRaporSirketleriOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeArsiviOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Since the fields ff_tmsBelgeIndir, ff_tmsBelgeKaydet and ff_tmsBelgeSil are distinct,
        ''' code that must act after all three requests finish has to track each completion itself.
        ''' Nothing here waits for or groups separate calls.
        ''' </summary>
        Private ff_tmsBelgeIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeSilOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three uyariServis fields starting here each hold their own delegate. Assigning one
        ''' leaves the other two at whatever value they already had, which is Nothing until
        ''' something sets them.
        ''' </summary>
        Private ff_uyariServisleriCalismaBilgileriOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_uyariServisiDurumuUpdateEtOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_uyariServisiCalismaDurumuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Listele, Oku and IslemYap suffixes repeat across several groups in this class:
        ''' naceKodu here, and later musavir, maliMuhur, duyuru, takvim and resmiTatil. Within each
        ''' group every suffix is its own field and event, so nothing is shared between, for
        ''' example, ff_naceKoduOku and ff_naceKoduListele.
        ''' </summary>
        Private ff_naceKoduListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SoapHttpClientProtocol ultimately derives from System.ComponentModel.Component, so
        ''' Velvoro is IDisposable. Disposing a proxy does not set this field or any sibling back to
        ''' Nothing.
        ''' </summary>
        Private ff_naceKoduOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_naceKoduIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_musavirBilgileriniOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_musavirIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The class is marked with DebuggerStepThroughAttribute, so stepping into its members in
        ''' the debugger steps over them. To follow how a callback such as this one is reached, set
        ''' a breakpoint in the code it targets rather than stepping in from a caller.
        ''' </summary>
        Private ff_maliMuhurListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_maliMuhurBilgileriniOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_maliMuhurIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_kaynakDosyaKaydet and ff_kaynakDosyaIndir form an independent pair. When both are
        ''' started on one proxy, their completions can arrive in either order, because the requests
        ''' travel separately.
        ''' </summary>
        Private ff_kaynakDosyaKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kaynakDosyaIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_modulMesajlariOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The ceviri fields from here through ff_ceviriMesajlariniUretOperationCompleted mix
        ''' singular and plural stems: Mesaji versus Mesajlari. ff_ceviriMesajiOku and
        ''' ff_ceviriMesajlariListele are therefore different members, and so are their events.
        ''' </summary>
        Private ff_ceviriMesajlariListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_ceviriMesajiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_ceviriMesajiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_ceviriOnerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_ceviriMesajlariniUretOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The events paired with these fields are Public, so any code holding a proxy can attach
        ''' handlers with AddHandler. Only code inside Velvoro can use RaiseEvent on them, and when
        ''' no handler is attached RaiseEvent does nothing and reports no error.
        ''' </summary>
        Private ff_ulkeListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_ulkeOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_ulkeKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_sirketYevmiyeTarihiOku and ff_sirketYevmiyeTarihiDegistir complete independently. A
        ''' caller that needs a fresh read after a change has to start the read from the change's
        ''' completion handler. Starting both back to back gives no ordering guarantee.
        ''' </summary>
        Private ff_sirketYevmiyeTarihiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sirketYevmiyeTarihiDegistirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Handlers attached to ff_sirketIslemYapCompleted run in the order they were added. If one
        ''' throws, the handlers after it are skipped for that raise, because a multicast delegate
        ''' stops at the first exception.
        ''' </summary>
        Private ff_sirketIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_grupIciFirmaCariKartlariListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonCariKartlariListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each event such as ff_ikPersonelEksikBilgileriRaporuCompleted keeps a reference to every
        ''' attached handler's target object. A long-lived proxy therefore keeps a subscribing form
        ''' alive until the handler is removed with RemoveHandler.
        ''' </summary>
        Private ff_ikPersonelEksikBilgileriRaporuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RemoveHandler detaches only a delegate equal to the one that was added. Two delegates
        ''' built with AddressOf on the same instance and method are equal. Two lambda expressions
        ''' never are, so a lambda added as a handler has to be kept in a variable if it will ever
        ''' be removed.
        ''' </summary>
        Private ff_kullaniciEsitlemeOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullaniciGecerlilikKontroluOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The eight kullanimKilavuzu fields starting here each pair with their own event. A screen
        ''' that loads several parts, such as Oku, FormlariOku, DetayOku and RtfOku, gets a separate
        ''' completion for each. It has to handle them arriving in any order.
        ''' </summary>
        Private ff_kullanimKilavuzuListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullanimKilavuzuOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullanimKilavuzuFormlariOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullanimKilavuzuDetayOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullanimKilavuzuRtfOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullanimKilavuzuBaslikSilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullanimKilavuzuSiralamayiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_kullanimKilavuzuSiralamayiKaydet and ff_kullanimKilavuzuKaydet are separate members
        ''' despite the shared stem. Wiring only the Kaydet event will not report completion of the
        ''' Siralamayi variant.
        ''' </summary>
        Private ff_kullanimKilavuzuKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A form can declare a Velvoro variable WithEvents and connect methods to events such as
        ''' ff_sirketEdefterDurumListeleCompleted with Handles clauses. Those connections move to a
        ''' new object when the variable is assigned another proxy, and they are dropped when it is
        ''' set to Nothing.
        ''' </summary>
        Private ff_sirketEdefterDurumListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sirketEdefterAnaliziOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The gorev fields from here through ff_gorevYoneticisiAyarlariniOkuOperationCompleted are
        ''' all independent. ff_gorevTanimi, ff_gorevTanimiKaydet and ff_gorevTanimiSil share a stem
        ''' but not a field or an event.
        ''' </summary>
        Private ff_gorevTanimiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gorevTanimiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gorevAktifPasifOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gorevHataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gorevCalistiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gorevTanimiSilOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' For each event declared with an explicit delegate type, as these are, VB creates a
        ''' hidden backing field named after the event plus Event, such as
        ''' ff_gorevYoneticisiAyarlariniKaydetCompletedEvent. A member added to the class under such
        ''' a name collides with that hidden field.
        ''' </summary>
        Private ff_gorevYoneticisiAyarlariniKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gorevYoneticisiAyarlariniOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_kurListele and ff_kurKopyala are unrelated fields. Assigning a callback to one has no
        ''' effect on the other.
        ''' </summary>
        Private ff_kurListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kurKopyalaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_xsltListesiOku and ff_xsltOku are separated by many lines from the xslt fields at the
        ''' head of the list. Any change meant to cover every xslt operation has to look at both
        ''' places.
        ''' </summary>
        Private ff_xsltListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_xsltOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The konsolidasyon fields here run through
        ''' ff_konsolidasyonKarMasrafMerkeziKaydetOperationCompleted. More konsolidasyon fields
        ''' appear near the end of the list, from
        ''' ff_konsolidasyonYapisiOranlariOkuOperationCompleted on, so the family is split in two.
        ''' </summary>
        Private ff_konsolidasyonCevirimKurlariOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonCevirimKurlariKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_konsolidasyonCevirimKurlariOrtalamaBul shares its stem with the Oku and Kaydet fields
        ''' above it but has its own delegate and event. A handler for either of those two never
        ''' sees this completion.
        ''' </summary>
        Private ff_konsolidasyonCevirimKurlariOrtalamaBulOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonMizanVerisiAlOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonMizanVerileriListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonMizanVerileriSilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonKarMasrafMerkeziOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonKarMasrafMerkeziKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Oku and Kaydet pairs for bilancoTanimi, gelirTablosuTanimi, dipnotTanimi and
        ''' sabitKiymetHareketTablosuTanimi follow one pattern. Each of these fields is still a
        ''' separate member with its own event.
        ''' </summary>
        Private ff_bilancoTanimiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_bilancoTanimiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gelirTablosuTanimiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gelirTablosuTanimiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_dipnotTanimiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_dipnotTanimiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because field names are matched without regard to case,
        ''' ff_sabitKiymetHareketTablosuTanimiOkuOperationCompleted and a spelling differing only in
        ''' capitals would be the same identifier. Check the full list before adding a similar name.
        ''' </summary>
        Private ff_sabitKiymetHareketTablosuTanimiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sabitKiymetHareketTablosuTanimiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_vukKilitle and ff_vukKilitOku differ in their final word. The Kilitle and KilitOku
        ''' fields are two members, and each has its own event.
        ''' </summary>
        Private ff_vukKilitleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_vukKilitOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_sirketKilitListesi, ff_sirketKilitle and ff_sirketleriKilitle form three independent
        ''' completions. The last two are the pair described in the next comment.
        ''' </summary>
        Private ff_sirketKilitListesiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_sirketKilitleOperationCompleted and ff_sirketleriKilitleOperationCompleted on the
        ''' next field are two distinct members with separate events. Code wired to one is not wired
        ''' to the other.
        ''' </summary>
        Private ff_sirketKilitleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sirketleriKilitleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_duyuruOku and ff_duyuruOkundu look alike but are distinct members. A handler attached
        ''' to ff_duyuruOkuCompleted is not called when the Okundu operation finishes.
        ''' </summary>
        Private ff_duyuruOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_duyuruListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_duyuruIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_duyuruOkunduOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_takvimIslemYap and ff_takvimDuzenle are separate fields with separate events, so code
        ''' that must react to both has to subscribe to both.
        ''' </summary>
        Private ff_takvimOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_takvimListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_takvimIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_takvimDuzenleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_sirketKullanicilariListele stands alone, with no Oku or IslemYap partner in this
        ''' class.
        ''' </summary>
        Private ff_sirketKullanicilariListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The resmiTatil trio follows the Oku, Listele and IslemYap pattern. Each field starts as
        ''' Nothing and is independent of the other two.
        ''' </summary>
        Private ff_resmiTatilOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_resmiTatilListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_resmiTatilIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_talepOku and ff_talepVeDokumanOku differ by an inserted VeDokuman and are separate
        ''' members. Further down, ff_talepDokumanOku is a third distinct member with the same Oku
        ''' suffix.
        ''' </summary>
        Private ff_talepOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepVeDokumanOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepGorusmeKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_talepListele, ff_hataTalepListele and ff_talepListeleSayfali each own a field and an
        ''' event. Listing code that switches between the paged and unpaged variants has to move its
        ''' handler too.
        ''' </summary>
        Private ff_talepListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_hataTalepListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepListeleSayfaliOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_talepYonetimiOnayRedIslemiYap is independent of ff_talepIslemYap just above it. A
        ''' handler attached to one does not fire for the other.
        ''' </summary>
        Private ff_talepYonetimiOnayRedIslemiYapOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepDokumanOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepDokumanIslemYapOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The fields ending in Yeni, from here through
        ''' ff_talepListeleSayfaliYeniOperationCompleted, are separate members from their
        ''' counterparts without Yeni near ff_talepOkuOperationCompleted. Each has its own event, so
        ''' subscribing to one event does not subscribe to the other.
        ''' </summary>
        Private ff_hataTalepListeleYeniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepOkuYeniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepGorusmeKaydetYeniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepIslemYapYeniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepDokumanOkuYeniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepDokumanIslemYapYeniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_talepListeleSayfaliYeniOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_weblogListele and ff_weblogSayfaliListele place Sayfali in a different position than
        ''' ff_talepListeleSayfali does. A search for ListeleSayfali will not find this pair.
        ''' </summary>
        Private ff_weblogListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_weblogSayfaliListeleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_weblogKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The tmsBelge fields from here through ff_tmsBelgeDonemleriniOkuOperationCompleted are
        ''' apart from the tmsBelge block near the top of the list. Edits meant for the whole
        ''' tmsBelge family have to cover both blocks.
        ''' </summary>
        Private ff_tmsBelgeTanimlariListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeTanimiKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeTanimiSilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_tmsBelgeDonemleriniOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three baglanti callbacks here are separate fields with separate events, so a handler
        ''' for one of them is independent of the other two.
        ''' </summary>
        Private ff_baglantiKontrolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_baglantiServisKontrolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_baglantiSqlKontrolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_personelKartLoginKontrol is a member of its own, separate from the girisKontrol
        ''' fields below. Its event fires independently of theirs.
        ''' </summary>
        Private ff_personelKartLoginKontrolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_girisKontrol, ff_girisKontrolVersiyon and ff_girisKontrolLojistikTerminal each have
        ''' their own field and event. A handler attached to ff_girisKontrolCompleted is not
        ''' attached to the other two.
        ''' </summary>
        Private ff_girisKontrolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_girisKontrolVersiyonOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_girisKontrolLojistikTerminalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_girisWeb, ff_webYetkiKontrolu, ff_webYetkiliSirketleriOku and ff_girisYonetim are
        ''' four independent members. A caller that depends on one finishing before starting another
        ''' has to chain them through the completion events.
        ''' </summary>
        Private ff_girisWebOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_webYetkiKontroluOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_webYetkiliSirketleriOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_girisYonetimOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_oturumNumarasiAc, ff_oturumNumarasiKapat and ff_oturumNumarasiKontrolEt are not
        ''' adjacent, because KontrolEt sits several fields further down. When started on one proxy,
        ''' the three requests complete in whatever order they return.
        ''' </summary>
        Private ff_oturumNumarasiAcOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_oturumNumarasiKapatOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_ikiAdimliDogrulamaKoduGonder and ff_ikiAdimliDogrulamaKoduKontrol each raise their
        ''' own event. Completion of the Gonder request says nothing about the Kontrol request.
        ''' </summary>
        Private ff_ikiAdimliDogrulamaKoduGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_ikiAdimliDogrulamaKoduKontrolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_kullaniciSifreDegistirBilgileriGuncelle, ff_sifreDegistir, ff_sifreDegistirPersonel
        ''' and, much further down, ff_sifreSifirla are four separate members. A handler for one
        ''' does not cover any of the others.
        ''' </summary>
        Private ff_kullaniciSifreDegistirBilgileriGuncelleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sifreDegistirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sifreDegistirPersonelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_oturumNumarasiKontrolEtOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_kullaniciDogrulama is distinct from the two KullaniciDogrulamaPostasi fields that
        ''' follow. Their shared stem does not make them share a callback or an event.
        ''' </summary>
        Private ff_kullaniciDogrulamaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name and the next start with a capital K after ff_, unlike the rest of the list. VB
        ''' identifiers ignore case, so adding a member that differs from one of these only in case
        ''' would be a duplicate declaration rather than a second field.
        ''' </summary>
        Private ff_KullaniciDogrulamaPostasiYenidenGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_KullaniciDogrulamaPostasiTopluGonderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The gerekliDosya fields run through ff_gerekliDosyaListesiOperationCompleted.
        ''' ff_gerekliVersiyonDosyaIndir breaks the prefix with Versiyon in the middle, so a search
        ''' for gerekliDosya misses it.
        ''' </summary>
        Private ff_gerekliDosyaKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gerekliDosyaBilgisiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gerekliDosyaKaynakOlusturOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gerekliDosyaVersiyonlaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gerekliDosyaIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gerekliVersiyonDosyaIndirOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_gerekliDosyaListesiOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_kartSinifBilgisiOku lacks the global prefix that ff_globalKartSinifKaydet and
        ''' ff_globalKartSinifSil carry, so a search for globalKartSinif misses it.
        ''' </summary>
        Private ff_kartSinifBilgisiOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_globalKartSinifKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_globalKartSinifSilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sifreSifirlaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_yeniAcilanCarilerRaporuOku and ff_topluCariKartDuzenle are unrelated members. Each
        ''' completion is reported only through its own event.
        ''' </summary>
        Private ff_yeniAcilanCarilerRaporuOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_topluCariKartDuzenleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kullaniciYetkiliSirketVeModulleriOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_cezayirHesapTurleriOku and ff_cezayirHesapTurleriKaydet form an Oku and Kaydet pair
        ''' like several others here, and each keeps its own delegate.
        ''' </summary>
        Private ff_cezayirHesapTurleriOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_cezayirHesapTurleriKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_yetkiGruplariniOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_evrakSablonEkle and ff_evrakSablonSil pair with separate events. Code that tracks
        ''' both has to attach a handler to each.
        ''' </summary>
        Private ff_evrakSablonEkleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_evrakSablonSilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_sirketKopyalamaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ff_errorKaydet is an ordinary member like the others. Any completion handler attached to
        ''' its event runs under the same threading rules as the rest.
        ''' </summary>
        Private ff_errorKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The kasaBankaBakiye fields from here, ending in Oku, Rapor and Kaydet, are three
        ''' independent completions, so nothing orders them relative to one another.
        ''' </summary>
        Private ff_kasaBankaBakiyeOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kasaBankaBakiyeRaporOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_kasaBankaBakiyeKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_versiyonGunluguOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This group starts the second konsolidasyon block. ff_konsolidasyonSirketleriOku and
        ''' ff_konsolidasyonSirketleriKaydet are separated by ff_azinlikRaporuParametreleriniOku,
        ''' yet they still pair only with their own events.
        ''' </summary>
        Private ff_konsolidasyonYapisiOranlariOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_konsolidasyonSirketleriOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ff_azinlikRaporuParametreleriniOkuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last callback field before the Boolean below. A new operation added after it
        ''' needs both a new SendOrPostCallback field and a new event.
        ''' </summary>
        Private ff_konsolidasyonSirketleriKaydetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Velvoro is Partial, so its declarations may be spread over several files, and every
        ''' field and event name must be unique across all of them, ignoring case. This Boolean
        ''' starts False like any Boolean field and is per instance, so setting it on one proxy
        ''' leaves every other proxy at its own value.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event ff_xsltKaydetCompleted As ff_xsltKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_xsltSilCompleted As ff_xsltSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketXsltLogoImzaOkuCompleted As ff_sirketXsltLogoImzaOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketXsltLogoImzaKaydetCompleted As ff_sirketXsltLogoImzaKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_xsltTanimliSirketleriOkuCompleted As ff_xsltTanimliSirketleriOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_xsltOnizlemeCompleted As ff_xsltOnizlemeCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_xsltDosyasiOkuCompleted As ff_xsltDosyasiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hakedisListesiOkuCompleted As ff_hakedisListesiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hakedisOkuCompleted As ff_hakedisOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hakedisKaydetCompleted As ff_hakedisKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hakedisSilCompleted As ff_hakedisSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hakedisTahsilatDetayOkuCompleted As ff_hakedisTahsilatDetayOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hakedisTahsilatDetayKaydetCompleted As ff_hakedisTahsilatDetayKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_vergiTcKimlikNoDogrulaCompleted As ff_vergiTcKimlikNoDogrulaCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeDonemleriKaydetCompleted As ff_tmsBelgeDonemleriKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeDonemiTanimiSilCompleted As ff_tmsBelgeDonemiTanimiSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuCompleted As ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetCompleted As ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeDonemleriniSirketKontrolleriniYapCompleted As ff_tmsBelgeDonemleriniSirketKontrolleriniYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtCompleted As ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeArsivIcinTanimOkuCompleted As ff_tmsBelgeArsivIcinTanimOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_topluRaporSirketleriOkuCompleted As ff_topluRaporSirketleriOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeArsiviOkuCompleted As ff_tmsBelgeArsiviOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeIndirCompleted As ff_tmsBelgeIndirCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeKaydetCompleted As ff_tmsBelgeKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeSilCompleted As ff_tmsBelgeSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_uyariServisleriCalismaBilgileriOkuCompleted As ff_uyariServisleriCalismaBilgileriOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_uyariServisiDurumuUpdateEtCompleted As ff_uyariServisiDurumuUpdateEtCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_uyariServisiCalismaDurumuCompleted As ff_uyariServisiCalismaDurumuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_naceKoduListeleCompleted As ff_naceKoduListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_naceKoduOkuCompleted As ff_naceKoduOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_naceKoduIslemYapCompleted As ff_naceKoduIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_musavirBilgileriniOkuCompleted As ff_musavirBilgileriniOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_musavirIslemYapCompleted As ff_musavirIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_maliMuhurListeleCompleted As ff_maliMuhurListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_maliMuhurBilgileriniOkuCompleted As ff_maliMuhurBilgileriniOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_maliMuhurIslemYapCompleted As ff_maliMuhurIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kaynakDosyaKaydetCompleted As ff_kaynakDosyaKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kaynakDosyaIndirCompleted As ff_kaynakDosyaIndirCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_modulMesajlariOkuCompleted As ff_modulMesajlariOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ceviriMesajlariListeleCompleted As ff_ceviriMesajlariListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ceviriMesajiOkuCompleted As ff_ceviriMesajiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ceviriMesajiKaydetCompleted As ff_ceviriMesajiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ceviriOnerCompleted As ff_ceviriOnerCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ceviriMesajlariniUretCompleted As ff_ceviriMesajlariniUretCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ulkeListeleCompleted As ff_ulkeListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ulkeOkuCompleted As ff_ulkeOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ulkeKaydetCompleted As ff_ulkeKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketYevmiyeTarihiOkuCompleted As ff_sirketYevmiyeTarihiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketYevmiyeTarihiDegistirCompleted As ff_sirketYevmiyeTarihiDegistirCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketIslemYapCompleted As ff_sirketIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_grupIciFirmaCariKartlariListeleCompleted As ff_grupIciFirmaCariKartlariListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonCariKartlariListeleCompleted As ff_konsolidasyonCariKartlariListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ikPersonelEksikBilgileriRaporuCompleted As ff_ikPersonelEksikBilgileriRaporuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullaniciEsitlemeOkuCompleted As ff_kullaniciEsitlemeOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullaniciGecerlilikKontroluCompleted As ff_kullaniciGecerlilikKontroluCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuListeleCompleted As ff_kullanimKilavuzuListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuOkuCompleted As ff_kullanimKilavuzuOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuFormlariOkuCompleted As ff_kullanimKilavuzuFormlariOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuDetayOkuCompleted As ff_kullanimKilavuzuDetayOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuRtfOkuCompleted As ff_kullanimKilavuzuRtfOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuBaslikSilCompleted As ff_kullanimKilavuzuBaslikSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuSiralamayiKaydetCompleted As ff_kullanimKilavuzuSiralamayiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullanimKilavuzuKaydetCompleted As ff_kullanimKilavuzuKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketEdefterDurumListeleCompleted As ff_sirketEdefterDurumListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketEdefterAnaliziCompleted As ff_sirketEdefterAnaliziCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevTanimiCompleted As ff_gorevTanimiCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevTanimiKaydetCompleted As ff_gorevTanimiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevAktifPasifCompleted As ff_gorevAktifPasifCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevHataCompleted As ff_gorevHataCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevCalistiCompleted As ff_gorevCalistiCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevTanimiSilCompleted As ff_gorevTanimiSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevYoneticisiAyarlariniKaydetCompleted As ff_gorevYoneticisiAyarlariniKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gorevYoneticisiAyarlariniOkuCompleted As ff_gorevYoneticisiAyarlariniOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kurListeleCompleted As ff_kurListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kurKopyalaCompleted As ff_kurKopyalaCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_xsltListesiOkuCompleted As ff_xsltListesiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_xsltOkuCompleted As ff_xsltOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonCevirimKurlariOkuCompleted As ff_konsolidasyonCevirimKurlariOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonCevirimKurlariKaydetCompleted As ff_konsolidasyonCevirimKurlariKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonCevirimKurlariOrtalamaBulCompleted As ff_konsolidasyonCevirimKurlariOrtalamaBulCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonMizanVerisiAlCompleted As ff_konsolidasyonMizanVerisiAlCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonMizanVerileriListesiOkuCompleted As ff_konsolidasyonMizanVerileriListesiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonMizanVerileriSilCompleted As ff_konsolidasyonMizanVerileriSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonKarMasrafMerkeziOkuCompleted As ff_konsolidasyonKarMasrafMerkeziOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonKarMasrafMerkeziKaydetCompleted As ff_konsolidasyonKarMasrafMerkeziKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_bilancoTanimiOkuCompleted As ff_bilancoTanimiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_bilancoTanimiKaydetCompleted As ff_bilancoTanimiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gelirTablosuTanimiOkuCompleted As ff_gelirTablosuTanimiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gelirTablosuTanimiKaydetCompleted As ff_gelirTablosuTanimiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_dipnotTanimiOkuCompleted As ff_dipnotTanimiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_dipnotTanimiKaydetCompleted As ff_dipnotTanimiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sabitKiymetHareketTablosuTanimiOkuCompleted As ff_sabitKiymetHareketTablosuTanimiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sabitKiymetHareketTablosuTanimiKaydetCompleted As ff_sabitKiymetHareketTablosuTanimiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_vukKilitleCompleted As ff_vukKilitleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_vukKilitOkuCompleted As ff_vukKilitOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketKilitListesiCompleted As ff_sirketKilitListesiCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketKilitleCompleted As ff_sirketKilitleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketleriKilitleCompleted As ff_sirketleriKilitleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_duyuruOkuCompleted As ff_duyuruOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_duyuruListeleCompleted As ff_duyuruListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_duyuruIslemYapCompleted As ff_duyuruIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_duyuruOkunduCompleted As ff_duyuruOkunduCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_takvimOkuCompleted As ff_takvimOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_takvimListeleCompleted As ff_takvimListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_takvimIslemYapCompleted As ff_takvimIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_takvimDuzenleCompleted As ff_takvimDuzenleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketKullanicilariListeleCompleted As ff_sirketKullanicilariListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_resmiTatilOkuCompleted As ff_resmiTatilOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_resmiTatilListeleCompleted As ff_resmiTatilListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_resmiTatilIslemYapCompleted As ff_resmiTatilIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepOkuCompleted As ff_talepOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepVeDokumanOkuCompleted As ff_talepVeDokumanOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepGorusmeKaydetCompleted As ff_talepGorusmeKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepListeleCompleted As ff_talepListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hataTalepListeleCompleted As ff_hataTalepListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepListeleSayfaliCompleted As ff_talepListeleSayfaliCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepIslemYapCompleted As ff_talepIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepYonetimiOnayRedIslemiYapCompleted As ff_talepYonetimiOnayRedIslemiYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepDokumanOkuCompleted As ff_talepDokumanOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepDokumanIslemYapCompleted As ff_talepDokumanIslemYapCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_hataTalepListeleYeniCompleted As ff_hataTalepListeleYeniCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepOkuYeniCompleted As ff_talepOkuYeniCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepGorusmeKaydetYeniCompleted As ff_talepGorusmeKaydetYeniCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepIslemYapYeniCompleted As ff_talepIslemYapYeniCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepDokumanOkuYeniCompleted As ff_talepDokumanOkuYeniCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepDokumanIslemYapYeniCompleted As ff_talepDokumanIslemYapYeniCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_talepListeleSayfaliYeniCompleted As ff_talepListeleSayfaliYeniCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_weblogListeleCompleted As ff_weblogListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_weblogSayfaliListeleCompleted As ff_weblogSayfaliListeleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_weblogKaydetCompleted As ff_weblogKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeTanimlariListesiOkuCompleted As ff_tmsBelgeTanimlariListesiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeTanimiKaydetCompleted As ff_tmsBelgeTanimiKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeTanimiSilCompleted As ff_tmsBelgeTanimiSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_tmsBelgeDonemleriniOkuCompleted As ff_tmsBelgeDonemleriniOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_baglantiKontrolCompleted As ff_baglantiKontrolCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_baglantiServisKontrolCompleted As ff_baglantiServisKontrolCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_baglantiSqlKontrolCompleted As ff_baglantiSqlKontrolCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_personelKartLoginKontrolCompleted As ff_personelKartLoginKontrolCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_girisKontrolCompleted As ff_girisKontrolCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_girisKontrolVersiyonCompleted As ff_girisKontrolVersiyonCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_girisKontrolLojistikTerminalCompleted As ff_girisKontrolLojistikTerminalCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_girisWebCompleted As ff_girisWebCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_webYetkiKontroluCompleted As ff_webYetkiKontroluCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_webYetkiliSirketleriOkuCompleted As ff_webYetkiliSirketleriOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_girisYonetimCompleted As ff_girisYonetimCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_oturumNumarasiAcCompleted As ff_oturumNumarasiAcCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_oturumNumarasiKapatCompleted As ff_oturumNumarasiKapatCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ikiAdimliDogrulamaKoduGonderCompleted As ff_ikiAdimliDogrulamaKoduGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_ikiAdimliDogrulamaKoduKontrolCompleted As ff_ikiAdimliDogrulamaKoduKontrolCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullaniciSifreDegistirBilgileriGuncelleCompleted As ff_kullaniciSifreDegistirBilgileriGuncelleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sifreDegistirCompleted As ff_sifreDegistirCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sifreDegistirPersonelCompleted As ff_sifreDegistirPersonelCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_oturumNumarasiKontrolEtCompleted As ff_oturumNumarasiKontrolEtCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullaniciDogrulamaCompleted As ff_kullaniciDogrulamaCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_KullaniciDogrulamaPostasiYenidenGonderCompleted As ff_KullaniciDogrulamaPostasiYenidenGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_KullaniciDogrulamaPostasiTopluGonderCompleted As ff_KullaniciDogrulamaPostasiTopluGonderCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gerekliDosyaKaydetCompleted As ff_gerekliDosyaKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gerekliDosyaBilgisiOkuCompleted As ff_gerekliDosyaBilgisiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gerekliDosyaKaynakOlusturCompleted As ff_gerekliDosyaKaynakOlusturCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gerekliDosyaVersiyonlaCompleted As ff_gerekliDosyaVersiyonlaCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gerekliDosyaIndirCompleted As ff_gerekliDosyaIndirCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gerekliVersiyonDosyaIndirCompleted As ff_gerekliVersiyonDosyaIndirCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_gerekliDosyaListesiCompleted As ff_gerekliDosyaListesiCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kartSinifBilgisiOkuCompleted As ff_kartSinifBilgisiOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_globalKartSinifKaydetCompleted As ff_globalKartSinifKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_globalKartSinifSilCompleted As ff_globalKartSinifSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sifreSifirlaCompleted As ff_sifreSifirlaCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_yeniAcilanCarilerRaporuOkuCompleted As ff_yeniAcilanCarilerRaporuOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_topluCariKartDuzenleCompleted As ff_topluCariKartDuzenleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kullaniciYetkiliSirketVeModulleriOkuCompleted As ff_kullaniciYetkiliSirketVeModulleriOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_cezayirHesapTurleriOkuCompleted As ff_cezayirHesapTurleriOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_cezayirHesapTurleriKaydetCompleted As ff_cezayirHesapTurleriKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_yetkiGruplariniOkuCompleted As ff_yetkiGruplariniOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_evrakSablonEkleCompleted As ff_evrakSablonEkleCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_evrakSablonSilCompleted As ff_evrakSablonSilCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_sirketKopyalamaCompleted As ff_sirketKopyalamaCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_errorKaydetCompleted As ff_errorKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kasaBankaBakiyeOkuCompleted As ff_kasaBankaBakiyeOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kasaBankaBakiyeRaporCompleted As ff_kasaBankaBakiyeRaporCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_kasaBankaBakiyeKaydetCompleted As ff_kasaBankaBakiyeKaydetCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_versiyonGunluguOkuCompleted As ff_versiyonGunluguOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonYapisiOranlariOkuCompleted As ff_konsolidasyonYapisiOranlariOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonSirketleriOkuCompleted As ff_konsolidasyonSirketleriOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_azinlikRaporuParametreleriniOkuCompleted As ff_azinlikRaporuParametreleriniOkuCompletedEventHandler
        
        '''<remarks/>
        Public Event ff_konsolidasyonSirketleriKaydetCompleted As ff_konsolidasyonSirketleriKaydetCompletedEventHandler
        
    End Class
    
End Namespace
