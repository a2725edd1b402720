''' <summary>
''' Covers what follows a successful password check. This includes hidden key sequences, two-step
''' verification by mailed code, the module, company and year choice, and the checks, cleanup,
''' update and module start behind the Enter button. Tests drive LOGIN against StubSunucu. They read
''' results from the combos, the global dsLogin, and the settings and module argument files in
''' Klasor. Order inside each test matters, because later steps reuse selections and filter states
''' set by earlier ones.
''' </summary>
Public Class ModulTests

    <Fact>
    Public Sub Job10_SpecialKeysShowHiddenUserAndModules()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.F5 Or Keys.Shift))
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.F6 Or Keys.Shift))
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.F7 Or Keys.Control))
                    ' After three of the four key combinations the hidden user icon must still be
                    ' hidden; only the fourth shows it.
                    Assert.False(frm.PictureBoxHiddenUser.Visible)
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.F8 Or Keys.Control))
                    Assert.True(frm.PictureBoxHiddenUser.Visible)
                    GirisYap(frm, "ali", "Ali.12345!")
                    ' The same key sequence also adds the report module to the modules offered
                    ' after login.
                    Assert.Contains("RAPOR", frm.ComboBoxEditModul.Items.Cast(Of String))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job12_TwoStepVerification()
        FormIsParcaciginda(
            Sub()
                ' The three queued answers cover the too-short code message, the wrong code
                ' message and the closing prompt. The last is No, so closing is cancelled.
                Using stub As New StubSunucu, mesajlar As New MesajKutusu(DialogResult.OK, DialogResult.OK, DialogResult.No), frm As LOGIN = GirisPenceresi(stub.Adres)
                    Dim adimlar As New List(Of String)
                    ' The hook runs when the verification dialog opens. It enters a
                    ' three-character code, then a wrong six-character code, asks for a resend,
                    ' tries to close, and finally enters the code the stub last sent.
                    mesajlar.FormGelince("IKIADIMDADOGRULA",
                        Sub(f)
                            Dim d As IKIADIMDADOGRULA = CType(f, IKIADIMDADOGRULA)
                            Dim ilkKod As String = stub.SonKod()
                            adimlar.Add(d.lblRemainingTimeValue.Text)
                            d.txtCode.Text = "ABC"
                            d.btnDogrula.PerformClick()
                            d.txtCode.Text = "ZZZZZZ"
                            d.btnDogrula.PerformClick()
                            d.btnYenidenGonder.PerformClick()
                            ' The resend counts as new when the stub's last code changed or its
                            ' outbox file holds two lines.
                            adimlar.Add(If(stub.SonKod() <> ilkKod OrElse IO.File.ReadAllLines(IO.Path.Combine(stub.VeriKlasoru, "outbox.txt")).Length = 2, "yeni kod", "aynı"))
                            d.Close()
                            ' Because the closing prompt was answered No, the dialog must still be
                            ' visible and "True" is recorded.
                            adimlar.Add(d.Visible.ToString)
                            d.txtCode.Text = stub.SonKod()
                            d.btnDogrula.PerformClick()
                        End Sub)
                    GirisYap(frm, "iki", "Iki.12345!")
                    Bekle(Function() frm.PanelSirketVeModulSec.Visible)
                    Assert.Equal({"6 karakter", "hatalı", "kapanacaktır"}.Length, mesajlar.Metinler.Count)
                    Assert.Contains("6 karakter", mesajlar.Metinler(0))
                    Assert.Contains("hatalı", mesajlar.Metinler(1))
                    Assert.Contains("kapanacaktır", mesajlar.Metinler(2))
                    ' The first recorded step, the countdown label text, is not compared; only the
                    ' resend result and the visibility are.
                    Assert.Equal({"", "yeni kod", "True"}.Skip(1), adimlar.Skip(1))
                    ' The outbox must hold the user's mail address, showing where the code was
                    ' sent.
                    Assert.Contains("iki@vendor.example", IO.File.ReadAllText(IO.Path.Combine(stub.VeriKlasoru, "outbox.txt")))
                    Assert.True(frm.PanelSirketVeModulSec.Visible)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job13_ModuleCompanyAndYearChoice()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    GirisYap(frm, "ali", "Ali.12345!")
                    ' Modules and companies come from the stub's data; the year list runs newest
                    ' first, and the current year is preselected.
                    Assert.Equal({"MUHASEBE", "YÖNETİM"}, frm.ComboBoxEditModul.Items.Cast(Of String))
                    Assert.Equal({"Merkez A.Ş.", "Şube Ltd."}, frm.ComboBoxEditSirket.Items.Cast(Of String))
                    Assert.Equal({2027, 2026, 2025, 2024}, frm.ComboBoxEditYil.Items.Cast(Of Integer))
                    Assert.Equal(Today.Year, frm.ComboBoxEditYil.SelectedItem)
                    ' The filter picture toggles between active companies and all companies; the
                    ' third company appears only in the full list.
                    Olay(frm, "PictureBoxSirketFiltrele_Click")
                    Assert.Equal({"Merkez A.Ş.", "Şube Ltd.", "Eski Ticaret"}, frm.ComboBoxEditSirket.Items.Cast(Of String))
                    Olay(frm, "PictureBoxSirketFiltrele_Click")
                    Assert.Equal({"Merkez A.Ş.", "Şube Ltd."}, frm.ComboBoxEditSirket.Items.Cast(Of String))
                    ' The toggle must still work after the language changes to French.
                    frm.ComboBoxEditDil.SelectedItem = "Français"
                    Olay(frm, "PictureBoxSirketFiltrele_Click")
                    Assert.Equal({"Merkez A.Ş.", "Şube Ltd.", "Eski Ticaret"}, frm.ComboBoxEditSirket.Items.Cast(Of String))
                    frm.ComboBoxEditSirket.SelectedItem = "Şube Ltd."
                    ' Choosing the second company narrows the years to that company's two years.
                    Assert.Equal({2026, 2025}, frm.ComboBoxEditYil.Items.Cast(Of Integer))
                    ' Adında kesme işareti olan şirketin de yılları gelir.
                    dsLogin.Tables("Sirket").Select("id=2")(0)("ad") = "Ali'nin Şubesi"
                    ' The row with id 2 is renamed in dsLogin and the same name is added to the
                    ' combo, so it can be selected. The expected years equal the second company's,
                    ' so the quoted name must still resolve to that row.
                    frm.ComboBoxEditSirket.Items.Add("Ali'nin Şubesi")
                    frm.ComboBoxEditSirket.SelectedItem = "Ali'nin Şubesi"
                    Assert.Equal({2026, 2025}, frm.ComboBoxEditYil.Items.Cast(Of Integer))
                    frm.ComboBoxEditModul.SelectedItem = "YÖNETİM"
                    ' Choosing the other module must disable the company combo.
                    Assert.False(frm.ComboBoxEditSirket.Enabled)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job14_EnterChecksRefuseTheLogin()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    GirisYap(frm, "ali", "Ali.12345!")
                    ' A module the user was not granted is added by hand, and Enter must refuse it
                    ' by name.
                    frm.ComboBoxEditModul.Items.Add("STOK")
                    frm.ComboBoxEditModul.SelectedItem = "STOK"
                    frm.SimpleButtonGiris.PerformClick()
                    Assert.Contains("STOK modülünü kullanma izniniz yok", mesajlar.Son)
                    frm.ComboBoxEditModul.SelectedItem = "MUHASEBE"
                    frm.ComboBoxEditSirket.SelectedItem = "Şube Ltd."
                    ' The filter toggle rebuilds the company list and leaves no company selected,
                    ' which Enter must refuse.
                    Olay(frm, "PictureBoxSirketFiltrele_Click")
                    frm.SimpleButtonGiris.PerformClick()
                    Assert.Contains("Şirket belirtmeden", mesajlar.Son)
                    frm.ComboBoxEditSirket.SelectedIndex = 0
                    ' With the year list emptied, Enter must ask for at least one working year.
                    frm.ComboBoxEditYil.Items.Clear()
                    frm.SimpleButtonGiris.PerformClick()
                    Assert.Contains("en az bir çalışma yılı", mesajlar.Son)

                    frm.ComboBoxEditSirket.SelectedIndex = 1
                    IO.File.Delete(IO.Path.Combine(Klasor, "VelvoroModul.exe"))
                    ' A copy of the sleep utility runs under the module's file name while Enter is
                    ' pressed. The update is then reported as found for the module, and the form
                    ' stays on the choice step with its button visible.
                    IO.File.Copy("/bin/sleep", IO.Path.Combine(Klasor, "VelvoroModul"), True)
                    Using calisan As Process = Process.Start(IO.Path.Combine(Klasor, "VelvoroModul"), "30")
                        frm.SimpleButtonGiris.PerformClick()
                        ' Killing the process inside the Using ends it before disposal, so no
                        ' process with the module's name stays running.
                        calisan.Kill()
                    End Using
                    Assert.Contains("Yeni güncelleme bulundu!", mesajlar.Son)
                    Assert.Contains("MUHASEBE", mesajlar.Son)
                    Assert.True(frm.SimpleButtonGiris.Visible)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job14_EnterUpdatesAndStartsTheModule()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    ' Every cleanup option gets something to remove: a form settings file, the
                    ' system definitions folder and an old component that the update must replace.
                    For Each klasor As String In {"Ayarlar", "SistemTanimDosyalari", "Components"}
                        IO.Directory.CreateDirectory(IO.Path.Combine(Klasor, klasor))
                    Next
                    IO.File.WriteAllText(IO.Path.Combine(Klasor, "Ayarlar", "form.xml"), "")
                    IO.File.WriteAllText(IO.Path.Combine(Klasor, "Components", "eski.dll"), "")
                    ' Removing the module executable and the old argument file means the wait
                    ' below succeeds only on a file written after this Enter.
                    IO.File.Delete(IO.Path.Combine(Klasor, "VelvoroModul.exe"))
                    IO.File.Delete(IO.Path.Combine(Klasor, "VelvoroModul.args"))
                    GirisYap(frm, "ali", "Ali.12345!")
                    ' The temp file is created after login, so only the cleanup option can remove
                    ' it, while the user's saved login file must remain.
                    IO.File.WriteAllText(IO.Path.Combine(GeciciPath, "gecici.tmp"), "")
                    frm.chkGeciciDosyalariSil.Checked = True
                    frm.chkFormAyarlariniSil.Checked = True
                    frm.chkSistemTanimDosyalariniSil.Checked = True
                    frm.ComboBoxEditSirket.SelectedItem = "Şube Ltd."
                    ' Kısa ömürlü süreçler, güncelleme kontrolü süreçleri tararken biter.
                    Dim surecUret As Boolean = True
                    ' The thread keeps short processes starting and exiting during the click.
                    ' Clearing the flag and joining ensures none is started once the click
                    ' returns.
                    Dim uretici As New Threading.Thread(Sub()
                                                            While surecUret
                                                                Process.Start("true").WaitForExit()
                                                            End While
                                                        End Sub)
                    uretici.Start()
                    frm.SimpleButtonGiris.PerformClick()
                    surecUret = False
                    uretici.Join()
                    Dim argumanlar As String = IO.Path.Combine(Klasor, "VelvoroModul.args")
                    Bekle(Function() IO.File.Exists(argumanlar), 60)
                    Assert.Equal("", mesajlar.Tumu)
                    ' The argument file joins the values with tildes: version, current year, two
                    ' ids, then user name and password.
                    Assert.Equal("1.0.0.0~" & Today.Year & "~2~1~ali~Ali.12345!", IO.File.ReadAllText(argumanlar))
                    Assert.False(IO.File.Exists(IO.Path.Combine(GeciciPath, "gecici.tmp")))
                    Assert.True(IO.File.Exists(IO.Path.Combine(GeciciPath, "Velvoro.ali")))
                    ' The form settings folder must be emptied but kept, and the system
                    ' definitions folder removed. Components must hold the update's file instead
                    ' of the old one.
                    Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(Klasor, "Ayarlar")))
                    Assert.False(IO.Directory.Exists(IO.Path.Combine(Klasor, "SistemTanimDosyalari")))
                    Assert.True(IO.File.Exists(IO.Path.Combine(Klasor, "Components", "MuhasebeRaporlari.xml")))
                    Assert.False(IO.File.Exists(IO.Path.Combine(Klasor, "Components", "eski.dll")))
                    Dim kayitli As String = IO.File.ReadAllText(IO.Path.Combine(Klasor, "Velvoro.Ayarlar.xml"))
                    ' The chosen module, company and year must be saved for the next start.
                    Assert.Contains("<Modul>MUHASEBE</Modul>", kayitli)
                    Assert.Contains("<Sirket>Şube Ltd.</Sirket>", kayitli)
                    Assert.Contains("<Yil>" & Today.Year & "</Yil>", kayitli)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job17_EnterMovesOnAndLogsInFromThePasswordBox()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    frm.TextEditUser.Text = "ali"
                    ' Focus is set and awaited first, because the same Enter key moves on from the
                    ' user box but logs in from the password box.
                    frm.TextEditUser.Focus()
                    Bekle(Function() frm.TextEditUser.Focused, 2)
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.Enter))
                    Assert.True(Bekle(Function() frm.TextEditPassword.Focused, 3))
                    frm.TextEditPassword.Text = "Ali.12345!"
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.Enter))
                    Assert.True(Bekle(Function() frm.PanelSirketVeModulSec.Visible))
                End Using
            End Sub)
    End Sub

End Class
