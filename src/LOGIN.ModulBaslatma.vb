Option Explicit On

Imports System.IO
Imports System.ComponentModel
Imports AlriTro.MODULE_GIRIS
Imports AlriTro.xmlServisYonetim

Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This and the next three constants name the modules that run without a company or year. The
    ''' module box and the login button both compare the selected module text against them.
    ''' </summary>
    Private Const yonetimModulu As String = "YÖNETİM"
    Private Const bakxModulu As String = "BAKX"
    Private Const davaTakipModulu As String = "DAVA TAKİP"
    Private Const mineShiftTrackingModulu As String = "MINE SHIFT TRACKING"

    ''' <summary>
    ''' Removes empty folders below componentFolder but leaves componentFolder itself. Every failed
    ''' delete is ignored, so a locked or non-empty folder simply stays.
    ''' </summary>
    Private Sub ComponentFolderTemizle(componentFolder As String)

        For Each folder As String In Directory.GetDirectories(componentFolder)

            ' The recursion cleans each grandchild's own subfolders before this level tries the
            ' grandchild.
            For Each subFolder As String In Directory.GetDirectories(folder)
                ComponentFolderTemizle(subFolder)

                Try
                    ' Directory.Delete without the recursive flag throws when the folder still
                    ' holds anything. The empty catch turns that into "keep the folder".
                    Directory.Delete(subFolder)
                Catch ex As Exception
                End Try
            Next

            ' AllDirectories counts files at any depth. A folder holding only empty subfolders
            ' still qualifies, although the non-recursive delete below then fails and the loop
            ' moves on.
            If Directory.GetFiles(folder, "*.*", SearchOption.AllDirectories).Length = 0 Then
                Try
                    Directory.Delete(folder)
                Catch ex As Exception
                    Continue For
                End Try

            End If

        Next

    End Sub

    ''' <summary>
    ''' Syncs one component type in componentFolder with the "Components" table in two passes. The
    ''' first pass deletes local files that have no matching row. The second downloads every row
    ''' flagged indir=1, a flag set earlier by ComponentGuncelleKontrolYeniVersiyon. Any download
    ''' failure is rethrown to ComponentGuncelle.
    ''' </summary>
    Private Sub ComponentGuncelleLocal(componentFolder As String, turu As String, searchPattern As String, searchOption As SearchOption)

        ' The trailing backslash makes the Substring below also strip the separator. For example,
        ' "C:\App\Components\x64\a.dll" becomes "x64\a.dll", the form stored in dosyaadi.
        If Not componentFolder.EndsWith("\") Then
            componentFolder += "\"
        End If

        For Each dosya As String In Directory.GetFiles(componentFolder, searchPattern, searchOption)

            Dim sAnaDosyaIsmi As String = dosya.Substring(componentFolder.Length).TrimStart("/"c).Replace("/", "\")
            ' A row must match the relative name, this type and the current netVersion. A file
            ' kept for another netVersion therefore counts as unknown and is deleted.
            Dim drDosyaBul As DataRow = dsLogin.Tables("Components").Select("dosyaadi='" & sAnaDosyaIsmi & "' and turu in ('" & turu & "') and netversiyon=" & netVersion).FirstOrDefault
            If drDosyaBul Is Nothing Then
                TryGec(Sub()
                           If File.Exists(dosya) Then
                               File.Delete(dosya)
                           End If

                       End Sub
                       )

                ' When tr.zip is removed, the "tr" folder under the startup path goes with it.
                If turu = "Resource" AndAlso sAnaDosyaIsmi = "tr.zip" Then
                    Dim klasor = Path.Combine(AppStartUpPath, "tr")

                    If Directory.Exists(klasor) Then

                        TryGec(Sub()

                                   Directory.Delete(klasor, True)

                               End Sub
                               )

                    End If

                End If

            End If

        Next


        ' dosyalarını diskten bulamayıp ve sunucuda olanlarını indir

        For Each dr As DataRow In dsLogin.Tables("Components").Select("indir=1 and turu in ('" & turu & "') and netversiyon=" & netVersion)

            ' Builds a version prefix for the message. For example, "3.1" gives "(3.1) " and an
            ' empty value gives "" with no brackets.
            Dim versiyonno As String = CStr(IIf(dr("versiyonno").ToString <> "", "(" & dr("versiyonno").ToString & ") ", ""))
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Sunucudan yeni versiyon " & versiyonno & dr("dosyaadi") & " dosyası indiriliyor.")
                Case "English"
                    BackgroundWorkerLoadExe.ReportProgress(1, "The new version " & versiyonno & dr("dosyaadi") & " is being downloaded from the server.")
                Case "Français"
                    BackgroundWorkerLoadExe.ReportProgress(1, "La nouvelle version " & versiyonno & dr("dosyaadi") & " est en cours de téléchargement à partir du serveur.")
                Case "Arabic"
                    BackgroundWorkerLoadExe.ReportProgress(1, "The new version " & versiyonno & dr("dosyaadi") & " is being downloaded from the server.")
            End Select


            ' Every running instance of gevezeExe is killed and awaited first, because a running
            ' executable's file cannot normally be overwritten.
            If dr("dosyaadi").ToString = gevezeExe Then
                Dim pProcess() As Process = Process.GetProcessesByName(Path.GetFileNameWithoutExtension(gevezeExe))
                For Each process As Process In pProcess
                    process.Kill()
                    process.WaitForExit()
                Next
            End If

            Try
                ' One service client is created per downloaded row. Integer.MaxValue as Timeout
                ' lets a large file take as long as it needs.
                Using servis As New Velvoro
                    With servis
                        .Credentials = LogonCredentials
                        .Url = Ayarlar.MerkezSunucu & merkezServisUrl
                        .PreAuthenticate = True
                        .EnableDecompression = True
                        .Timeout = Integer.MaxValue

                        Try

                            Dim dsdis As DataSet = TarihDuzeltStringToDate(.ff_gerekliVersiyonDosyaIndir(CStr(dr("dosyaadi")), netVersion, "<KAYITLI-TEZGAH-ID>", Today.Year, "tr"))
                            ' The file is taken from the first row of the "Dosya" table, whose
                            ' "dosya" column holds compressed bytes and "tarih" holds the server
                            ' date.
                            Dim dtoDosya As DataRow = dsdis.Tables("Dosya").Rows(0)
                            Dim fileBytes As Byte() = ByteDecompress(CType(dtoDosya("dosya"), Byte()))
                            Dim dosyaadi = Path.Combine(componentFolder, CStr(dr("dosyaadi")))
                            ' Both sides are resolved to full paths, so a name that leads outside
                            ' componentFolder, such as one starting with "..\", throws here. The
                            ' throw ends the whole update.
                            If Not Path.GetFullPath(dosyaadi).StartsWith(Path.GetFullPath(componentFolder), StringComparison.OrdinalIgnoreCase) Then
                                Throw New IOException("Geçersiz dosya yolu: " & CStr(dr("dosyaadi")))
                            End If
                            Dim dosyaklasor As String = Path.GetDirectoryName(dosyaadi)

                            ' CreateDirectory is needed for names with subfolders like
                            ' "x64\a.dll". It does nothing when the folder already exists.
                            Directory.CreateDirectory(dosyaklasor)
                            File.WriteAllBytes(dosyaadi, fileBytes)
                            ' The creation time is set to the server date.
                            ' ComponentGuncelleKontrolYeniVersiyon compares that date, to the
                            ' second, for files without a product version, so an equal date means
                            ' no download next time.
                            File.SetCreationTime(dosyaadi, CDate(dtoDosya("tarih")))

                            ' mevcutVersiyon becomes the first "~"-separated argument passed to
                            ' the module in RunWorkerCompleted.
                            If turu = "Executable" AndAlso dr("dosyaadi").ToString <> gevezeExe Then
                                mevcutVersiyon = dr("versiyonno").ToString
                            End If


                            If turu = "Resource" AndAlso dr("dosyaadi").ToString = "tr.zip" Then

                                Dim klasor = Path.Combine(AppStartUpPath, "tr")

                                ' The old "tr" folder is removed first because Directory.Move
                                ' fails when the destination already exists.
                                If Directory.Exists(klasor) Then

                                    TryGec(Sub()
                                               Directory.Delete(klasor, True)
                                           End Sub
                                           )

                                End If

                                TryGec(Sub()
                                           ' Moves the folder that holds the downloaded file to
                                           ' the startup path as "tr". A failure here is ignored.
                                           Directory.Move(Path.GetDirectoryName(dosyaadi), Path.Combine(AppStartUpPath, "tr"))
                                       End Sub)

                            End If


                        Catch ex As Exception
                            ' Abort cancels the client's request before the exception travels up
                            ' to ComponentGuncelle, which shows it and returns False, so the
                            ' module is not started.
                            .Abort()
                            Throw ex
                        End Try
                    End With
                End Using
            Catch ex As Exception
                Throw ex
            End Try

        Next

    End Sub

    ''' <summary>
    ''' Copies the module's .dll and .runtimeconfig.json from the components folder to the startup
    ''' path. Each target is deleted first because File.Copy without overwrite throws on an existing
    ''' file. If a source is missing, the startup copy is gone and not replaced. Any error stops the
    ''' rest silently.
    ''' </summary>
    Private Sub ComponentMove()
        Try
            Dim dosya = Path.Combine(AppStartUpPath, $"{Path.GetFileNameWithoutExtension(modulExeAdi)}.dll")

            Dim dosyaKlasoryeni As String = Path.Combine(GetComponentsPath, $"{Path.GetFileNameWithoutExtension(modulExeAdi)}.dll")

            If File.Exists(dosya) Then
                File.Delete(dosya)
            End If

            If File.Exists(dosyaKlasoryeni) Then
                File.Copy(dosyaKlasoryeni, dosya)
            End If

            dosya = Path.Combine(AppStartUpPath, $"{Path.GetFileNameWithoutExtension(modulExeAdi)}.runtimeconfig.json")

            dosyaKlasoryeni = Path.Combine(GetComponentsPath, $"{Path.GetFileNameWithoutExtension(modulExeAdi)}.runtimeconfig.json")

            If File.Exists(dosya) Then
                File.Delete(dosya)
            End If

            If File.Exists(dosyaKlasoryeni) Then
                File.Copy(dosyaKlasoryeni, dosya)
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs the action and discards any exception it throws. The download code uses it for optional
    ''' cleanup steps.
    ''' </summary>
    Private Sub TryGec(method As Action)
        Try
            method.Invoke()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns free-form version text into a Version. Every character other than a digit or "."
    ''' becomes ".", one pass collapses "..", and extra parts are merged into the fourth.
    ''' </summary>
    Private Function ComponentGetVersion(input As String) As Version
        Dim inputCH As Char() = input.ToCharArray

        For i As Integer = 0 To inputCH.Length - 1
            If Not Char.IsNumber(inputCH(i)) AndAlso inputCH(i) <> "."c Then
                inputCH(i) = "."c
            End If
        Next
        input = New String(inputCH)
        input = input.Replace("..", ".")

        '3.14.161.0.500
        Dim tParcaSayisi As Integer = input.Split("."c).Length
        ' Merges trailing parts by deleting the last dot. For example, "3.14.161.0.500" has five
        ' parts and becomes "3.14.161.0500", which then parses as 3.14.161.500.
        Do While tParcaSayisi > 4
            input = input.Remove(input.LastIndexOf("."), 1)
            tParcaSayisi -= 1
        Loop
        Dim drParcalar As New List(Of String)
        For Each tmpString As String In input.Split("."c)
            ' Each part is cut to its first five characters, for example "123456" to "12345". This
            ' keeps every part well inside the Int32 range that Version.TryParse accepts.
            If tmpString.Length > 5 Then
                drParcalar.Add(tmpString.Substring(0, 5))
            Else
                drParcalar.Add(tmpString)
            End If
        Next

        input = String.Join(".", drParcalar)

        Dim minVersiyon As New Version
        ' When parsing fails, TryParse sets minVersiyon to Nothing. The caller checks for that and
        ' throws its own message.
        Version.TryParse(input, minVersiyon)
        Return minVersiyon
    End Function

    ''' <summary>
    ''' Switches the form from module selection to the progress view. The label is cleared, and the
    ''' message list fills it again.
    ''' </summary>
    Public Sub LoginProgressGoster()
        PanelSirketVeModulSec.Visible = False
        PanelSirketVeModulSec.Enabled = False

        LabelControlMesaj.Text = ""

        LabelControlMesaj.Visible = True
        LabelControlMesaj.BringToFront()


        If PictureBoxProgress.Parent IsNot Nothing Then
            Controls.Add(PictureBoxProgress)
        End If

        ' Places the animation 3 pixels right of the message label and 4 pixels below its bottom
        ' edge.
        PictureBoxProgress.Location = New Point(LabelControlMesaj.Location.X + 3, LabelControlMesaj.Location.Y + LabelControlMesaj.Height + 4)

        PictureBoxProgress.Visible = True
        PictureBoxProgress.BringToFront()

    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Every ReportProgress call reaches the UI through ProgressChanged.
    ''' The outcome is passed back only through programiBaslat, which RunWorkerCompleted reads.
    ''' </summary>
    Private Sub BackgroundWorkerLoadExe_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorkerLoadExe.DoWork

        BackgroundWorkerLoadExe.ReportProgress(1, "Şirket: " & AktifSirketSubeKodu)

        BackgroundWorkerLoadExe.ReportProgress(1, "Modül: " & modulAdi)

        BackgroundWorkerLoadExe.ReportProgress(1, "Aktif Yıl: " & AktifYil)

        Try
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Yerel dosya kontrol ediliyor.")
                Case "English"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Local file is being checked.")
                Case "Français"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Le fichier local est en cours de vérification.")
                Case "Arabic"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Local file is being checked.")
            End Select

            If File.Exists(exeProgram) Then

                ' If the exe has no file version, calling ToString on Nothing throws. The catch
                ' below then shows the error and ends the work without setting programiBaslat.
                mevcutVersiyon = FileVersionInfo.GetVersionInfo(exeProgram).FileVersion.ToString.Trim

                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Kayıtlı versiyon: " & mevcutVersiyon)
                    Case "English"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Current version: " & mevcutVersiyon)
                    Case "Français"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Version actuelle: " & mevcutVersiyon)
                    Case "Arabic"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Current version: " & mevcutVersiyon)
                End Select

            Else

                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Modül dosyası bulunamadı!")
                        BackgroundWorkerLoadExe.ReportProgress(1, "Modül sunucudan indirilecek.")
                    Case "English"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Module file was not found!")
                        BackgroundWorkerLoadExe.ReportProgress(1, "Module file will be downloaded from the server.")
                    Case "Français"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Module fichier n'a pas été trouvé!")
                        BackgroundWorkerLoadExe.ReportProgress(1, "Module fichier va être téléchargé depuis le serveur.")
                    Case "Arabic"
                        BackgroundWorkerLoadExe.ReportProgress(1, "Module file was not found!")
                        BackgroundWorkerLoadExe.ReportProgress(1, "Module file will be downloaded from the server.")
                End Select

            End If

        Catch ex As Exception
            MsgBox("Hata: " & ex.Message, MsgBoxStyle.Critical, "Dikkat")
            Return
        End Try


        ' Offline, or when logging in to the local server, no update runs and the program starts
        ' at once. Otherwise it starts only if ComponentGuncelle returns True.
        If Not (Online And Not yerelSunucuyaGiris) OrElse ComponentGuncelle() Then

            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Program başlatılıyor.")
                Case "English"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Program is starting.")
                Case "Français"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Programme commence.")
                Case "Arabic"
                    BackgroundWorkerLoadExe.ReportProgress(1, "Program is starting.")
            End Select

            programiBaslat = True

        End If

    End Sub

    Private Sub BackgroundWorkerLoadExe_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorkerLoadExe.ProgressChanged

        ' Only string states are shown. Calls with no state or another type change nothing.
        If e.UserState IsNot Nothing AndAlso TypeOf e.UserState Is String Then
            ProgressChanged(CType(e.UserState, String))
        End If
    End Sub

    ''' <summary>
    ''' Keeps at most the 28 newest messages. For example, the 29th message pushes out the oldest,
    ''' so the label always shows the last 28 lines.
    ''' </summary>
    Private Sub ProgressChanged(sMesaj As String)

        mesajlar.Add(sMesaj)
        If mesajlar.Count > 28 Then
            mesajlar.RemoveAt(0)
        End If

        LabelControlMesaj.Text = String.Join(vbNewLine, mesajlar.ToArray)

        ' Refresh repaints at once. The random 50 to 249 ms sleep then paces the messages,
        ' blocking the UI thread while it waits.
        Refresh()

        Dim rm As New Random
        Threading.Thread.Sleep(rm.Next(50, 250))

    End Sub

    ''' <summary>
    ''' On success, starts the chosen exe with arguments separated by "~" and closes the
    ''' application, even when the file is missing and only a message is shown. On failure, the
    ''' login controls are enabled again.
    ''' </summary>
    Private Sub BackgroundWorkerLoadExe_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorkerLoadExe.RunWorkerCompleted
        If programiBaslat Then

            Try

                If OzelGiris Then
                    ' The "*" suffix on the user name goes to the module in the fifth argument.
                    AktifUser += "*"
                End If

                Dim argString As String = mevcutVersiyon & "~" & AktifYil & "~" & AktifSirketId & "~" & AktifUserId & "~" & AktifUser & "~" & AktifUserPassword

                ' For the gevezeExe target, the arguments are replaced by user id, central server,
                ' "0" and "True" only.
                If exeProgram.EndsWith(gevezeExe) Then
                    argString = AktifUserId & "~" & Ayarlar.MerkezSunucu & "~" & "0" & "~" & "True"

                End If

                If File.Exists(exeProgram) Then
                    Process.Start(exeProgram, argString)
                Else
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            MsgBox("Dosya bulunamadı." & vbCrLf & vbCrLf & "Merkez sunucuya başarılı bir giriş yapılması durumunda modül dosyası sunucudan indirilecektir." & vbCrLf & vbCrLf & "Lütfen bağlantı ayarlarınızı kontrol ediniz." & vbCrLf & vbCrLf & "Bağlantı ayarlarında problem yoksa aşağıda belirtilen dosyaya erişim izniniz olduğunu kontrol ediniz:" & vbCrLf & vbCrLf & "Dosya: " & vbCrLf & exeProgram, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Hata")
                        Case "English"
                            MsgBox("The file cannot be found." & vbCrLf & vbCrLf & "The module file will be downloaded from the server if you can login successfully." & vbCrLf & vbCrLf & "Please check your connection settings." & vbCrLf & vbCrLf & "If there is no problem with your connection settings check your access permission for this file: " & vbCrLf & vbCrLf & "File Name: " & vbCrLf & exeProgram, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                        Case "Français"
                            MsgBox("Le fichier ne peut être trouvé." & vbCrLf & vbCrLf & "Le fichier de module sera téléchargée depuis le serveur si vous pouvez vous connecter avec succès." & vbCrLf & vbCrLf & "S'il vous plaît vérifier vos paramètres de connexion." & vbCrLf & vbCrLf & "Si il n'y a aucun problème avec vos paramètres de connexion vérifier votre autorisation d'accès pour ce fichier: " & vbCrLf & vbCrLf & "Nom du Fichier: " & vbCrLf & exeProgram, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Erreur")
                        Case "Arabic"
                            MsgBox("The file cannot be found." & vbCrLf & vbCrLf & "The module file will be downloaded from the server if you can login successfully." & vbCrLf & vbCrLf & "Please check your connection settings." & vbCrLf & vbCrLf & "If there is no problem with your connection settings check your access permission for this file: " & vbCrLf & vbCrLf & "File Name: " & vbCrLf & exeProgram, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error")
                    End Select

                End If
                Application.Exit()
            Catch ex As Exception
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        MsgBox(exeProgram & " Programını başlatırken hata oluştu. Lütfen sistem yöneticinize haber veriniz." & vbCrLf & vbCrLf & "Hata: " & ex.Message, MsgBoxStyle.Critical)
                    Case "English"
                        MsgBox("An error occured when the " & exeProgram & " starts. Please contact your system administrator." & vbCrLf & vbCrLf & "Error: " & ex.Message, MsgBoxStyle.Critical)
                    Case "Français"
                        MsgBox("Une erreur est survenue lorsque le " & exeProgram & " commence. S'il vous plaît contactez votre administrateur système." & vbCrLf & vbCrLf & "Erreur: " & ex.Message, MsgBoxStyle.Critical)
                    Case "Arabic"
                        MsgBox("An error occured when the " & exeProgram & " starts. Please contact your system administrator." & vbCrLf & vbCrLf & "Error: " & ex.Message, MsgBoxStyle.Critical)
                End Select

                ' Resetting the flag keeps the form open after a failed start so the user can try
                ' again.
                programiBaslat = False
            End Try

        Else
            ' When the worker did not set programiBaslat, login is unlocked again and focus goes
            ' back to the user name.
            girisYapiliyor = False
            PictureBoxProgress.Visible = False
            PanelSifreGir.Enabled = True
            TextEditUser.Enabled = True
            TextEditPassword.Enabled = True
            MyTextBox1.Enabled = True
            MyTextBox2.Enabled = True
            btKeyBoard.Enabled = True
            btOk.Enabled = True
            TextEditUser.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Refills the company list for the selected module. Choosing a company raises the company
    ''' handler, which refills the years, so the order Clear, then fill, then SelectedIndex = 0
    ''' matters.
    ''' </summary>
    Private Sub ComboBoxEditModul_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEditModul.SelectedIndexChanged
        Dim modul As String = CStr(ComboBoxEditModul.SelectedItem)
        ComboBoxEditSirket.Items.Clear()
        ComboBoxEditSirket.SelectedIndex = -1
        If (modul <> yonetimModulu And
            modul <> bakxModulu And
            modul <> davaTakipModulu And
            modul <> mineShiftTrackingModulu
            ) Then
            ComboBoxEditSirket.Enabled = True
            ComboBoxEditYil.Enabled = True
            ' A row for this module with sirketid '0' and modulyetkilisi 'True' unlocks every open
            ' company. Otherwise only companies that have a row for this module are listed.
            If dsLogin.Tables("Moduller").Columns.Contains("modulyetkilisi") AndAlso dsLogin.Tables("Moduller").Select("modul='" & modul & "' and sirketid='0' and modulyetkilisi='True'").Length > 0 Then


                For Each dr As DataRow In dsLogin.Tables("Sirket").Rows

                    ' Only a closing date of exactly 1 January 1900 counts as an open company. A
                    ' company with any other date is left out.
                    If CDate(dr("kapanistarihi")).Day = 1 And CDate(dr("kapanistarihi")).Month = 1 And CDate(dr("kapanistarihi")).Year = 1900 Then
                        ' Several module rows can point to the same company, so names already in
                        ' the list are skipped.
                        If Not ComboBoxEditSirket.Items.Contains(dr("ad").ToString) Then
                            ComboBoxEditSirket.Items.Add(dr("ad").ToString)
                        End If
                    End If

                Next

            Else
                For Each dr As DataRow In dsLogin.Tables("Sirket").Rows
                    Dim drModuls As DataRow() = dsLogin.Tables("Moduller").Select("modul='" & modul & "' and sirketid=" & dr("id"))
                    For Each drModul As DataRow In drModuls

                        If CDate(dr("kapanistarihi")).Day = 1 And CDate(dr("kapanistarihi")).Month = 1 And CDate(dr("kapanistarihi")).Year = 1900 Then
                            If Not ComboBoxEditSirket.Items.Contains(dr("ad").ToString) Then
                                ComboBoxEditSirket.Items.Add(dr("ad").ToString)
                            End If
                        End If

                    Next
                Next
            End If
            If ComboBoxEditSirket.Items.Count > 0 Then
                ComboBoxEditSirket.SelectedIndex = 0
            End If
        Else
            ' The company-free modules clear and lock the year box as well, and login later uses
            ' the current year.
            ComboBoxEditSirket.Enabled = False
            ComboBoxEditYil.SelectedIndex = -1
            ComboBoxEditYil.Enabled = False
        End If

    End Sub

    Private Sub ComboBoxEditServer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEditServer2.SelectedIndexChanged, ComboBoxEditServer1.SelectedIndexChanged
        ' ekranaAliniyor stops saving while the server boxes are being filled by code.
        If Not ekranaAliniyor Then
            SunucuDurumunuKaydet()
        End If
    End Sub

    Private Sub btOk_Click(sender As Object, e As EventArgs) Handles btOk.Click
        ' The POS OK button only forwards to SifreSorgula, which checks the password.
        SifreSorgula()
    End Sub

End Class
