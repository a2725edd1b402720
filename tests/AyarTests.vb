''' <summary>
''' Drives the login window's options panel through its controls and handlers, then checks both the
''' screen and the settings XML file that each change writes to Klasor. Each test runs its body
''' inside FormIsParcaciginda and opens a LOGIN form. MesajKutusu answers prompts, and FormGelince
''' fills in dialogs the form opens. Kayitli rereads the file after each step, so every assertion
''' sees what was saved at that moment rather than what the form holds. Opening a new LOGIN
''' afterwards checks that saved values load back into the controls.
''' </summary>
Public Class AyarTests

    ''' <summary>
    ''' Reads the whole settings file again on every call; the assertions search its raw text for
    ''' exact element tags.
    ''' </summary>
    Private Shared Function Kayitli() As String
        Return IO.File.ReadAllText(IO.Path.Combine(Klasor, "Velvoro.Ayarlar.xml"))
    End Function

    ''' <summary>
    ''' Label has no PerformClick, so the protected Control.OnClick is called through reflection to
    ''' raise Click as a mouse click would.
    ''' </summary>
    Private Shared Sub Tikla(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Job02_OptionsPanelLanguageSkinAndHiding()
        FormIsParcaciginda(
            Sub()
                Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi("")
                    ' Ctrl+A is passed to the form's key handler and must open the options panel
                    ' before the language combo can be used.
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.A Or Keys.Control))
                    Assert.True(frm.GroupControlSecenekler.Visible)
                    ' Each row holds a language name, then the expected user label and central
                    ' server label. Switching language must relabel at once and save the name in
                    ' the Dil element. Arabic keeps the English labels.
                    For Each dil In {({"English", "User", "Main Web Server"}), ({"Français", "Utilisateur", "Serveur Web Central"}), ({"Arabic", "User", "Main Web Server"}), ({"Türkçe", "Kullanıcı", "Merkez Web Sunucusu"})}
                        frm.ComboBoxEditDil.SelectedItem = dil(0)
                        Assert.Equal(dil(1), frm.lblKullanici.Text)
                        Assert.Equal(dil(2), frm.lblMerkezWebSunucusu.Text)
                        Assert.Contains("<Dil>" & dil(0) & "</Dil>", Kayitli())
                    Next
                    ' The test relies on list order: index 13 is the look saved as Kahve.
                    frm.ComboBoxEditGorunum.SelectedIndex = 13
                    Assert.Contains("<Gorunum>Kahve</Gorunum>", Kayitli())
                    ' Escape, the options button and a click on another control are the three ways
                    ' the panel is toggled here.
                    Olay(frm, "LOGIN_KeyDown", New KeyEventArgs(Keys.Escape))
                    Assert.False(frm.GroupControlSecenekler.Visible)
                    frm.ButtonSecenekler.PerformClick()
                    Assert.True(frm.GroupControlSecenekler.Visible)
                    Tikla(frm.lblKullanici)
                    Assert.False(frm.GroupControlSecenekler.Visible)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job03_ServerListAndLocalSqlAreSavedAndReadBack()
        FormIsParcaciginda(
            Sub()
                ' The single queued Yes answers the removal confirmation further down.
                Using mesajlar As New MesajKutusu(DialogResult.Yes), frm As LOGIN = GirisPenceresi("http://127.0.0.1:9")
                    Dim adres As String = "http://127.0.0.1:7001"
                    ' The hook fills the input dialog and confirms it. The lambda reads adres when
                    ' the dialog appears, so reassigning adres later changes what the second
                    ' dialog receives.
                    mesajlar.FormGelince("InputBoxControl", Sub(f)
                                                                 CType(f, InputBoxControl).TextBoxDeger.Text = adres
                                                                 CType(f, InputBoxControl).ButtonTamam.PerformClick()
                                                             End Sub)
                    frm.ButtonSecenekler.PerformClick()
                    ' Adding a central server must select it and save it both as the central
                    ' server and as an entry of the stored server list.
                    frm.btnSunucu1Ekle.PerformClick()
                    Assert.Equal(adres, frm.ComboBoxEditServer1.SelectedItem)
                    Assert.Contains("<MerkezSunucu>" & adres & "</MerkezSunucu>", Kayitli())
                    Assert.Contains("<string>" & adres & "</string>", Kayitli())

                    ' The combo is passed as sender so the handler knows which list to edit. The
                    ' confirmation text must announce the removal, and the address must vanish
                    ' from both the combo and the file.
                    Olay(frm, "ComboBoxEditServer_KeyDown", New KeyEventArgs(Keys.Delete), frm.ComboBoxEditServer1)
                    Assert.Contains("listeden silinecektir", mesajlar.Son)
                    Assert.DoesNotContain(adres, frm.ComboBoxEditServer1.Items.Cast(Of String))
                    Assert.DoesNotContain(adres, Kayitli())

                    adres = "http://127.0.0.1:7002"
                    ' Keys.Add on the second combo opens the same input dialog and stores the
                    ' answer as the local server.
                    Olay(frm, "ComboBoxEditServer_KeyDown", New KeyEventArgs(Keys.Add), frm.ComboBoxEditServer2)
                    Assert.Contains("<YerelSunucu>" & adres & "</YerelSunucu>", Kayitli())

                    frm.TextEditSqlServer.Text = "127.0.0.1,1433"
                    frm.TextEditSqlUser.Text = "sa"
                    frm.TextEditSqlPassword.Text = "Gizli.123"
                    ' The typed password must not appear as plain text in the saved file.
                    Assert.DoesNotContain("Gizli.123", Kayitli())
                End Using
                Using frm As New LOGIN
                    frm.Show()
                    ' The condition is never true, so Bekle simply runs for its whole time limit
                    ' and lets the new form finish loading before the fields are read.
                    Bekle(Function() False, 1)
                    Assert.Equal("127.0.0.1,1433", frm.TextEditSqlServer.Text)
                    Assert.Equal("sa", frm.TextEditSqlUser.Text)
                    Assert.Equal("Gizli.123", frm.TextEditSqlPassword.Text)
                    Assert.Equal("http://127.0.0.1:7002", frm.ComboBoxEditServer2.SelectedItem)
                End Using
                ' Adresi yazılmamış yerel SQL kullanıcısı ve parolası da saklanır.
                AyarYaz("<VelvoroAyarlar><Dil>Türkçe</Dil><LocalSql><Credentials>" & sifreleme3DES.Sifrele("sa~Gizli.123", "Şifre") & "</Credentials></LocalSql></VelvoroAyarlar>")
                Using frm As New LOGIN
                    frm.Show()
                    Bekle(Function() False, 1)
                End Using
                ' Opening the form with settings that hold credentials but no SQL address must
                ' leave the Credentials element in the file.
                Assert.Contains("<Credentials>", Kayitli())
            End Sub)
    End Sub

    <Fact>
    Public Sub Job04_05_ServerMessageColourAndBackgroundPicture()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu
                    ' Deleting the cached picture first means the wait below succeeds only on a
                    ' freshly fetched file.
                    IO.File.Delete(ResimDosyaAdiTmpPath)
                    Using frm As LOGIN = GirisPenceresi(stub.Adres)
                        ' Bekle returns whether its condition came true in time, so a timeout
                        ' fails the assertion here.
                        Assert.True(Bekle(Function() IO.File.Exists(ResimDosyaAdiTmpPath) AndAlso Ayarlar.Giris.MesajRenk = "Sarı"))
                        Bekle(Function() False, 1)
                        Assert.Equal(Color.Yellow.ToArgb, frm.LabelControlMesaj.ForeColor.ToArgb)
                        Assert.True(frm.LabelControlMesaj.Visible)
                        Assert.Equal("Velvoro test sunucusu.", frm.LabelControlMesaj.Text)
                        Assert.Contains("<MesajRenk>Sarı</MesajRenk>", Kayitli())
                        Assert.Contains("<LogoRenk>Beyaz</LogoRenk>", Kayitli())
                        ' The saved picture must match the form's client size. Loading it in a
                        ' Using releases the file that Image.FromFile keeps open.
                        Using resim As Image = Image.FromFile(ResimDosyaAdiTmpPath)
                            Assert.Equal(frm.ClientSize, resim.Size)
                        End Using
                        Assert.NotNull(frm.BackgroundImage)
                    End Using
                    ' With the server address changed, the picture file at ResimDosyaAdiPath must
                    ' still exist, and the message label must report the central server
                    ' connection.
                    Using frm As LOGIN = GirisPenceresi("http://127.0.0.1:9")
                        Assert.True(IO.File.Exists(ResimDosyaAdiPath))
                        Assert.True(Bekle(Function() frm.LabelControlMesaj.Text.Contains("Merkez sunucuyla bağlantı")))
                    End Using
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job08_TestEnvironment()
        FormIsParcaciginda(
            Sub()
                ' The queued Yes answers the test-environment confirmation whose text is checked
                ' below.
                Using mesajlar As New MesajKutusu(DialogResult.Yes), frm As LOGIN = GirisPenceresi("http://127.0.0.1:9")
                    ' Ticking the box must set the global TestOrtami flag, fix and disable the
                    ' first server combo, and colour the user box red.
                    frm.chkTestEnvironment.Checked = True
                    Assert.Contains("Test ortamında", mesajlar.Son)
                    Assert.True(TestOrtami)
                    Assert.Equal("https://test.vendor.example", frm.ComboBoxEditServer1.SelectedItem)
                    Assert.False(frm.ComboBoxEditServer1.Enabled)
                    Assert.Equal(Color.Red.ToArgb, frm.TextEditUser.ForeColor.ToArgb)
                    ' In test mode the settings file lives in a separate subfolder of the startup
                    ' path, not in Klasor.
                    Assert.Contains("<MerkezSunucu>https://test.vendor.example</MerkezSunucu>", IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Velvoro_Test", "Velvoro.Ayarlar.xml")))
                End Using
            End Sub)
    End Sub

End Class
