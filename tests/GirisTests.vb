''' <summary>
''' Exercises the user and password step of the login window against StubSunucu. It covers a good
''' login, each kind of refusal, login through the second server when the first does not answer, and
''' offline login. The offline test first logs in online within the same test, because a successful
''' login leaves files named after the user in GeciciPath. Each refusal is checked through
''' MesajKutusu's collected text or the error provider.
''' </summary>
Public Class GirisTests

    <Fact>
    Public Sub Job09_GoodUserReachesModuleChoice()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    GirisYap(frm, "ali", "Ali.12345!")
                    ' Tumu gathers the text of every message shown, so an empty string means the
                    ' login showed none.
                    Assert.Equal("", mesajlar.Tumu)
                    Assert.True(frm.PanelSirketVeModulSec.Visible)
                    Assert.Equal(1, AktifUserId)
                    ' A successful login writes two files named after the user into GeciciPath.
                    Assert.True(IO.File.Exists(IO.Path.Combine(GeciciPath, "Velvoro.ali")))
                    Assert.True(IO.File.Exists(IO.Path.Combine(GeciciPath, "Velvoro.ali.xml")))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job09_RefusedLogins()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    ' Empty user and password are reported through the error provider on both
                    ' boxes rather than through a message.
                    GirisYap(frm, "", "")
                    Assert.Equal(BosAlanUyarisi, frm.DxErrorProvider1.GetError(frm.TextEditUser))
                    Assert.Equal(BosAlanUyarisi, frm.DxErrorProvider1.GetError(frm.TextEditPassword))

                    GirisYap(frm, "ali", "yanlis")
                    Assert.Contains("İsim ya da parola hatası", mesajlar.Tumu)
                    ' After a refused login the user box must be enabled again for another try.
                    Assert.True(frm.TextEditUser.Enabled)
                    Assert.False(frm.PanelSirketVeModulSec.Visible)

                    GirisYap(frm, "engelli", "Engelli.12345!")
                    Assert.Contains("Kullanıcı hesabı pasif durumdadır.", mesajlar.Tumu)

                    ' This account is refused by the local network IP address check and stays
                    ' before the module step.
                    GirisYap(frm, "ipli", "Ipli.12345!")
                    Assert.Contains("yerel ağ ip adres", mesajlar.Tumu)
                    Assert.False(frm.PanelSirketVeModulSec.Visible)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job09_LocalServerWhenCentralIsDown()
        FormIsParcaciginda(
            Sub()
                ' The second argument is the local server; while the first address does not
                ' answer, login must succeed through it.
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi("http://127.0.0.1:9", stub.Adres)
                    GirisYap(frm, "ali", "Ali.12345!")
                    Assert.True(frm.PanelSirketVeModulSec.Visible)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job09_OfflineLoginWithSavedHash()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    GirisYap(frm, "ali", "Ali.12345!")
                End Using
                ' The central server does not answer, so only the saved login can be checked. A
                ' wrong password is refused with a reference to the earlier successful login, and
                ' the right one leads to offline work. The two queued answers are taken by the
                ' prompts in order.
                Using mesajlar As New MesajKutusu(DialogResult.OK, DialogResult.Yes), frm As LOGIN = GirisPenceresi("http://127.0.0.1:9")
                    GirisYap(frm, "ali", "yanlis")
                    Assert.Contains("daha önce başarılı bir giriş", mesajlar.Tumu)
                    GirisYap(frm, "ali", "Ali.12345!")
                    Assert.Contains("Çevrimdışı çalışılacak", mesajlar.Tumu)
                    Assert.False(Online)
                    Assert.True(frm.PanelSirketVeModulSec.Visible)
                    Assert.Contains("MUHASEBE", frm.ComboBoxEditModul.Items.Cast(Of String))
                End Using
                ' Yerel sunucu da tanımlı ve kapalıyken çevrimdışı giriş aynı çalışır.
                Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi("http://127.0.0.1:9", "http://127.0.0.1:10")
                    GirisYap(frm, "ali", "Ali.12345!")
                    ' The failed local server connection is reported, and the login still reaches
                    ' the module step.
                    Assert.Contains("Yerel sunucuya bağlantı kurulamadı", mesajlar.Tumu)
                    Assert.True(frm.PanelSirketVeModulSec.Visible, mesajlar.Tumu)
                End Using
            End Sub)
    End Sub

End Class
