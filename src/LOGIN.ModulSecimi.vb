' Drives the login form from module choice to program launch: it fills the module, company and
' year boxes from the dsLogin tables, checks the user's choices, saves them to Ayarlar.Giris, and
' starts BackgroundWorkerLoadExe. ModulSecilecek fills the module box and restores the saved
' selections. Choosing a company fills the year box through
' ComboBoxEditSirket_SelectedIndexChanged, which sets AktifSirketId. SimpleButtonGiris_Click reads
' the module's exe name and netVersion, which the component checks later use to filter the
' Components table. ComponentGuncelleKontrolYeniVersiyon decides, file by file, whether a
' component must be fetched and writes that decision to the row's "indir" column. The methods
' share form-level state such as modulAdi, netVersion, AktifSirketId, AktifYil and pos.
Imports System.IO
Imports System.Diagnostics
Imports System.IO.File
Imports System.Security.Cryptography

Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    Public Sub IkiAdimdaDogrula()

    End Sub

    ''' <summary>
    ''' Builds the module list, restores saved choices and then lays out one of two screens: the
    ''' company and module panel, or, in POS mode, the company and year boxes and the login button
    ''' moved into pnlPos.
    ''' </summary>
    Public Sub ModulSecilecek()
        PictureBoxProgress.Visible = False

        ' ToTable(True, ...) keeps distinct (modul, gizli) pairs, so a module row repeated for
        ' three companies with the same gizli value becomes one list entry.
        Dim modullerTable As DataTable = dsLogin.Tables("Moduller").DefaultView.ToTable(True, New String() {"modul", "gizli"}) 'GroupBy yapılıyor. Tek moduller Combobox a yazılsın ve özel kullanıcı girişinde de gizli kısmına göre combobox a yazılsın
        For Each dRow As DataRow In modullerTable.Rows
            ' A special user sees every module; other users see only rows whose gizli value is
            ' False.
            If OzelGiris Then 'OzelGiris değişkeni kullanılarak özel kullanıcı kontrolü yapılıyor.
                ComboBoxEditModul.Items.Add(dRow("modul").ToString)
            Else
                If Not OzelGiris And Not dRow("gizli") Then ' gizli modüller sadece özel kullanıcı ile görülmesi için
                    ComboBoxEditModul.Items.Add(dRow("modul").ToString)
                End If
            End If
        Next

        ' A saved module is reselected only if it is still offered; otherwise the first item is
        ' picked, and an empty list leaves nothing selected.
        If Not String.IsNullOrEmpty(Ayarlar.Giris.Modul) AndAlso
            ComboBoxEditModul.Items.Contains(Ayarlar.Giris.Modul) Then
            ComboBoxEditModul.SelectedItem = Ayarlar.Giris.Modul
        ElseIf ComboBoxEditModul.Items.Count > 0 Then
            ComboBoxEditModul.SelectedIndex = 0
        End If

        ' The Static flag lives for the whole form instance, so the Finansman removal and the
        ' company reset happen only on the first call, not when the list is rebuilt.
        Static ilkCagri As Boolean = True
        If ilkCagri = True Then
            ilkCagri = False
            If OzelGiris = False And ComboBoxEditModul.Items.Contains("Finansman") Then
                ComboBoxEditModul.Items.Remove("Finansman")
            End If
            Select Case ComboBoxEditModul.Text
                Case "Finansman"
                    ComboBoxEditSirket.SelectedIndex = -1
            End Select
        End If

        ' In POS mode the module box and the credential boxes are hidden, and their positions are
        ' reused for the company box, the year box and the login button.
        If Not pos Then
            PanelSirketVeModulSec.Visible = True
            PanelSirketVeModulSec.Enabled = True
            PanelSifreGir.Visible = False
            PanelSifreGir.Enabled = False
            PanelDock.Controls.Add(PanelSirketVeModulSec)
            PanelSirketVeModulSec.Dock = DockStyle.Fill
            SimpleButtonGiris.Focus()
        Else
            pbUserName.Visible = False
            pbKey.Visible = False
            lblModul.Visible = False
            ComboBoxEditModul.Visible = False
            MyTextBox1.Visible = False
            MyTextBox2.Visible = False
            btOk.Visible = False

            ' Adding a control to pnlPos takes it out of its old parent, because a WinForms
            ' control has only one parent; copying the font, location and size puts it exactly
            ' where MyTextBox1 was.
            pnlPos.Controls.Add(ComboBoxEditSirket)
            ComboBoxEditSirket.Font = MyTextBox1.Font
            ComboBoxEditSirket.Location = MyTextBox1.Location
            ComboBoxEditSirket.Size = MyTextBox1.Size
            ComboBoxEditSirket.DropDownWidth = 480

            pnlPos.Controls.Add(ComboBoxEditYil)
            ComboBoxEditYil.Font = MyTextBox2.Font
            ComboBoxEditYil.Location = MyTextBox2.Location
            ComboBoxEditYil.Width = 150


            pnlPos.Controls.Add(SimpleButtonGiris)
            SimpleButtonGiris.Location = btOk.Location
            SimpleButtonGiris.Size = btOk.Size
            SimpleButtonGiris.Image = btOk.Image
            SimpleButtonGiris.Text = btOk.Text
            SimpleButtonGiris.BackColor = btOk.BackColor
            SimpleButtonGiris.FlatStyle = btOk.FlatStyle
        End If


        ' The company is restored after the layout step, and setting it raises
        ' SelectedIndexChanged, which rebuilds the year list; for that reason the year is restored
        ' only after this step.
        If Not String.IsNullOrEmpty(Ayarlar.Giris.Sirket) AndAlso
            ComboBoxEditSirket.Items.Contains(Ayarlar.Giris.Sirket) Then
            ComboBoxEditSirket.SelectedItem = Ayarlar.Giris.Sirket
        ElseIf ComboBoxEditSirket.Items.Count > 0 Then
            ComboBoxEditSirket.SelectedIndex = 0
        End If

        ' If the saved year is no longer listed, the year chosen by the company handler stays
        ' selected (the current year, or else the first entry).
        If Not String.IsNullOrEmpty(Ayarlar.Giris.Yil) AndAlso
        ComboBoxEditYil.Items.Contains(Ayarlar.Giris.Yil) Then
            ComboBoxEditYil.SelectedItem = Ayarlar.Giris.Yil
        End If


        ' DoEvents lets pending layout and focus messages finish, so the TAB that SendKeys sends
        ' next moves focus away from the control that is actually focused.
        Application.DoEvents()
        SendKeys.Send("{TAB}")
    End Sub

    ''' <summary>
    ''' Re-enables the credential inputs and clears only the password; selecting the user text lets
    ''' typing replace it.
    ''' </summary>
    Public Sub SifreGirilecek()
        TextEditUser.Enabled = True
        TextEditPassword.Enabled = True
        MyTextBox1.Enabled = True
        MyTextBox2.Enabled = True
        btOk.Enabled = True
        btKeyBoard.Enabled = True
        TextEditPassword.Text = ""
        TextEditUser.Focus()
        TextEditUser.SelectAll()
    End Sub

    ''' <summary>
    ''' Both boxes share this handler through the late-bound sender; the error mark is cleared only
    ''' when the box being left has non-blank text, so a blank box keeps its error.
    ''' </summary>
    Private Sub TextEditUserPassword_Leave(sender As Object, e As EventArgs) Handles TextEditPassword.Leave, TextEditUser.Leave
        If sender.Text.Trim <> "" Then
            DxErrorProvider1.SetError(sender, "")
        End If
    End Sub

    ''' <summary>
    ''' The year list is cleared first so that a failed lookup leaves it empty and no year from the
    ''' previous company stays visible.
    ''' </summary>
    Private Sub ComboBoxEditSirket_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEditSirket.SelectedIndexChanged
        ComboBoxEditYil.Items.Clear()
        ComboBoxEditYil.SelectedIndex = -1
        Try
            AktifSirketSubeKodu = ComboBoxEditSirket.SelectedItem
            ' Doubling single quotes keeps the DataTable filter valid; for example, O'Brien
            ' becomes 'O''Brien'.
            Dim rSirket = dsLogin.Tables("Sirket").Select("ad='" & AktifSirketSubeKodu?.Replace("'", "''") & "'")
            If rSirket.Length > 0 Then
                AktifSirketId = rSirket(0)("id")
                ' Years come sorted newest first, so when the current year is missing the newest
                ' year is chosen; for example, with 2024 and 2023 in a 2025 run, 2024 is selected.
                Dim rSirketYil = dsLogin.Tables("SirketYil").Select("sirketid='" & AktifSirketId.ToString & "'", "yil desc")
                For Each r In rSirketYil
                    ComboBoxEditYil.Items.Add(r("yil"))
                Next
                If ComboBoxEditYil.Items.Count > 0 Then
                    If ComboBoxEditYil.Items.Contains(Today.Year) Then
                        ComboBoxEditYil.SelectedItem = Today.Year
                    Else
                        ComboBoxEditYil.SelectedIndex = 0
                    End If
                End If
            End If
        Catch ex As Exception
            ' Resetting to 0 makes the login click refuse any module that needs a company.
            AktifSirketId = 0
            AktifSirketSubeKodu = ""
        End Try
    End Sub

    Private Sub TextEditSql_TextChanged(sender As Object, e As EventArgs) Handles TextEditSqlPassword.TextChanged, TextEditSqlUser.TextChanged, TextEditSqlServer.TextChanged
        ' Nothing is saved while ekranaAliniyor is set, so filling these boxes from code does not
        ' call SunucuDurumunuKaydet on each change.
        If Not ekranaAliniyor Then
            SunucuDurumunuKaydet()
        End If

    End Sub

    ''' <summary>
    ''' The checks run in this order: module, module right, company, year; then optional cleanup,
    ''' saving the settings, the component check, and finally the worker start. Each failure shows a
    ''' message in the current language and stops.
    ''' </summary>
    Private Sub SimpleButtonGiris_Click(sender As Object, e As EventArgs) Handles SimpleButtonGiris.Click
        If Not pos Then 'Eğer POS ikazı girilmediyse.
            ' If no module is selected, modulAdi keeps whatever value it already had.
            If ComboBoxEditModul.SelectedIndex >= 0 Then modulAdi = ComboBoxEditModul.SelectedItem 'Bu modul adımız.
        Else 'yani pos ise
            modulAdi = "SATIŞ NOKTASI"
        End If

        If modulAdi = "" Then
            ' This message picks its language by ComboBoxEditDil's index, while the later messages
            ' use Ayarlar.Dil.
            If ComboBoxEditDil.SelectedIndex = 0 Then
                MsgBox("Sisteme giriş yapmak için bir modül seçiniz!", vbCritical, "Dikkat")
                Exit Sub
            Else
                MsgBox("Please select a module to login to the system!", vbCritical, "Warning")
                Exit Sub
            End If
        End If
        'Bu tarafta seçilenler ulaşılan firmanın sahip olduğu modullere uygun mu diye bakıyoruz.
        'Bu nedenle üstte yüklediğimiz dataseti tarıyoruz.
        Dim modulSahibofSirket As DataRow() = dsLogin.Tables("Moduller").Select("modul='" & modulAdi & "'")
        ' An upper bound of 0 or more means at least one matching row; only the first row's exe
        ' name is used, and netVersion keeps its previous value when the column is null.
        If modulSahibofSirket.GetUpperBound(0) >= 0 Then
            modulExeAdi = modulSahibofSirket(0).Item("exeprogram")
            If Not modulSahibofSirket(0).IsNull("netversiyon") Then
                netVersion = Convert.ToInt32(modulSahibofSirket(0).Item("netversiyon"))
            End If

        Else
            ' If Ayarlar.Dil matches none of the cases, no message is shown, but the method still
            ' exits.
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    MsgBox(AktifSirketSubeKodu & " İçin " & modulAdi & " modülünü kullanma izniniz yok!", vbCritical, "Dikkat")
                Case "English"
                    MsgBox("You cannot use " & modulAdi & " module on " & AktifSirketSubeKodu & " company.", vbCritical, "Warning")
                Case "Français"
                    MsgBox("Vous ne pouvez pas utiliser le module " & modulAdi & " sur la compagnie " & AktifSirketSubeKodu & ".", vbCritical, "Avertissement")
                Case "Arabic"
                    MsgBox("You cannot use " & modulAdi & " module on " & AktifSirketSubeKodu & " company.", vbCritical, "Warning")
            End Select
            Exit Sub
        End If

        ' The four modules named here may be entered without a company; every other module needs
        ' AktifSirketId to be nonzero.
        If AktifSirketId = 0 _
            And Not modulAdi = yonetimModulu _
            And Not modulAdi = bakxModulu _
            And Not modulAdi = davaTakipModulu _
            And Not modulAdi = mineShiftTrackingModulu Then
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    MsgBox("Şirket belirtmeden sisteme giriş yapılamaz!", vbCritical, "Dikkat")
                Case "English"
                    MsgBox("You cannot login to the system without selecting a company!", vbCritical, "Warning")
                Case "Français"
                    MsgBox("Vous ne pouvez pas vous connecter au système sans avoir à sélectionner une entreprise!", vbCritical, "Avertissement")
                Case "Arabic"
                    MsgBox("You cannot login to the system without selecting a company!", vbCritical, "Warning")
            End Select
            Exit Sub
        End If

        Try
            ' The year comes from the box; the company-free modules use the current year with
            ' company id 0; anything else throws on purpose so the catch shows the missing-year
            ' message.
            If ComboBoxEditYil.Items.Count > 0 AndAlso ComboBoxEditYil.SelectedItem IsNot Nothing AndAlso ComboBoxEditYil.SelectedItem.ToString <> "" Then
                AktifYil = ComboBoxEditYil.SelectedItem
            ElseIf ComboBoxEditModul.SelectedItem = yonetimModulu _
            Or ComboBoxEditModul.SelectedItem = bakxModulu _
            Or ComboBoxEditModul.SelectedItem = davaTakipModulu _
            Or ComboBoxEditModul.SelectedItem = mineShiftTrackingModulu Then
                AktifYil = Today.Year
                AktifSirketId = 0
            Else
                Throw New Exception
            End If
        Catch ex As Exception
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    MsgBox("Seçilen şirket için en az bir çalışma yılı belirtilmiş olmalıdır!", vbCritical, "Dikkat")
                Case "English"
                    MsgBox("At least one work year must be specified for the selected company!", vbCritical, "Warning")
                Case "Français"
                    MsgBox("Au moins un an de travail doit être spécifiée pour la société sélectionnée!", vbCritical, "Avertissement")
                Case "Arabic"
                    MsgBox("At least one work year must be specified for the selected company!", vbCritical, "Warning")
            End Select
            Exit Sub
        End Try

        If chkGeciciDosyalariSil.Checked Then
            Try
                ' The current user's file ending in "Velvoro." plus the user name is kept. One
                ' file that cannot be deleted ends the loop silently, and the remaining files
                ' stay.
                For Each f In Directory.GetFiles(GeciciPath.TrimEnd("\"))
                    If Not f.EndsWith("Velvoro." & AktifUser) Then
                        File.Delete(f)
                    End If
                Next
            Catch

            End Try
        End If

        If chkFormAyarlariniSil.Checked Then
            Try
                ' A missing Ayarlar folder throws, and the empty catch swallows it, as it does for
                ' any file that cannot be deleted.
                For Each f In Directory.GetFiles(AppStartUpPath & "\Ayarlar")
                    File.Delete(f)
                Next
            Catch

            End Try
        End If

        If chkSistemTanimDosyalariniSil.Checked Then
            Try
                If Directory.Exists(AppStartUpPath & "\SistemTanimDosyalari") Then
                    ' As above, a file that cannot be deleted silently leaves the rest.
                    My.Computer.FileSystem.DeleteDirectory(AppStartUpPath & "\SistemTanimDosyalari", FileIO.DeleteDirectoryOption.DeleteAllContents)
                End If
            Catch

            End Try
        End If

        'Property ları set ediyoruz. Diğer formlardan kullanacağız.
        exeProgram = Path.Combine(AppStartUpPath, modulExeAdi)
        ' The choices are saved before the component check, so they are kept even if that check
        ' stops the login.
        Ayarlar.Giris.Modul = modulAdi
        Ayarlar.Giris.Sirket = ComboBoxEditSirket.Text
        ' An empty year box, as with the company-free modules, keeps the previously saved year.
        Ayarlar.Giris.Yil = If(ComboBoxEditYil.Text <> "", ComboBoxEditYil.Text, Ayarlar.Giris.Yil)
        Ayarlar.Kaydet()

        Select Case modulAdi
            Case "MUHASEBE"
                'Eğer şu anki kültür ayarlanan dil ile eşleşmiyorsa dosyayı siliyoruz
                'Böylece bir sonraki programa girişte sistem tarafından ayarlanan dil ile START UP klasöründe aynı dosya kopyalanacak
                Dim acilacakAppFolderResourceFile As String = Path.Combine(AppStartUpPath, "en", "VelvoroMuhasebe.resources.dll")
                If System.IO.File.Exists(acilacakAppFolderResourceFile) Then
                    Try
                        File.Delete(acilacakAppFolderResourceFile)
                    Catch

                    End Try
                End If


        End Select


        ' AndAlso makes the component check run only for an online login that is not to the local
        ' server; False stops here and leaves the form usable.
        If (Online And Not yerelSunucuyaGiris) AndAlso Not ComponentGuncelleKontrol() Then
            Exit Sub
        End If

        ' The POS panel holds the boxes and the button; it goes only once every check has passed.
        If pos Then pnlPos.Visible = False
        ' RunWorkerAsync throws if the worker is already busy, so this point must be reached only
        ' once per login attempt.
        girisYapiliyor = True
        LoginProgressGoster()
        mesajlar.Clear()
        BackgroundWorkerLoadExe.RunWorkerAsync()

        ' This second save runs while the worker is already loading.
        Ayarlar.Kaydet()
    End Sub

    ''' <summary>
    ''' CreateDirectory does nothing for folders that already exist. The module's files are checked
    ''' first and the shared "GVZ" set second; resource rows are only marked for download and do not
    ''' affect the result. Any exception shows its full text and returns False, which ends the login
    ''' attempt.
    ''' </summary>
    Private Function ComponentGuncelleKontrol() As Boolean
        Try
            System.IO.Directory.CreateDirectory(ComponentsPath)
            System.IO.Directory.CreateDirectory(Components5Path)
            System.IO.Directory.CreateDirectory(Components6Path)
            System.IO.Directory.CreateDirectory(ResourcesPath)

            If Not ComponentGuncelleKontrol(modulAdi) Then Return False
            If Not ComponentGuncelleKontrol("GVZ") Then Return False '--- GVZ komponentlerini kontrol et

            ' The return value is ignored here; only the rows' "indir" flag is changed.
            For Each rComponent In dsLogin.Tables("Components").Select($"modul='{modulAdi}' and turu in ('Resource')")
                ComponentGuncelleKontrolYeniVersiyon(rComponent)
            Next

            Return True
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' For each Binary or Executable row of the module and current netVersion that needs an update,
    ''' this finds every module that ships a file of the same name and collects those whose exe
    ''' ProcessCalisiyor reports as running. For example, an outdated shared file used by two
    ''' modules, one of them running, puts that one module in the list.
    ''' </summary>
    Private Function ComponentGuncelleKontrol(modul As String) As Boolean
        Dim listeModulAdlari As New List(Of String)
        For Each rComponent In dsLogin.Tables("Components").Select($"modul='{modul}' and turu in ('Binary','Executable') and netversiyon={netVersion}")
            If ComponentGuncelleKontrolYeniVersiyon(rComponent) Then
                For Each rModul In dsLogin.Tables("Components").Select($"dosyaadi='{rComponent("dosyaadi").ToString}' and netversiyon={netVersion}")
                    Dim componentModulu As String = rModul("modul").ToString
                    Dim rModulComponent = dsLogin.Tables("Moduller").Select($"modul='{componentModulu}' and netversiyon={netVersion}").FirstOrDefault
                    If Not rModulComponent Is Nothing Then
                        ' The Contains check keeps each running module in the list once, even when
                        ' several outdated files point to it.
                        If Not listeModulAdlari.Contains(rModulComponent("modul")) Then
                            If ProcessCalisiyor(rModulComponent("exeprogram")) Then
                                listeModulAdlari.Add(rModulComponent("modul"))
                            End If
                        End If
                    End If
                Next
            End If
        Next
        ' For "GVZ" the running modules are collected but never reported, so the check still
        ' returns True.
        If listeModulAdlari.Count > 0 AndAlso modul <> "GVZ" Then
            Dim liste As String = vbCrLf & vbCrLf & String.Join(vbCrLf, listeModulAdlari.ToArray)
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    MsgBox("Yeni güncelleme bulundu!" + vbCrLf + vbCrLf + "Güncelleme yapabilmek için aşağıdaki çalışan modüllerden çıkış yapmanız gerekmekte:" & liste, MsgBoxStyle.Exclamation, "Dikkat")
                Case "English"
                    MsgBox("New updates found!" + vbCrLf + vbCrLf + "To get the new updates you must log out from the following modules:" & liste, MsgBoxStyle.Exclamation, "Warning")
                Case "Français"
                    MsgBox("Nouvelles mises à jour trouvé!" + vbCrLf + vbCrLf + "Pour obtenir les nouvelles mises à jour vous devez vous connecter à partir des modules suivants:" & liste, MsgBoxStyle.Exclamation, "Avertissement")
                Case "Arabic"
                    MsgBox("New updates found!" + vbCrLf + vbCrLf + "To get the new updates you must log out from the following modules:" & liste, MsgBoxStyle.Exclamation, "Warning")
            End Select
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The folder depends on the component type: Binary goes to GetComponentsPath, Resource to
    ''' ResourcesPath, and any other type, such as Executable, to AppStartUpPath. A missing local
    ''' file always needs a download.
    ''' </summary>
    Private Function ComponentGuncelleKontrolYeniVersiyon(rComponent As DataRow) As Boolean
        'Komponent tipine göre yolu belirliyoruz
        Dim componentPath As String = AppStartUpPath
        Select Case rComponent("turu").ToString
            Case "Binary"
                componentPath = GetComponentsPath()
            Case "Resource"
                componentPath = ResourcesPath
        End Select

        Dim componentLocalFile As String = Path.Combine(componentPath, rComponent("dosyaadi").ToString)
        Dim componentUpdate As Boolean = Not File.Exists(componentLocalFile)
        If Not componentUpdate Then
            Dim fileInfo = FileVersionInfo.GetVersionInfo(componentLocalFile)
            If Not String.IsNullOrEmpty(fileInfo.ProductVersion) Then 'file version ı olanları versiyonlarına göre kontrol eder
                Dim serverVersion As Version = ComponentGetVersion(rComponent("versiyonno").ToString)
                Dim clientVersion As Version = ComponentGetVersion(fileInfo.ProductVersion)
                If serverVersion Is Nothing OrElse clientVersion Is Nothing Then
                    ' An unparsable version aborts the whole check, and the caller catches the
                    ' exception and shows it.
                    Throw New Exception($"""{IO.Path.GetFileName(componentLocalFile)}"" dosyası versiyon numarası çözülemedi.{vbCrLf}{vbCrLf}Versiyon: {rComponent("versiyonno").ToString}{vbCrLf}{vbCrLf}")
                End If
                ' An update is needed only when the server version is strictly higher; for
                ' example, 2.1.0 against 2.0.5 gives a positive CompareTo and an update, while
                ' equal versions give none.
                If serverVersion.CompareTo(clientVersion) > 0 Then
                    componentUpdate = True
                End If
            Else 'file version ı olmayanları tarihlerine göre kontrol eder
                ' Both dates use the fixed-width yyyy-MM-dd HH:mm:ss form, so comparing the
                ' strings follows time order; for example, "2024-03-05 10:00:00" is greater than
                ' "2024-03-04 23:59:59", so the server file counts as newer.
                Dim sTarih As String = CDate(rComponent("tarih")).ToString("yyyy-MM-dd HH:mm:ss")
                Dim cTarih As String = File.GetCreationTime(componentLocalFile).ToString("yyyy-MM-dd HH:mm:ss")
                If sTarih > cTarih Then
                    componentUpdate = True
                End If
            End If
        End If
        ' The decision is written to the row's indir column so that later steps reading this row
        ' can see it.
        rComponent.Item("indir") = componentUpdate
        Return componentUpdate
    End Function

    ''' <summary>
    ''' Reports progress through BackgroundWorkerLoadExe, then refreshes the top-level *.exe files
    ''' in AppStartUpPath, followed by everything under the components and resources folders, cleans
    ''' those two folders, and prepares the move with ComponentMove. Any exception shows its text
    ''' and returns False.
    ''' </summary>
    Private Function ComponentGuncelle() As Boolean
        Try
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Sunucudaki versiyon bilgisi kontrol ediliyor.")
                Case "English"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Checking the version information on the server.")
                Case "Français"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Vérification des informations de version sur le serveur.")
                Case "Arabic"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Checking the version information on the server.")
            End Select

            ComponentGuncelleLocal(AppStartUpPath, "Executable", "*.exe", IO.SearchOption.TopDirectoryOnly)
            ComponentGuncelleLocal(GetComponentsPath, "Binary", "*", IO.SearchOption.AllDirectories)
            ComponentGuncelleLocal(ResourcesPath, "Resource", "*", IO.SearchOption.AllDirectories)
            ComponentFolderTemizle(GetComponentsPath)
            ComponentFolderTemizle(ResourcesPath)
            '-----------------------------------------------------------------------------------------------------
            'buradan bir sonraki start up klasörüne taşıma için hazırlık var. Görev yöneticisindeki start up değil
            ComponentMove()
            '-----------------------------------------------------------------------------------------------------
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical)
            Return False
        End Try
        Return True

    End Function



End Class
