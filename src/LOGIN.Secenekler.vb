Imports System.Net
Imports System.Xml

Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

#Region "Enter Güncelleme Mesajı"
    ''' <summary>
    ''' Runs on a worker thread. It downloads the version XML from the central server with the logon
    ''' credentials, and reads the row for one file name into the shared mesaj field, which the
    ''' completed handler shows. DTD processing is prohibited on the reader, so a document carrying
    ''' a DTD raises an error and ends in the catch branch. The download, the parse and the save are
    ''' all inside the Try, so any failure in them sets the localized connection warning in mesaj.
    ''' </summary>
    Private Sub BackgroundWorkerMesajKontrol_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerMesajKontrol.DoWork
        Dim DSVersiyon As New DataSet
        Try
            Dim xml_Dosya As String = MODULE_GIRIS.Ayarlar.MerkezSunucu & "/Velvoro/VelvoroVersiyon.xml"
            Dim istek As WebRequest = WebRequest.Create(xml_Dosya)
            istek.Credentials = MODULE_GIRIS.LogonCredentials
            Using okuyucu As New XmlTextReader(istek.GetResponse().GetResponseStream())
                okuyucu.DtdProcessing = DtdProcessing.Prohibit
                DSVersiyon.ReadXml(okuyucu)
            End Using

            ' Tables returns Nothing when the XML has no VersiyonBilgileri table, so Select throws
            ' and the catch sets the connection warning.
            Dim DRListe As DataRow() = DSVersiyon.Tables("VersiyonBilgileri").Select("Dosyaadi='AlriTro.exe'")
            ' GetUpperBound(0) is -1 for an empty array, so this only checks that at least one row
            ' matched. When none match and nothing throws, mesaj is not touched here and keeps
            ' whatever value it held before.
            If DRListe.GetUpperBound(0) >= 0 Then
                ' A DBNull Uyari makes this CType throw, which replaces the message with the
                ' connection warning. LogoRenk and MesajRenk are read with ToString, which turns
                ' DBNull into an empty string.
                mesaj = CType(DRListe(0)("Uyari"), String).Trim()
                MODULE_GIRIS.Ayarlar.Giris.LogoRenk = DRListe(0)("LogoRenk").ToString().Trim()
                MODULE_GIRIS.Ayarlar.Giris.MesajRenk = DRListe(0)("MesajRenk").ToString().Trim()
                ' The colours are saved before the completed handler runs, so RenkDegistir there
                ' already sees the new MesajRenk value.
                MODULE_GIRIS.Ayarlar.Kaydet()
            End If
        Catch
            ' If Dil matches none of these cases, mesaj keeps its earlier value even though the
            ' check failed.
            Select Case MODULE_GIRIS.Ayarlar.Dil
                Case "Türkçe"
                    mesaj = "Merkez sunucuyla bağlantı kontrolü esnasında sorunla karşılaşıldı. Bağlantı testlerini yapmanızı ve bağlantı ayarlarınızı kontrol etmenizi öneririz."
                Case "English"
                    mesaj = "There is a problem when control the connection to the main server. We recommend that you test your connection and checking your connection settings."
                Case "Français"
                    mesaj = "Il y a un problème lorsque le contrôle la connexion vers le serveur principal. Nous vous recommandons de tester votre connexion et vérifier vos paramètres de connexion."
                Case "Arabic"
                    mesaj = "There is a problem when control the connection to the main server. We recommend that you test your connection and checking your connection settings."
            End Select
        Finally
            DSVersiyon.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. It reads mesaj only after the worker has finished with
    ''' it.
    ''' </summary>
    Private Sub BackgroundWorkerMesajKontrol_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerMesajKontrol.RunWorkerCompleted
        ' In Visual Basic a Nothing string compares equal to "", so an unset mesaj also hides the
        ' label.
        If mesaj = "" Then
            LabelControlMesaj.Visible = False
        Else
            LabelControlMesaj.Text = mesaj
            LabelControlMesaj.Visible = True
        End If
        ' The colour is applied whether or not the label is shown, so it is ready for the next
        ' message.
        RenkDegistir()
    End Sub

    ''' <summary>
    ''' Maps the stored colour name to a label colour. An empty name, or one that matches no case,
    ''' leaves the current ForeColor as it is. LogoRenk is not applied here.
    ''' </summary>
    Public Sub RenkDegistir()
        Try
            If Not String.IsNullOrEmpty(MODULE_GIRIS.Ayarlar.Giris.MesajRenk) Then
                Select Case MODULE_GIRIS.Ayarlar.Giris.MesajRenk
                    Case "Beyaz" : LabelControlMesaj.ForeColor = System.Drawing.Color.White
                    Case "Siyah" : LabelControlMesaj.ForeColor = System.Drawing.Color.Black
                    Case "Kırmızı1" : LabelControlMesaj.ForeColor = System.Drawing.Color.Red
                    Case "Kırmızı2" : LabelControlMesaj.ForeColor = System.Drawing.Color.DarkRed
                    Case "Sarı" : LabelControlMesaj.ForeColor = System.Drawing.Color.Yellow
                    Case "Mavi" : LabelControlMesaj.ForeColor = System.Drawing.Color.Blue
                    Case "Metal" : LabelControlMesaj.ForeColor = System.Drawing.Color.LightGray
                    Case "Gri" : LabelControlMesaj.ForeColor = System.Drawing.Color.Gray
                    Case "Yeşil" : LabelControlMesaj.ForeColor = System.Drawing.Color.Green
                End Select
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "Kurulum Seçenekleri"
    ''' <summary>
    ''' Dil_SelectedIndexChanged clears and refills this combo, and that raises this event. The
    ''' dilDegisiyor check stops that refill from overwriting the saved skin.
    ''' </summary>
    Private Sub Gorunum_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxEditGorunum.SelectedIndexChanged
        If Not dilDegisiyor Then
            Try
                Dim tercihEdilenGorunumIndex As Integer = ComboBoxEditGorunum.SelectedIndex
                ' The index is always looked up in skinsTurkce, whatever language the list shows,
                ' so the stored Gorunum is the Turkish entry at that position. For this to work,
                ' skinsTurkce and skinsIngilizce must list the skins in the same order. An index
                ' of -1 throws, and the exception is swallowed.
                MODULE_GIRIS.Ayarlar.Gorunum = MODULE_GIRIS.skinsTurkce(tercihEdilenGorunumIndex)
                MODULE_GIRIS.Ayarlar.Kaydet()
            Catch
            End Try

        End If
    End Sub

    Private Sub Dil_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxEditDil.SelectedIndexChanged
        ' Setting the skin index further down raises events while this runs, so a call that comes
        ' in during it returns at once.
        If dilDegisiyor Then Exit Sub
        dilDegisiyor = True
        Try
            MODULE_GIRIS.Ayarlar.Dil = CType(ComboBoxEditDil.SelectedItem, String)
            MODULE_GIRIS.Ayarlar.Kaydet()
            ' The index is read before Items.Clear, because clearing resets the selection.
            Dim tercihEdilenGorunumIndex As Integer = ComboBoxEditGorunum.SelectedIndex
            ComboBoxEditGorunum.Items.Clear()

            Dim AppVersion = Application.ProductVersion.Substring(0, Application.ProductVersion.LastIndexOf("."))
            Select Case MODULE_GIRIS.Ayarlar.Dil
                Case "Türkçe"
                    Call SetAktifCultureInfo("tr-TR")
                    Me.Text = "Velvoro Giriş v" & AppVersion
                    ComboBoxEditGorunum.Items.AddRange(MODULE_GIRIS.skinsTurkce)
                    ' This Tag text must be exactly the TamListe string of the same language in
                    ' PictureBoxSirketFiltrele_Click, or that click matches neither case.
                    PictureBoxSirketFiltrele.Tag = "Tüm Şirketleri Göster"

                    lblGorunum.Text = "Görünüm"
                    lblMerkezWebSunucusu.Text = "Merkez Web Sunucusu"
                    lblYerelWebSunucusu.Text = "Yerel Web Sunucusu"
                    lblYerelSqlSunucusu.Text = "Yerel SQL Sunucusu"
                    lblYerelSqlKullaniciAdi.Text = "Yerel SQL Kullanıcı Adı"
                    lblYerelSqlParola.Text = "Yerel SQL Parola"
                    lblDilTercihi.Text = "Dil Tercihi"
                    lblGirisYapilirken.Text = "Giriş Yapılırken"
                    chkGeciciDosyalariSil.Text = "Geçici Dosyaları Sil"
                    chkFormAyarlariniSil.Text = "Form Ayarlarını Sil"
                    chkSistemTanimDosyalariniSil.Text = "Sistem Tanım Dosyalarını Güncelle"
                    chkTestEnvironment.Text = "Test Ortamına Giriş Yap"

                    lblModul.Text = "Modül"
                    lblSirket.Text = "Şirket"
                    lblYil.Text = "Yıl"
                    lblKullanici.Text = "Kullanıcı"
                    lblParola.Text = "Parola"

                    testEnvWarning = "Test ortamında yapacağınız işlemler deneme amaçlıdır, gerçek ortamdaki verilerinizi etkilemez. Devam etmek istiyor musunuz?"
                Case "English"
                    Call SetAktifCultureInfo("en-US")
                    Me.Text = "Velvoro Login v" & AppVersion
                    ComboBoxEditGorunum.Items.AddRange(MODULE_GIRIS.skinsIngilizce)
                    PictureBoxSirketFiltrele.Tag = "Show All Companies"

                    lblGorunum.Text = "Skin"
                    lblMerkezWebSunucusu.Text = "Main Web Server"
                    lblYerelWebSunucusu.Text = "Local Web Server"
                    lblYerelSqlSunucusu.Text = "Local SQL Server"
                    lblYerelSqlKullaniciAdi.Text = "Local SQL Username"
                    lblYerelSqlParola.Text = "Local SQL Password"
                    lblDilTercihi.Text = "Language"
                    lblGirisYapilirken.Text = "On Login"
                    chkGeciciDosyalariSil.Text = "Delete Temporary Files"
                    chkFormAyarlariniSil.Text = "Delete Visual Settings"
                    chkSistemTanimDosyalariniSil.Text = "Syncronize System Definition Files"
                    chkTestEnvironment.Text = "Login Test Environment"

                    lblModul.Text = "Module"
                    lblSirket.Text = "Company"
                    lblYil.Text = "Year"
                    lblKullanici.Text = "User"
                    lblParola.Text = "Password"

                    testEnvWarning = "The operations you will do in the test environment are for trial purposes, they do not affect your data in the real environment. Do you want to continue?"
                Case "Français"
                    Call SetAktifCultureInfo("fr-FR")
                    Me.Text = "Velvoro Connexion v" & AppVersion
                    ComboBoxEditGorunum.Items.AddRange(MODULE_GIRIS.skinsIngilizce)
                    PictureBoxSirketFiltrele.Tag = "Montrer Toutes les Sociétés"

                    lblGorunum.Text = "La Peau"
                    lblMerkezWebSunucusu.Text = "Serveur Web Central"
                    lblYerelWebSunucusu.Text = "Serveur Web Local"
                    lblYerelSqlSunucusu.Text = "Serveur SQL Local"
                    lblYerelSqlKullaniciAdi.Text = "Nom d'utilisateur SQL"
                    lblYerelSqlParola.Text = "Mot de Passe SQL"
                    lblDilTercihi.Text = "Langue"
                    lblGirisYapilirken.Text = "En Entrant Dans"
                    chkGeciciDosyalariSil.Text = "Supprimer les fichiers temporaires"
                    chkFormAyarlariniSil.Text = "Supprimer les paramètres visuels"
                    chkSistemTanimDosyalariniSil.Text = "Mise à jour de fichiers de définition de système"
                    chkTestEnvironment.Text = "Connexion à l'environnement de test"

                    lblModul.Text = "Module"
                    lblSirket.Text = "Entreprise"
                    lblYil.Text = "Année"
                    lblKullanici.Text = "Utilisateur"
                    lblParola.Text = "Mot de Passe"

                    testEnvWarning = "Les opérations que vous ferez dans l'environnement de test sont à des fins d'essai, elles n'affectent pas vos données dans l'environnement réel. Voulez-vous continuer?"
                Case "Arabic"
                    Call SetAktifCultureInfo("ar-SA")
                    Me.Text = "Velvoro Login v" & AppVersion
                    ComboBoxEditGorunum.Items.AddRange(MODULE_GIRIS.skinsIngilizce)
                    PictureBoxSirketFiltrele.Tag = "Show All Companies"

                    lblGorunum.Text = "Skin"
                    lblMerkezWebSunucusu.Text = "Main Web Server"
                    lblYerelWebSunucusu.Text = "Local Web Server"
                    lblYerelSqlSunucusu.Text = "Local SQL Server"
                    lblYerelSqlKullaniciAdi.Text = "Local SQL Username"
                    lblYerelSqlParola.Text = "Local SQL Password"
                    lblDilTercihi.Text = "Language"
                    lblGirisYapilirken.Text = "On Login"
                    chkGeciciDosyalariSil.Text = "Delete Temporary Files"
                    chkFormAyarlariniSil.Text = "Delete Visual Settings"
                    chkSistemTanimDosyalariniSil.Text = "Syncronize System Definition Files"
                    chkTestEnvironment.Text = "Login Test Environment"

                    lblModul.Text = "Module"
                    lblSirket.Text = "Company"
                    lblYil.Text = "Year"
                    lblKullanici.Text = "User"
                    lblParola.Text = "Password"

                    testEnvWarning = "The operations you will do in the test environment are for trial purposes, they do not affect your data in the real environment. Do you want to continue?"
            End Select
            ' This restores the position the skin combo had before the refill. Because
            ' dilDegisiyor is still True, Gorunum_SelectedIndexChanged does not save it again.
            ComboBoxEditGorunum.SelectedIndex = tercihEdilenGorunumIndex
            IletisimBilgileriYukle()
            ' Exit Sub inside the Try still runs the Finally block, so the flag is cleared on
            ' every path.
            Exit Sub
        Catch
        Finally
            ' Clearing the flag here lets a later language or skin change be handled again, even
            ' after an exception.
            dilDegisiyor = False
        End Try
    End Sub

    ''' <summary>
    ''' Starts from the given culture but forces a comma as the decimal separator and a dot for
    ''' grouping in every language. For example, 1234.5 formats as "1.234,5" and a short date as
    ''' "dd.MM.yyyy", whether the culture is en-US or ar-SA.
    ''' </summary>
    Private Sub SetAktifCultureInfo(ByVal currentLanguage As String)
        Dim currentCulture As Globalization.CultureInfo = Globalization.CultureInfo.CreateSpecificCulture(currentLanguage)
        currentCulture.NumberFormat.NumberDecimalSeparator = ","
        currentCulture.NumberFormat.NumberGroupSeparator = "."
        currentCulture.NumberFormat.CurrencyDecimalSeparator = ","
        currentCulture.NumberFormat.CurrencyGroupSeparator = "."
        currentCulture.NumberFormat.PercentDecimalSeparator = ","
        currentCulture.NumberFormat.PercentGroupSeparator = "."
        currentCulture.DateTimeFormat.DateSeparator = "."
        currentCulture.DateTimeFormat.FullDateTimePattern = "dd MMMM yyyy dddd HH:mm:ss"
        currentCulture.DateTimeFormat.LongDatePattern = "dd MMMM yyyy dddd"
        currentCulture.DateTimeFormat.LongTimePattern = "HH:mm:ss"
        currentCulture.DateTimeFormat.ShortDatePattern = "dd.MM.yyyy"
        currentCulture.DateTimeFormat.ShortTimePattern = "HH:mm"
        currentCulture.DateTimeFormat.YearMonthPattern = "MMMM yyyy"
        ' The culture is set on the application and on the current thread, and as the default for
        ' new threads. Background workers that start later then format numbers and dates the same
        ' way.
        Application.CurrentCulture = currentCulture
        System.Threading.Thread.CurrentThread.CurrentCulture = currentCulture
        System.Threading.Thread.CurrentThread.CurrentUICulture = currentCulture
        System.Globalization.CultureInfo.DefaultThreadCurrentCulture = currentCulture
        System.Globalization.CultureInfo.DefaultThreadCurrentUICulture = currentCulture

        Try
            Dim manager As New ComponentModel.ComponentResourceManager(GetType(LOGIN))
            ' Only the form's own "$this" resources are applied for the new UI culture. A failure,
            ' such as a missing resource, is ignored.
            manager.ApplyResources(Me, "$this")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Walks the control tree depth first and applies each control's named resources. It skips the
    ''' language combo and everything under it. Each location is put back after the resources are
    ''' applied, so localized resources can change texts and other properties but cannot move
    ''' controls.
    ''' </summary>
    Private Sub ApplyResources(manager As ComponentModel.ComponentResourceManager, ctrls As Control.ControlCollection)
        For Each ctl As Control In ctrls
            If ctl.Name <> ComboBoxEditDil.Name Then
                Dim oldLocation As Point = ctl.Location
                manager.ApplyResources(ctl, ctl.Name)
                ctl.Location = oldLocation
                ApplyResources(manager, ctl.Controls)
            End If
        Next
    End Sub

#End Region

#Region "Server Settings"

    ''' <summary>
    ''' Shared by both server combos. Delete removes the selected address. The keypad Add key, or
    ''' Shift with the 4 key, asks for a new one.
    ''' </summary>
    Private Sub ComboBoxEditServer_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ComboBoxEditServer2.KeyDown, ComboBoxEditServer1.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                DeleteServer(sender)
            Case Keys.Add
                AddServer(sender)
            Case Else
                ' Comparison binds tighter than And, so this is e.Shift And (e.KeyCode = Keys.D4).
                If e.Shift And e.KeyCode = Keys.D4 Then
                    AddServer(sender)
                End If
        End Select
    End Sub

    Private Sub AddServer(sender As Object)
        ' TryCast gives Nothing for any sender that is not a ComboBox, and then nothing happens.
        Dim cb As System.Windows.Forms.ComboBox = TryCast(sender, System.Windows.Forms.ComboBox)
        If cb IsNot Nothing Then
            Dim newSrv As String = ""
            Select Case MODULE_GIRIS.Ayarlar.Dil
                Case "Türkçe"
                    newSrv = MODULE_GIRIS.MyInputBox("Listeye eklenecek sunucu adresini http:// ya da https:// ile başlayacak şekilde adını ya da IP numarasını belirtecek şekilde yazın." & _
                                        vbNewLine & vbNewLine & _
                                        "Örnek:" & vbNewLine & _
                                        "http://sunucuadresi.com" & vbNewLine & _
                                        "https://192.168.0.2", "Yeni Sunucu", MODULE_GIRIS.Ayarlar.Dil)
                Case "English"
                    newSrv = MODULE_GIRIS.MyInputBox("Please write the IP or server address starting with http:// or https://" & _
                                        vbNewLine & vbNewLine & _
                                        "Example:" & vbNewLine & _
                                        "http://serveraddress.com" & vbNewLine & _
                                        "https://192.168.0.2", "New Server", MODULE_GIRIS.Ayarlar.Dil)
                Case "Français"
                    newSrv = MODULE_GIRIS.MyInputBox("S'il vous plaît entrez l'adresse IP ou le serveur de http:// ou https://" & _
                                        vbNewLine & vbNewLine & _
                                        "Exemple:" & vbNewLine & _
                                        "http://serveraddress.com" & vbNewLine & _
                                        "https://192.168.0.2", "Nouveau Serveur", MODULE_GIRIS.Ayarlar.Dil)
                Case "Arabic"
                    newSrv = MODULE_GIRIS.MyInputBox("Please write the IP or server address starting with http:// or https://" & _
                                        vbNewLine & vbNewLine & _
                                        "Example:" & vbNewLine & _
                                        "http://serveraddress.com" & vbNewLine & _
                                        "https://192.168.0.2", "New Server", MODULE_GIRIS.Ayarlar.Dil)
            End Select
            ' An empty entry adds nothing. If Dil matches no case, newSrv stays "" and the dialog
            ' is never shown.
            If newSrv <> "" Then
                ' An address that is already in the list is not added twice, but it is still
                ' selected and saved.
                If Not cb.Items.Contains(newSrv) Then
                    cb.Items.Add(newSrv)
                End If
                cb.SelectedItem = newSrv
                SunucuDurumunuKaydet()
            End If
        End If
    End Sub

    Private Sub DeleteServer(sender As Object)
        Dim cb As System.Windows.Forms.ComboBox = TryCast(sender, System.Windows.Forms.ComboBox)
        If cb IsNot Nothing Then
            ' With no item selected (SelectedIndex -1), there is nothing to delete and no question
            ' is asked.
            If cb.SelectedIndex >= 0 Then
                Dim mesaj As String = ""
                Dim baslik As String = ""
                Select Case MODULE_GIRIS.Ayarlar.Dil
                    Case "Türkçe"
                        mesaj = """" & cb.SelectedItem & """ sunucu adresi listeden silinecektir! Onaylıyor musunuz?"
                        baslik = "Sunucu Sil"
                    Case "English"
                        mesaj = """" & cb.SelectedItem & """ will be deleted from the list! Do you approve?"
                        baslik = "Delete Server"
                    Case "Français"
                        mesaj = """" & cb.SelectedItem & """ sera supprimé de la liste! Approuvez-vous?"
                        baslik = "Supprimer Serveur"
                    Case "Arabic"
                        mesaj = """" & cb.SelectedItem & """ will be deleted from the list! Do you approve?"
                        baslik = "Delete Server"
                End Select
                ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
                If MsgBox(mesaj, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, baslik) = MsgBoxResult.Yes Then
                    cb.Items.Remove(cb.SelectedItem)
                    ' After removal the first remaining address is selected, so the saved server
                    ' is never a deleted one. An empty list gets SelectedItem "".
                    If cb.Items.Count > 0 Then
                        cb.SelectedIndex = 0
                    Else
                        cb.SelectedItem = ""
                    End If
                    SunucuDurumunuKaydet()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies both server selections, the merged server list and the local SQL fields into Ayarlar,
    ''' saves them, and then refreshes the virtual path settings. While ekranaAliniyor is True it
    ''' returns at once, without saving and without calling SunucuVirtualPathAyarlar.
    ''' </summary>
    Public Sub SunucuDurumunuKaydet()
        If ekranaAliniyor Then Exit Sub
        Try
            ' The ?. operator yields Nothing when a combo has no selection, instead of throwing.
            MODULE_GIRIS.Ayarlar.MerkezSunucu = ComboBoxEditServer1.SelectedItem?.ToString()
            MODULE_GIRIS.Ayarlar.YerelSunucu = ComboBoxEditServer2.SelectedItem?.ToString()
            MODULE_GIRIS.Ayarlar.Sunucular.Clear()
            ' Union merges the two lists and drops duplicates, keeping the order of first
            ' appearance. For example, {A, B} and {B, C} give A, B, C. An item that is not a
            ' String makes Cast throw, and the catch then shows the message box.
            For Each srvr As String In ComboBoxEditServer1.Items.Cast(Of String).Union(ComboBoxEditServer2.Items.Cast(Of String))
                If srvr <> "" Then
                    MODULE_GIRIS.Ayarlar.Sunucular.Add(srvr)
                End If
            Next

            MODULE_GIRIS.Ayarlar.LocalSql.Adres = TextEditSqlServer.Text
            MODULE_GIRIS.Ayarlar.LocalSql.UserName = TextEditSqlUser.Text
            MODULE_GIRIS.Ayarlar.LocalSql.Password = TextEditSqlPassword.Text
            ' User and password are joined with "~" before being passed to sifreleme3DES.Sifrele.
            ' For example, "sa" and "x" become "sa~x". The stored credentials are cleared only
            ' when both fields are empty.
            If TextEditSqlUser.Text <> "" OrElse TextEditSqlPassword.Text <> "" Then
                MODULE_GIRIS.Ayarlar.LocalSql.Credentials =
                    sifreleme3DES.Sifrele(TextEditSqlUser.Text & "~" & TextEditSqlPassword.Text, "Şifre")
            Else
                MODULE_GIRIS.Ayarlar.LocalSql.Credentials = Nothing
            End If
            MODULE_GIRIS.Ayarlar.Kaydet()
        Catch ex As Exception
            Select Case MODULE_GIRIS.Ayarlar.Dil
                Case "Türkçe"
                    MsgBox("Sunucu ayarları okunamadı!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Dikkat")
                Case "English"
                    MsgBox("Server settings couldn't be read!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Warning")
                Case "Français"
                    MsgBox("Paramètres du serveur n'a pas pu être lu !", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Avertissement")
                Case "Arabic"
                    MsgBox("Server settings couldn't be read!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Warning")
            End Select
        End Try

        ' This runs after the Try, so the virtual paths are refreshed even when saving failed.
        SunucuVirtualPathAyarlar()
    End Sub

#End Region

    ''' <summary>
    ''' Pressing Enter in the password box starts SifreSorgula directly, without clicking a button.
    ''' </summary>
    Private Sub TextEditPassword_KeyDown( ByVal sender As Object,  ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEditPassword.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Enter Then
            SifreSorgula()
        End If
    End Sub

End Class
