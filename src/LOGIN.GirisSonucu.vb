Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the end of the background password check by reading the result DataSet dsLogin and
    ''' deciding the next step. The next step is one of: ask for the password again, force a
    ''' password or profile update, ask for two-step verification, move on to module selection, or
    ''' exit the application. Any exception thrown anywhere inside the outer Try leads to the
    ''' offline login path in the Catch block. That includes an empty result, a missing table, or a
    ''' DBNull cell that cannot be cast.
    ''' </summary>
    Private Sub BackgroundWorkerSifreKontrolEt_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerSifreKontrolEt.RunWorkerCompleted
        ' The progress image is hidden before any branch runs, so it disappears whether the login
        ' succeeds, fails or falls back to offline mode.
        PictureBoxProgress.Visible = False
        Try
            ' A Nothing result is turned into an exception on purpose, so that it reaches the
            ' Catch block and the offline fallback rather than failing further down.
            If dsLogin Is Nothing Then Throw New Exception(sifreKontrolHataMesaji)
            ' A GirisHatasi table in the result carries a server-side login error. Only the first
            ' cell of its first row is shown, appended to sifreKontrolHataMesaji, and the user is
            ' sent back to password entry without trying offline mode.
            If dsLogin.Tables("GirisHatasi") IsNot Nothing Then
                MsgBox(sifreKontrolHataMesaji & dsLogin.Tables("GirisHatasi").Rows(0)(0), MsgBoxStyle.Critical)
                SifreGirilecek()
            ElseIf dsLogin.Tables.Count = 0 Then
                ' A DataSet with no tables is handled the same way as a Nothing result: the
                ' exception routes control to the offline login attempt.
                Throw New Exception(sifreKontrolHataMesaji)
            Else
                ' A row in Kullanicilar means the credentials matched. Row 0 is the only row read
                ' from here on, so any extra rows are ignored.
                If dsLogin.Tables("Kullanicilar").Rows.Count > 0 Then
                    Try
                        ' The test-environment checkbox is locked once a user row is accepted, so
                        ' the environment cannot be switched after this point.
                        chkTestEnvironment.Enabled = False
                        AktifUserId = dsLogin.Tables("Kullanicilar").Rows(0)("id")
                        ' The whole result, schema included, is cached as
                        ' GeciciPath\Velvoro.<AktifUser>.xml. The offline path reads this same
                        ' file back with ReadXml. Because it is written before the
                        ' sifreyenilenmeli column is removed, the cached copy still holds that
                        ' column.
                        dsLogin.WriteXml(GeciciPath & "\Velvoro." & AktifUser & ".xml", XmlWriteMode.WriteSchema)
                    Catch ex As Exception
                        ' If writing the cache fails, login stops here and the user is returned to
                        ' password entry. When Ayarlar.Dil matches none of the four cases, no
                        ' message is shown at all, but the return to password entry still happens.
                        Select Case Ayarlar.Dil
                            Case "Türkçe"
                                MsgBox("Giriş yapabilmek için kaydedilmesi gereken dosya oluşturulamıyor!" & vbNewLine & "Hata:" & ex.Message, MsgBoxStyle.Critical,
                                   "Dikkat")
                            Case "English"
                                MsgBox("The document which is needed to login, cannot be created!" & vbNewLine & "Error:" & ex.Message, MsgBoxStyle.Critical,
                                       "Warning")
                            Case "Français"
                                MsgBox("Le document qui est nécessaire pour identifier, ne peut pas être créé!" & vbNewLine & "Error:" & ex.Message, MsgBoxStyle.Critical,
                                       "Avertissement")
                            Case "Arabic"
                                MsgBox("The document which is needed to login, cannot be created!" & vbNewLine & "Error:" & ex.Message, MsgBoxStyle.Critical,
                                       "Warning")
                        End Select
                        SifreGirilecek()
                        ' Exit Sub is needed so that none of the checks below run after the user
                        ' has been sent back to password entry.
                        Exit Sub
                    End Try

                    'IP Adresi kısıttlanmışsa
                    If dsLogin.Tables("IP").Rows.Count > 0 Then
                        Dim AccessLogin As Boolean = False
                        ' Only rows whose tip column is '0' are compared against the local IP
                        ' address. If the IP table has rows but none of them has tip '0',
                        ' AccessLogin stays False and the login is refused.
                        For Each ITip In dsLogin.Tables("IP").Select("tip='0'")
                            If GetLocalIp() Like ITip("ip") Then 'Tanımlı yerel ağ ip adreslerinden geliyorsa
                                AccessLogin = True
                                Exit For
                            End If
                        Next
                        ' A refused IP sends the user back to password entry, and Exit Sub stops
                        ' the profile and password checks from running.
                        If AccessLogin = False Then
                            Select Case Ayarlar.Dil
                                Case "Türkçe"
                                    MsgBox("Kullanıcı adı belirli yerel ağ ip adres(ler)i ile kısıtlanmıştır. Tanımlı olmayan yerel ağ IP adreslerinden giriş yapılamaz! Sistem yöneticiniz ile bağlantı kurunuz!",
                                       MsgBoxStyle.Critical, "Dikkat")
                                Case "English"
                                    MsgBox("The user is restricted with specific IP addresses. You cannot login from a restricted IP address. Please contact your system administrator.",
                                           MsgBoxStyle.Critical, "Warning")
                                Case "Français"
                                    MsgBox("L'utilisateur est limité avec des adresses IP spécifiques. Vous ne pouvez pas vous connecter à partir d'une adresse IP restreint. S'il vous plaît contactez votre administrateur système.",
                                           MsgBoxStyle.Critical, "Avertissement")
                                Case "Arabic"
                                    MsgBox("The user is restricted with specific IP addresses. You cannot login from a restricted IP address. Please contact your system administrator.",
                                           MsgBoxStyle.Critical, "Warning")
                            End Select
                            SifreGirilecek()
                            Exit Sub
                        End If
                    End If

                    ' Each field is converted implicitly from row 0. A DBNull in any of these
                    ' columns makes the conversion throw, which lands in the outer Catch and the
                    ' offline login path.
                    Dim KullaniciEposta As String = dsLogin.Tables("Kullanicilar").Rows(0)("eposta")
                    Dim KullaniciTelefon As String = dsLogin.Tables("Kullanicilar").Rows(0)("telefon")
                    Dim KullaniciBirimi As String = dsLogin.Tables("Kullanicilar").Rows(0)("birimi")
                    Dim KullaniciAdsoyadi As String = dsLogin.Tables("Kullanicilar").Rows(0)("adsoyad")
                    Dim KullaniciFaks As String = dsLogin.Tables("Kullanicilar").Rows(0)("faks")
                    Dim KullaniciMernis As String = dsLogin.Tables("Kullanicilar").Rows(0)("tckimlikno")
                    Dim YabanciUyruklu As Boolean = dsLogin.Tables("Kullanicilar").Rows(0)("yabanciuyruklu")
                    Dim DBKullaniciParola As String = dsLogin.Tables("Kullanicilar").Rows(0)("parola")
                    Dim SifreYenilemePeriyodu As Integer = dsLogin.Tables("Kullanicilar").Rows(0)("sifreyenilemeperiyodu")
                    Dim SifreYenilemeTarihi As Date = dsLogin.Tables("Kullanicilar").Rows(0)("sifreyenilemetarihi")
                    Dim bSifreYenilenmeli As Boolean = dsLogin.Tables("Kullanicilar").Rows(0)("sifreyenilenmeli")
                    Dim bIkiAdimdaDogrula As Boolean = dsLogin.Tables("Kullanicilar").Rows(0)("ikiadimdadogrula")
                    ' The column is removed after its value has been read into bSifreYenilenmeli.
                    ' As a result, the Kullanicilar table handed to SIFREDEGISTIR as dtKullanici
                    ' no longer contains it.
                    dsLogin.Tables("Kullanicilar").Columns.Remove("sifreyenilenmeli")
                    'Eğer şifresi velvoro ise, sistem diğer kullanıcı bilgilerini tanıtmadan demetciğe yükleyip giriş yapıyor ve uyarı veriyor
                    If DBKullaniciParola = MD5le("velvoro") OrElse DBKullaniciParola = MD5le("mng") Then
                        'Şifre yenilenmeli ise
                        If bSifreYenilenmeli Then
                            Select Case Ayarlar.Dil
                                Case "Türkçe"
                                    MsgBox("Kullanıcı hesabınız açıldıktan sonraki " & SifreYenilemePeriyodu &
                                       " gün içerisinde sisteme giriş yapmadığınız için oturum açmanız engellenmiştir. Lütfen birim yetkilinizle görüşün.")
                                Case "English"
                                    MsgBox("Your connection is restricted because you didn't connect to the system within " & SifreYenilemePeriyodu &
                                       " days after your account is created. Please contact your department manager.")
                                Case "Français"
                                    MsgBox("Votre connexion est limitée parce que vous ne connectez au système dans les " & SifreYenilemePeriyodu &
                                           "  jours après que votre compte est créé. S'il vous plaît contactez votre chef de service.")
                                Case "Arabic"
                                    MsgBox("Your connection is restricted because you didn't connect to the system within " & SifreYenilemePeriyodu &
                                           " days after your account is created. Please contact your department manager.")
                            End Select
                            ' Application.Exit does not stop the running method, so Exit Sub is
                            ' required. Without it, two-step verification or module selection
                            ' below would still run.
                            Application.Exit()
                            Exit Sub
                        Else
                            Select Case Ayarlar.Dil
                                Case "Türkçe"
                                    MsgBox("Şifrenizin yeni verilmiş ya da sıfırlanmış olduğu tespit edildi. Lütfen şimdi açılacak formdan kullanıcı şifrenizi belirleyiniz!",
                                       MsgBoxStyle.OkOnly, "Uyarı")
                                Case "English"
                                    MsgBox("The system has been detected that your password is newly created or have been reset. Please define your new password on the form which will be open.",
                                           MsgBoxStyle.OkOnly, "Warning")
                                Case "Français"
                                    MsgBox("Le système a été détecté que votre mot de passe a été réinitialisé, il est nouvellement créé. S'il vous plaît définir votre nouveau mot de passe dans le formulaire, qui sera ouvert.",
                                           MsgBoxStyle.OkOnly, "Avertissement")
                                Case "Arabic"
                                    MsgBox("The system has been detected that your password is newly created or have been reset. Please define your new password on the form which will be open.",
                                           MsgBoxStyle.OkOnly, "Warning")
                            End Select
                            ' The password-change form is filled with the current user's id, name
                            ' and profile fields. The user must set a new password there. Any
                            ' dialog result other than OK exits the application.
                            Dim yenisifre As New SIFREDEGISTIR(Ayarlar.Dil)
                            yenisifre.dtKullanici = dsLogin.Tables("Kullanicilar")
                            yenisifre.txtKullaniciId.Text = AktifUserId
                            yenisifre.txtKullaniciAdi.Text = AktifUser
                            yenisifre.txtAdSoyad.Text = KullaniciAdsoyadi
                            yenisifre.txtBirimi.Text = KullaniciBirimi
                            yenisifre.txtEposta.Text = KullaniciEposta
                            yenisifre.txtTelefon.Text = KullaniciTelefon
                            yenisifre.txtFaks.Text = KullaniciFaks
                            yenisifre.txtMernis.Text = KullaniciMernis
                            yenisifre.yabanciuyruklu = YabanciUyruklu
                            yenisifre.ShowDialog()
                            If yenisifre.DialogResult <> DialogResult.OK Then
                                Select Case Ayarlar.Dil
                                    Case "Türkçe"
                                        MsgBox("Şifrenizi değiştirmeden sisteme girişiniz yapılmayacaktır!", MsgBoxStyle.Critical, "Dikkat")
                                    Case "English"
                                        MsgBox("You cannot login to the system without setting your password!", MsgBoxStyle.Critical, "Warning")
                                    Case "Français"
                                        MsgBox("Vous ne pouvez pas vous connecter à des réglages du système sans votre mot de passe!",
                                           MsgBoxStyle.Critical, "Avertissement")
                                    Case "Arabic"
                                        MsgBox("You cannot login to the system without setting your password!", MsgBoxStyle.Critical, "Warning")
                                End Select
                                Application.Exit()
                                Exit Sub
                            End If
                        End If
                    ElseIf bSifreYenilenmeli Then
                        Select Case Ayarlar.Dil
                            Case "Türkçe"
                                MsgBox("Şifreniz en son " & SifreYenilemeTarihi.ToShortDateString() & " tarihinde güncellenmiş. Güvenliğiniz için şifrenizi değiştirmeniz gerekmektedir.",
                                   MsgBoxStyle.OkOnly, "Uyarı")
                            Case "English"
                                MsgBox("Your last password change is on " & SifreYenilemeTarihi.ToShortDateString() & ". You should change your password for your safety.",
                                       MsgBoxStyle.OkOnly, "Warning")
                            Case "Français"
                                MsgBox("Votre dernier changement de mot de passe est sur le " & SifreYenilemeTarihi.ToShortDateString() & ". Vous devriez changer votre mot de passe pour votre sécurité.",
                                       MsgBoxStyle.OkOnly, "Avertissement")
                            Case "Arabic"
                                MsgBox("Your last password change is on " & SifreYenilemeTarihi.ToShortDateString() & ". You should change your password for your safety.",
                                       MsgBoxStyle.OkOnly, "Warning")
                        End Select
                        Dim yenisifre As New SIFREDEGISTIR(Ayarlar.Dil)
                        yenisifre.dtKullanici = dsLogin.Tables("Kullanicilar")
                        yenisifre.txtKullaniciId.Text = AktifUserId
                        yenisifre.txtKullaniciAdi.Text = AktifUser
                        yenisifre.txtAdSoyad.Text = KullaniciAdsoyadi
                        yenisifre.txtBirimi.Text = KullaniciBirimi
                        yenisifre.txtEposta.Text = KullaniciEposta
                        yenisifre.txtTelefon.Text = KullaniciTelefon
                        yenisifre.txtFaks.Text = KullaniciFaks
                        yenisifre.txtMernis.Text = KullaniciMernis
                        yenisifre.yabanciuyruklu = YabanciUyruklu
                        yenisifre.ShowDialog()
                        ' Cancelling or closing the change form without OK ends the application
                        ' instead of letting the user continue with the old password.
                        If yenisifre.DialogResult <> DialogResult.OK Then
                            Select Case Ayarlar.Dil
                                Case "Türkçe"
                                    MsgBox("Şifrenizi değiştirmeden sisteme girişiniz yapılmayacaktır!", MsgBoxStyle.Critical, "Dikkat")
                                Case "English"
                                    MsgBox("You cannot login to the system without changing your password!", MsgBoxStyle.Critical, "Warning")
                                Case "Français"
                                    MsgBox("Vous ne pouvez pas vous connecter au système sans changer votre mot de passe!",
                                           MsgBoxStyle.Critical, "Avertissement")
                                Case "Arabic"
                                    MsgBox("You cannot login to the system without changing your password!", MsgBoxStyle.Critical, "Warning")
                            End Select
                            Application.Exit()
                            Exit Sub
                        End If
                        'Kullanıcının eposta, telefon, birim bilgileri yoksa
                    ElseIf KullaniciEposta = "" Or KullaniciTelefon = "" Or KullaniciBirimi.Length < 2 Or
                        (YabanciUyruklu = False And (KullaniciMernis = "" Or Len(KullaniciMernis) <> 11)) Then
                        Select Case Ayarlar.Dil
                            Case "Türkçe"
                                MsgBox("Bazı bilgilerinizin sunucuda eksik olduğu tespit edildi. Lütfen şimdi açılacak formdan eksik olan bilgilerinizi güncelleyiniz.",
                                   MsgBoxStyle.OkOnly, "Uyarı")
                            Case "English"
                                MsgBox("The system has detected that some of your information is missing. Please update your information on the form that will be opened.",
                                       MsgBoxStyle.OkOnly, "Warning")
                            Case "Français"
                                MsgBox("Le système a détecté que certaines de vos informations est manquant. S'il vous plaît mettre à jour vos informations sur le formulaire qui sera ouvert.",
                                       MsgBoxStyle.OkOnly, "Avertissement")
                            Case "Arabic"
                                MsgBox("The system has detected that some of your information is missing. Please update your information on the form that will be opened.",
                                       MsgBoxStyle.OkOnly, "Warning")
                        End Select
                        Dim yenisifre As New SIFREDEGISTIR(Ayarlar.Dil)
                        yenisifre.dtKullanici = dsLogin.Tables("Kullanicilar")
                        ' Both new-password boxes are pre-filled with the password the user just
                        ' typed and then disabled. This way the form can be saved while the
                        ' password stays unchanged, and only the profile fields are edited.
                        yenisifre.txtYeniSifre.Text = AktifUserPassword
                        yenisifre.txtYeniSifre2.Text = AktifUserPassword
                        yenisifre.txtYeniSifre.Enabled = False
                        yenisifre.txtYeniSifre2.Enabled = False

                        yenisifre.txtKullaniciId.Text = AktifUserId
                        yenisifre.txtKullaniciAdi.Text = AktifUser
                        yenisifre.txtAdSoyad.Text = KullaniciAdsoyadi
                        yenisifre.txtBirimi.Text = KullaniciBirimi
                        yenisifre.txtEposta.Text = KullaniciEposta
                        yenisifre.txtTelefon.Text = KullaniciTelefon
                        yenisifre.txtFaks.Text = KullaniciFaks
                        yenisifre.txtMernis.Text = KullaniciMernis
                        yenisifre.yabanciuyruklu = YabanciUyruklu
                        ' Tab index 1 is selected so that the form opens on the page with the
                        ' missing information rather than on the password page.
                        yenisifre.TabControl1.SelectedIndex = 1
                        yenisifre.ShowDialog()
                        ' As with the password paths, the user cannot continue without saving the
                        ' form with OK. Any other result exits the application.
                        If yenisifre.DialogResult <> DialogResult.OK Then
                            Select Case Ayarlar.Dil
                                Case "Türkçe"
                                    MsgBox("Eksik bilgilerinizi güncelleyip kaydetmeden sisteme girişiniz yapılamayacaktır!", MsgBoxStyle.Critical,
                                           "Dikkat")
                                Case "English"
                                    MsgBox("You cannot login to the system without update your missing informations!", MsgBoxStyle.Critical, "Warning")
                                Case "Français"
                                    MsgBox("Vous ne pouvez pas vous connecter au système sans mettre à jour vos informations manquantes!",
                                           MsgBoxStyle.Critical, "Avertissement")
                                Case "Arabic"
                                    MsgBox("You cannot login to the system without update your missing informations!", MsgBoxStyle.Critical, "Warning")
                            End Select
                            Application.Exit()
                            Exit Sub
                        End If
                    Else
                        ' SifresiniKaydet is called only on a plain successful login, meaning none
                        ' of the reset, expiry or missing-profile branches applied. It is not
                        ' called after any of the form paths above.
                        SifresiniKaydet()
                    End If
                    'Şifre iki adımda doğrulansın seçilmiş ise
                    If bIkiAdimdaDogrula AndAlso Not String.IsNullOrEmpty(KullaniciEposta) Then
                        Dim yeni As New IKIADIMDADOGRULA
                        ' The verification form receives row 0 of Kullanicilar. Only an OK result
                        ' continues to module selection; any other result exits the application.
                        yeni.rKullanici = dsLogin.Tables("Kullanicilar").Rows(0)
                        If yeni.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            ModulSecilecek()
                        Else
                            Application.Exit()
                        End If
                    Else
                        ModulSecilecek()
                    End If

                Else
                    ' An empty Kullanicilar table means the name or password did not match. The
                    ' user is sent back to password entry, and offline mode is not offered.
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            MsgBox("İsim ya da parola hatası nedeniyle girişiniz doğrulanmadı!", MsgBoxStyle.Exclamation, "Dikkat")
                        Case "English"
                            MsgBox("Username or password is wrong!", MsgBoxStyle.Exclamation, "Warning")
                        Case "Français"
                            MsgBox("Nom d'utilisateur ou mot de passe est erroné!", MsgBoxStyle.Exclamation, "Avertissement")
                        Case "Arabic"
                            MsgBox("Username or password is wrong!", MsgBoxStyle.Exclamation, "Warning")
                    End Select
                    SifreGirilecek()
                End If
            End If
        Catch ex As Exception
            ' This is the offline fallback. It checks for GeciciPath\Velvoro.<AktifUser> with no
            ' extension. That is a separate file from the .xml cache written above, and offline
            ' login is possible only when both can be read.
            If System.IO.File.Exists(GeciciPath & "\Velvoro." & AktifUser) Then
                Dim fileReader As String = ""
                ' If the file cannot be read, the application exits rather than returning to
                ' password entry.
                Try
                    Dim objReader As New System.IO.StreamReader(GeciciPath & "\Velvoro." & AktifUser)
                    fileReader = objReader.ReadToEnd()
                    objReader.Close()
                Catch ex2 As Exception
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            MsgBox(sifreKontrolHataMesaji & "Çevrim dışı çalışabilmeniz için kontrol edilmesi gereken:" & vbCrLf & vbCrLf &
                                   GeciciPath & "\Velvoro." & AktifUser & vbCrLf & vbCrLf & "Dosyası açılamıyor!" & vbCrLf &
                                   "Hata: " & ex2.Message, MsgBoxStyle.Critical, "Dikkat")
                        Case "English"
                            MsgBox(GeciciPath & "\Velvoro." & AktifUser & " file cannot be open which is required to work offline. " & vbCrLf &
                                   vbCrLf & "Error: " & ex2.Message, MsgBoxStyle.Critical, "Warning")
                        Case "Français"
                            MsgBox(GeciciPath & "\Velvoro." & AktifUser & " ce qui est des filets ouverts ne peuvent pas être tenus de travailler en mode déconnecté. " & vbCrLf &
                                   vbCrLf & "Erreur: " & ex2.Message, MsgBoxStyle.Critical, "Avertissement")
                        Case "Arabic"
                            MsgBox(GeciciPath & "\Velvoro." & AktifUser & " file cannot be open which is required to work offline. " & vbCrLf &
                                   vbCrLf & "Error: " & ex2.Message, MsgBoxStyle.Critical, "Warning")
                    End Select
                    Application.Exit()
                    Exit Sub
                End Try
                ' The file contents must equal MD5le of the user name, the drive serial number and
                ' the password just typed, joined together. So a different password, a different
                ' user, or a different drive serial all produce a mismatch and refuse offline
                ' login.
                If fileReader = MD5le(AktifUser & GetDriveSerialNumber() & AktifUserPassword) Then
                    Dim MesajBaslik = ""
                    Dim UyariMesaji As String = ""
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            MesajBaslik = "Çevrimdışı Giriş"
                            UyariMesaji = sifreKontrolHataMesaji &
                                "Çevrimdışı çalışılacak. Çevrimdışı çalışırken herhangi bir tanımlama yapamaz ya da herhangi bir raporu alamazsınız; sadece son girişinizde yüklediğiniz tanımları kullanarak evrak girişi yapabilirsiniz. Onaylıyor musunuz?"
                        Case "English"
                            MesajBaslik = "Work Offline"
                            UyariMesaji = "You will work offline. You cannot create a new definition or you can't get a report while you work offline. Only you can create new documents with your previously made definitions. Do you approve?"
                        Case "Français"
                            MesajBaslik = "Travailler hors connexion"
                            UyariMesaji = "Vous allez travailler hors ligne. Vous ne pouvez pas créer une nouvelle définition ou vous ne pouvez pas obtenir un rapport pendant que vous travaillez hors ligne. Seulement, vous pouvez créer de nouveaux documents avec vos définitions faites précédemment. Approuvez-vous?"
                        Case "Arabic"
                            MesajBaslik = "Work Offline"
                            UyariMesaji = "You will work offline. You cannot create a new definition or you can't get a report while you work offline. Only you can create new documents with your previously made definitions. Do you approve?"
                    End Select
                    ' Offline mode starts only when the user answers Yes. Answering No exits the
                    ' application without returning to password entry.
                    If MsgBox(UyariMesaji, MsgBoxStyle.YesNo, MesajBaslik) = MsgBoxResult.Yes Then
                        Try
                            ' dsLogin is replaced with the DataSet cached by the last online login
                            ' on this machine, and Online is set to False before module selection.
                            ' Later code therefore works on that earlier snapshot.
                            dsLogin = New DataSet
                            dsLogin.ReadXml(GeciciPath & "\Velvoro." & AktifUser & ".xml")
                            Online = False
                            AktifUser = AktifUser
                            ModulSecilecek()
                        Catch ex2 As Exception
                            Select Case Ayarlar.Dil
                                Case "Türkçe"
                                    MsgBox(sifreKontrolHataMesaji & "Çevrim dışı çalışabilmeniz için kontrol edilmesi gereken:" & vbCrLf & vbCrLf &
                                           GeciciPath & "\Velvoro." & AktifUser & vbCrLf & vbCrLf & "Dosyası açılamıyor!" & vbCrLf &
                                           "Hata: " & ex2.Message, MsgBoxStyle.Critical, "Dikkat")
                                Case "English"
                                    MsgBox(GeciciPath & "\Velvoro." & AktifUser & " file cannot be open which is required to work offline. " & vbCrLf &
                                           vbCrLf & "Error: " & ex2.Message, MsgBoxStyle.Critical, "Warning")
                                Case "Français"
                                    MsgBox(GeciciPath & "\Velvoro." & AktifUser & " ce qui est des filets ouverts ne peuvent pas être tenus de travailler en mode déconnecté. " & vbCrLf &
                                           vbCrLf & "Erreur: " & ex2.Message, MsgBoxStyle.Critical, "Avertissement")
                                Case "Arabic"
                                    MsgBox(GeciciPath & "\Velvoro." & AktifUser & " file cannot be open which is required to work offline. " & vbCrLf &
                                           vbCrLf & "Error: " & ex2.Message, MsgBoxStyle.Critical, "Warning")
                            End Select
                            Application.Exit()
                            Exit Sub
                        End Try
                    Else
                        Application.Exit()
                    End If
                Else
                    ' This branch is reached when a token file exists but does not match. The user
                    ' is told a prior successful login on this computer is required, and is
                    ' returned to password entry.
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            MsgBox(sifreKontrolHataMesaji &
                                   "Çevrimdışı çalışabilmek için bu bilgisayarda daha önce başarılı bir giriş yapmış olmanız gerekmektedir!" & vbNewLine & vbNewLine &
                                   "Bu sistemde daha önce başarılı bir giriş yaptığınız doğrulanamadığı için girişiniz yapılmayacaktır!", MsgBoxStyle.Exclamation, "Dikkat")
                        Case "English"
                            MsgBox("To work offline, you must have a successful login previously." & vbNewLine, MsgBoxStyle.Exclamation, "Warning")
                        Case "Français"
                            MsgBox("Pour travailler hors connexion, vous devez avoir un succès Auparavant vous identifier." & vbNewLine,
                                   MsgBoxStyle.Exclamation, "Warning")
                        Case "Arabic"
                            MsgBox("To work offline, you must have a successful login previously." & vbNewLine, MsgBoxStyle.Exclamation, "Warning")
                    End Select
                    SifreGirilecek()
                End If
            Else
                ' This branch is reached when no token file exists at all. The handling is the
                ' same as a mismatch: a message followed by a return to password entry.
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        MsgBox(sifreKontrolHataMesaji &
                               "Çevrimdışı çalışabilmek için bu bilgisayarda daha önce başarılı bir giriş yapmış olmanız gerekmektedir!" & vbNewLine & vbNewLine &
                               "Bu sistemde daha önce başarılı bir giriş yaptığınız doğrulanamadığı için girişiniz yapılmayacaktır!", MsgBoxStyle.Exclamation, "Dikkat")
                    Case "English"
                        MsgBox("To work offline, you must have a successful login previously." & vbNewLine, MsgBoxStyle.Exclamation, "Warning")
                    Case "Français"
                        MsgBox("Pour travailler hors connexion, vous devez avoir un succès Auparavant vous identifier." & vbNewLine, MsgBoxStyle.Exclamation,
                               "Warning")
                    Case "Arabic"
                        MsgBox("To work offline, you must have a successful login previously." & vbNewLine, MsgBoxStyle.Exclamation, "Warning")
                End Select
                SifreGirilecek()
            End If
        End Try
    End Sub

End Class
