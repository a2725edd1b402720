''' <summary>
''' Tests the password and profile dialog (SIFREDEGISTIR) that the login flow raises. Each test runs
''' on the shared form thread through FormIsParcaciginda and starts one StubSunucu, whose data
''' persists across the LOGIN windows opened inside it. For each window, a MesajKutusu is told how
''' to handle SIFREDEGISTIR as soon as it appears: fill it through Kaydet, fill part of it, or close
''' it. GirisYap then drives the login. Assertions read the captured message box texts, the LOGIN
''' panels and the stub's XML data file. The last test drives SIFREDEGISTIR directly, checking one
''' rule per input and then a date round trip.
''' </summary>
Public Class SifreTests

    ''' <summary>
    ''' Fills every profile field with values that pass the dialog's checks, then saves. The
    ''' password boxes are written only while txtYeniSifre is enabled, so the same helper also works
    ''' when the dialog asks only for profile data. Callers pass an empty password in that case.
    ''' </summary>
    Private Shared Sub Kaydet(frm As Form, sifre As String)
        Dim f As SIFREDEGISTIR = CType(frm, SIFREDEGISTIR)
        If f.txtYeniSifre.Enabled Then
            f.txtYeniSifre.Text = sifre
            f.txtYeniSifre2.Text = sifre
        End If
        f.txtBirimi.Text = "Muhasebe"
        f.txtEposta.Text = "kullanici@vendor.example"
        f.txtTelefon.Text = "5550100099"
        f.txtMernis.Text = "12345678901"
        ' PerformClick runs the save handler synchronously on the form thread, so any message box
        ' it opens is caught by the MesajKutusu timer.
        f.ButtonKaydet.PerformClick()
    End Sub

    <Fact>
    Public Sub Job11_InitialPasswordIsReplacedAndUsedAtTheNextLogin()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu
                    Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                        ' The handler is registered before GirisYap because the dialog opens
                        ' during the login itself, and the timer matches it by type name.
                        mesajlar.FormGelince("SIFREDEGISTIR", Sub(f) Kaydet(f, "Yeni.12345!"))
                        GirisYap(frm, "yeni", "velvoro")
                        ' Bekle keeps pumping messages so the queued dialog callback and its save
                        ' can finish before the panel is checked.
                        Bekle(Function() frm.PanelSirketVeModulSec.Visible)
                        Assert.Contains("yeni verilmiş ya da sıfırlanmış", mesajlar.Tumu)
                        Assert.True(frm.PanelSirketVeModulSec.Visible, mesajlar.Tumu)
                    End Using
                    ' A new window on the same stub checks that the save was stored: the initial
                    ' password is now refused and the new one is accepted.
                    Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                        GirisYap(frm, "yeni", "velvoro")
                        Assert.Contains("İsim ya da parola hatası", mesajlar.Tumu)
                        GirisYap(frm, "yeni", "Yeni.12345!")
                        Assert.True(frm.PanelSirketVeModulSec.Visible, mesajlar.Tumu)
                    End Using
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job11_OverduePasswordAndMissingProfileOpenTheForm()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu
                    Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                        mesajlar.FormGelince("SIFREDEGISTIR", Sub(f) Kaydet(f, "Eski.67890!"))
                        GirisYap(frm, "eski", "Eski.12345!")
                        Bekle(Function() frm.PanelSirketVeModulSec.Visible)
                        Assert.Contains("Şifreniz en son 01.01.2020", mesajlar.Tumu)
                        Assert.True(frm.PanelSirketVeModulSec.Visible, mesajlar.Tumu)
                    End Using
                    Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                        ' Starts as True so the Assert.False below can pass only if the callback
                        ' actually ran and saw a disabled password box.
                        Dim sifreKutusuAcik As Boolean = True
                        mesajlar.FormGelince("SIFREDEGISTIR", Sub(f)
                                                                    sifreKutusuAcik = CType(f, SIFREDEGISTIR).txtYeniSifre.Enabled
                                                                    ' The empty password is never written, because
                                                                    ' Kaydet skips disabled password boxes; only the
                                                                    ' profile fields are filled.
                                                                    Kaydet(f, "")
                                                                End Sub)
                        GirisYap(frm, "eksik", "Eksik.12345!")
                        Bekle(Function() frm.PanelSirketVeModulSec.Visible)
                        Assert.Contains("bilgilerinizin sunucuda eksik", mesajlar.Tumu)
                        Assert.False(sifreKutusuAcik)
                        Assert.True(frm.PanelSirketVeModulSec.Visible, mesajlar.Tumu)
                    End Using
                    ' Yabancı uyruklu kullanıcıdan kimlik numarası istenmez.
                    Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                        mesajlar.FormGelince("SIFREDEGISTIR", Sub(f)
                                                                    ' Only the e-mail field is written; the other fields
                                                                    ' keep whatever the dialog loaded, and the save must
                                                                    ' still succeed.
                                                                    CType(f, SIFREDEGISTIR).txtEposta.Text = "yabanci@vendor.example"
                                                                    CType(f, SIFREDEGISTIR).ButtonKaydet.PerformClick()
                                                                End Sub)
                        GirisYap(frm, "yabanci", "Yabanci.12345!")
                        Bekle(Function() frm.PanelSirketVeModulSec.Visible)
                        Assert.True(frm.PanelSirketVeModulSec.Visible, mesajlar.Tumu)
                    End Using
                    Dim kayitlar As New DataSet
                    ' Reads the stub's data file after all three logins, to show that each save
                    ' reached its store. Select(...)(0) throws if the row is missing.
                    kayitlar.ReadXml(IO.Path.Combine(stub.VeriKlasoru, "Velvoro.xml"))
                    Dim eksik As DataRow = kayitlar.Tables("Kullanicilar").Select("kullaniciadi='eksik'")(0)
                    Assert.Equal("kullanici@vendor.example", eksik("eposta"))
                    Assert.Equal("12345678901", eksik("tckimlikno"))
                    Assert.Equal("yabanci@vendor.example", kayitlar.Tables("Kullanicilar").Select("kullaniciadi='yabanci'")(0)("eposta"))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job11_ClosingTheFormWithoutSavingEndsTheLogin()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu
                    ' These are the three accounts that the other tests send into the dialog. For
                    ' each one, closing the dialog without saving must end the login.
                    For Each kullanici As String() In {({"yeni", "velvoro"}), ({"eski", "Eski.12345!"}), ({"eksik", "Eksik.12345!"})}
                        Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                            mesajlar.FormGelince("SIFREDEGISTIR", Sub(f) f.Close())
                            GirisYap(frm, kullanici(0), kullanici(1))
                            ' Son returns only the last captured text, so the end-of-login notice
                            ' must be the final message box shown.
                            Assert.Contains("sisteme girişiniz yapıl", mesajlar.Son)
                            Assert.True(frm.IsDisposed)
                            ' Program kapanır; modül seçimine geçilmez.
                            Assert.Empty(frm.ComboBoxEditModul.Items)
                        End Using
                    Next
                    ' Süresi içinde hiç giriş yapmamış kullanıcının oturumu engellenir; program kapanır.
                    Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                        ' No FormGelince handler is registered, because this account is refused
                        ' before any dialog opens.
                        GirisYap(frm, "suresi", "velvoro")
                        Assert.Contains("oturum açmanız engellenmiştir", mesajlar.Tumu)
                        Assert.True(frm.IsDisposed)
                        Assert.Empty(frm.ComboBoxEditModul.Items)
                    End Using
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job11_PasswordAndProfileRules()
        FormIsParcaciginda(
            Sub()
                ' Sets the current password that the "must differ from current" rule compares
                ' against at the Eski.12345! case below.
                AktifUserPassword = "Eski.12345!"
                Using mesajlar As New MesajKutusu, f As New SIFREDEGISTIR("Türkçe")
                    f.Show()
                    ' Writes all six fields, notes how many messages have been captured, clicks
                    ' save, then waits up to 5 seconds for a new box and returns its text. If no
                    ' box appears, Son still holds the previous case's text.
                    Dim dene = Function(sifre As String, tekrar As String, birim As String, eposta As String, telefon As String, kimlik As String) As String
                                   f.txtYeniSifre.Text = sifre : f.txtYeniSifre2.Text = tekrar : f.txtBirimi.Text = birim
                                   f.txtEposta.Text = eposta : f.txtTelefon.Text = telefon : f.txtMernis.Text = kimlik
                                   Dim sayi As Integer = mesajlar.Metinler.Count
                                   f.ButtonKaydet.PerformClick()
                                   Bekle(Function() mesajlar.Metinler.Count > sayi, 5)
                                   Return mesajlar.Son
                               End Function
                    ' Each case breaks one rule while keeping the rest valid. For example, "Ab.1"
                    ' has an upper-case letter, a lower-case letter, a digit and a symbol, but
                    ' only 4 characters, so it must fail the length check.
                    Assert.Contains("yeni şifrenizi giriniz", dene("", "", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("en az 9 karakter", dene("Ab.1", "Ab.1", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("bir büyük harf", dene("kucuk.12345", "kucuk.12345", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("bir küçük harf", dene("BUYUK.12345", "BUYUK.12345", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("rakam", dene("Harfler.abc", "Harfler.abc", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("sembol", dene("Harfler123", "Harfler123", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("tekrar yazarken", dene("Yeni.12345!", "Yeni.12345?", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("mevcut şifrenizden farklı", dene("Eski.12345!", "Eski.12345!", "Birim", "a@b.example", "555", "12345678901"))
                    Assert.Contains("geçerli bir birim", dene("Yeni.12345!", "Yeni.12345!", "B", "a@b.example", "555", "12345678901"))
                    Assert.Contains("geçerli bir eposta", dene("Yeni.12345!", "Yeni.12345!", "Birim", "eposta", "555", "12345678901"))
                    ' A mixed-case e-mail paired with a short phone number must reach the phone
                    ' check, so upper case alone does not fail the e-mail rule.
                    Assert.Contains("telefon numarası", dene("Yeni.12345!", "Yeni.12345!", "Birim", "Ali.Veli@Vendor.Example", "55", "12345678901"))
                    Assert.Contains("telefon numarası", dene("Yeni.12345!", "Yeni.12345!", "Birim", "a@b.example", "55", "12345678901"))
                    Assert.Contains("TC.kimlik", dene("Yeni.12345!", "Yeni.12345!", "Birim", "a@b.example", "555", "1234"))
                    ' With the flag set, the 4-digit ID no longer stops the save at the ID check.
                    ' With dtKullanici cleared, the save path ends in its failure message instead.
                    f.yabanciuyruklu = True
                    f.dtKullanici = Nothing
                    Assert.Contains("Bilgiler kaydedilemedi", dene("Yeni.12345!", "Yeni.12345!", "Birim", "a@b.example", "555", "1234"))
                End Using
                ' Sunucuya giden tablonun tarihleri saatleriyle birlikte geri açılır.
                Dim tablo As New DataTable("Kullanicilar")
                tablo.Columns.Add("sifreyenilemetarihi", GetType(Date))
                tablo.Rows.Add(New Date(2026, 12, 15, 13, 45, 30))
                Dim ds As New DataSet
                ds.Tables.Add(tablo)
                ' Converting the DataSet to string form and back must keep hours, minutes and
                ' seconds, not only the day.
                Assert.Equal(New Date(2026, 12, 15, 13, 45, 30), TarihDuzeltStringToDate(TarihDuzeltDateToString(ds)).Tables("Kullanicilar").Rows(0)("sifreyenilemetarihi"))
            End Sub)
    End Sub

End Class
