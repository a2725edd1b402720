' Runs the login password check for this form. SifreSorgula validates the typed user name and
' password, stores them in the shared AktifUser and AktifUserPassword fields, locks the inputs,
' shows a progress image and starts BackgroundWorkerSifreKontrolEt. The DoWork handler calls the
' central server's ff_girisKontrol method and, if that fails, retries against the local server
' when one is configured. It adds each connection outcome to sifreKontrolHataMesaji and leaves the
' login data in dsLogin, or Nothing when both attempts fail.
Imports System.ComponentModel
Imports System.Globalization
Imports AlriTro.xmlServisYonetim

Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates input on the UI thread and starts the background check. It returns straight away
    ''' and does not wait for the result.
    ''' </summary>
    Sub SifreSorgula()

        ' Without a central server address there is nothing to call, so the method stops before
        ' any input is read.
        If Ayarlar.MerkezSunucu = "" Then
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    MsgBox("Merkez Web Sunucusu tanımlı değil. Lütfen ayarlarınızı kontrol ediniz!", MsgBoxStyle.Critical, "Dikkat")
                    GoTo CIKISYAP
                Case "English"
                    MsgBox("Main Web Server is not defined. Please check your settings!", MsgBoxStyle.Critical, "Warning")
                    GoTo CIKISYAP
                Case "Français"
                    MsgBox("Principal Web Server est pas défini. S'il vous plaît vérifier vos paramètres!", MsgBoxStyle.Critical, "Avertissement")
                    GoTo CIKISYAP
                Case "Arabic"
                    MsgBox("Main Web Server is not defined. Please check your settings!", MsgBoxStyle.Critical, "Warning")
                    GoTo CIKISYAP
            End Select
            ' Reached when Dil matches none of the four languages: the method exits without
            ' showing a message.
            GoTo CIKISYAP
        End If

        ' pos selects which inputs are read. The standard form marks empty fields with the error
        ' provider, while the POS screen uses its own text boxes and shows message boxes.
        If pos = False Then

            TextEditUser.Text = TextEditUser.Text.Trim
            TextEditPassword.Text = TextEditPassword.Text.Trim

            ' Both empty checks run before the combined test, so both empty fields get marked.
            ' When both are empty, focus ends on the password box because it is checked last.
            If TextEditUser.Text = "" Then
                DxErrorProvider1.SetError(TextEditUser, BosAlanUyarisi)
                TextEditUser.Focus()
            End If

            If TextEditPassword.Text = "" Then
                DxErrorProvider1.SetError(TextEditPassword, BosAlanUyarisi)
                TextEditPassword.Focus()
            End If

            If TextEditUser.Text = "" Or TextEditPassword.Text = "" Then
                GoTo CIKISYAP
            Else
                ' Clears any marks left from an earlier failed attempt before the background call
                ' starts.
                DxErrorProvider1.SetError(TextEditUser, "")
                DxErrorProvider1.SetError(TextEditPassword, "")
                ' Only the user name is lower-cased; the password keeps its case. For example,
                ' "Admin " becomes "admin".
                AktifUser = TextEditUser.Text.ToLower
                AktifUserPassword = TextEditPassword.Text

                ' Disabling the inputs blocks a second submit while the worker is busy;
                ' RunWorkerAsync throws if it is called on a busy BackgroundWorker.
                TextEditUser.Enabled = False
                TextEditPassword.Enabled = False
                PictureBoxProgress.Visible = True

                BackgroundWorkerSifreKontrolEt.RunWorkerAsync()
            End If
        Else

            'POS ekranı ise mybutton'larından userName ve password al

            MyTextBox1.Text = MyTextBox1.Text.Trim
            MyTextBox2.Text = MyTextBox2.Text.Trim

            If MyTextBox1.Text = "" Then
                MsgBox(BosAlanUyarisi, MsgBoxStyle.Exclamation)
                MyTextBox1.Focus()
            End If

            If MyTextBox2.Text = "" Then
                MsgBox(BosAlanUyarisi, MsgBoxStyle.Exclamation)
                MyTextBox2.Focus()
            End If

            If MyTextBox1.Text = "" Or MyTextBox2.Text = "" Then
                GoTo CIKISYAP
            Else

                AktifUser = MyTextBox1.Text.ToLower
                AktifUserPassword = MyTextBox2.Text

                MyTextBox1.Enabled = False
                MyTextBox2.Enabled = False

                ' On the POS screen the OK and keyboard buttons are also disabled, so the check
                ' cannot be started again from there.
                btOk.Enabled = False
                btKeyBoard.Enabled = False
                PictureBoxProgress.Visible = True

                BackgroundWorkerSifreKontrolEt.RunWorkerAsync()
            End If

        End If

' Every early exit jumps here, so no code runs after a failed validation.
CIKISYAP:

    End Sub


    ''' <summary>
    ''' Runs on a worker thread. It reads the shared fields set by SifreSorgula and writes its
    ''' results only to dsLogin, sifreKontrolHataMesaji and yerelSunucuyaGiris.
    ''' </summary>
    Private Sub BackgroundWorkerSifreKontrolEt_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerSifreKontrolEt.DoWork

        ' Turkish is the default, so a Dil value outside the four cases still sends "tr" to the
        ' service.
        Dim Locale As New CultureInfo("tr")

        Select Case Ayarlar.Dil
            Case "Türkçe"
                Locale = New CultureInfo("tr")
                sifreKontrolHataMesaji = "Merkez sunucuya bağlantı kuruldu." & vbNewLine & vbNewLine
            Case "English"
                Locale = New CultureInfo("en")
                sifreKontrolHataMesaji = "Connection is established to the main server." & vbNewLine & vbNewLine
            Case "Français"
                Locale = New CultureInfo("fr")
                sifreKontrolHataMesaji = "La connexion est établie avec le serveur principal." & vbNewLine & vbNewLine
            Case "Arabic"
                Locale = New CultureInfo("ar")
                sifreKontrolHataMesaji = "Connection is established to the main server." & vbNewLine & vbNewLine
        End Select

        ' Whatever text the Select above assigned is discarded here, so the message always starts
        ' out empty.
        sifreKontrolHataMesaji = ""

        Dim interf_servis As New xmlServisYonetim.Velvoro

        Try

            dsLogin = New DataSet
            Dim alinanBilgiler As Byte()
            ' The same proxy object is reused for the local fallback, so these credentials also
            ' apply to that call.
            interf_servis.Credentials = LogonCredentials
            interf_servis.Url = Ayarlar.MerkezSunucu & merkezServisUrl

            interf_servis.PreAuthenticate = True

            ' The third argument is an empty string. The current year and the two-letter language
            ' code (such as "en") are also passed.
            alinanBilgiler = interf_servis.ff_girisKontrol(AktifUser, AktifUserPassword, "", Today.Year, Locale.TwoLetterISOLanguageName)
            dsLogin = TarihDuzeltStringToDate(alinanBilgiler)

            ' A GirisHatasi table in the central reply is turned into an exception only when a
            ' local server exists. That sends control to the local fallback; otherwise dsLogin
            ' keeps the error table.
            If Ayarlar.YerelSunucu <> "" Then
                If dsLogin.Tables("GirisHatasi") Is Nothing = False Then

                    ' If Dil matches none of the cases, nothing is thrown and the central reply is
                    ' kept.
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            Throw New Exception("Şifre Kontrolü Yapılamadı.")
                        Case "English"
                            Throw New Exception("Password Check Failed.")
                        Case "Français"
                            Throw New Exception("Mot de passe Échec de la vérification.")
                        Case "Arabic"
                            Throw New Exception("Password Check Failed.")
                    End Select

                End If
            End If


        Catch ex As Exception

            Select Case Ayarlar.Dil
                Case "Türkçe"
                    sifreKontrolHataMesaji &= "Merkez sunucuya bağlantı kurulamadı." & vbNewLine & vbNewLine
                Case "English"
                    sifreKontrolHataMesaji &= "Connection has failed to the main server." & vbNewLine & vbNewLine
                Case "Français"
                    sifreKontrolHataMesaji &= "Connexion n'a pas le serveur principal." & vbNewLine & vbNewLine
                Case "Arabic"
                    sifreKontrolHataMesaji &= "Connection has failed to the main server." & vbNewLine & vbNewLine
            End Select

            If Ayarlar.YerelSunucu <> "" Then

                Try
                    ' This is set before the local call, so it stays True even if that call fails.
                    yerelSunucuyaGiris = True
                    interf_servis.Url = Ayarlar.YerelSunucu & yerelServisUrl
                    Dim alinanBilgiler As Byte()
                    alinanBilgiler = interf_servis.ff_girisKontrol(AktifUser, AktifUserPassword, "", Today.Year, Locale.TwoLetterISOLanguageName)

                    ' On success, dsLogin holds the local server's reply, and the message records
                    ' both the central failure and the local connection.
                    dsLogin = TarihDuzeltStringToDate(alinanBilgiler)

                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            sifreKontrolHataMesaji &= "Yerel sunucuya bağlantı kuruldu." & vbNewLine & vbNewLine
                        Case "English"
                            sifreKontrolHataMesaji &= "Connection is established to the local server." & vbNewLine & vbNewLine
                        Case "Français"
                            sifreKontrolHataMesaji &= "La connexion est établie avec le serveur local." & vbNewLine & vbNewLine
                        Case "Arabic"
                            sifreKontrolHataMesaji &= "Connection is established to the local server." & vbNewLine & vbNewLine
                    End Select

                Catch ex2 As Exception

                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            sifreKontrolHataMesaji &= "Yerel sunucuya bağlantı kurulamadı." & vbNewLine & vbNewLine
                        Case "English"
                            sifreKontrolHataMesaji &= "Connection has failed to the local server." & vbNewLine & vbNewLine
                        Case "Français"
                            sifreKontrolHataMesaji &= "Connexion n'a pas le serveur local." & vbNewLine & vbNewLine
                        Case "Arabic"
                            sifreKontrolHataMesaji &= "Connection has failed to the local server." & vbNewLine & vbNewLine
                    End Select

                    ' Nothing in dsLogin means that neither server returned login data.
                    dsLogin = Nothing

                    ' Abort stops any request the proxy still has in progress before it is
                    ' disposed.
                    interf_servis.Abort()

                End Try


            Else

                ' With no local server configured there is no fallback. dsLogin may still hold the
                ' empty DataSet created before the failed central call.
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        sifreKontrolHataMesaji &= "Yerel sunucu tanımlı değil." & vbNewLine & vbNewLine
                    Case "English"
                        sifreKontrolHataMesaji &= "Local server is not defined." & vbNewLine & vbNewLine
                    Case "Français"
                        sifreKontrolHataMesaji &= "Serveur local est pas défini." & vbNewLine & vbNewLine
                    Case "Arabic"
                        sifreKontrolHataMesaji &= "Local server is not defined." & vbNewLine & vbNewLine
                End Select

            End If

        Finally
            ' Runs on every path, including after Abort, so the proxy is released once per check.
            interf_servis.Dispose()
        End Try

    End Sub


#Region "Tasarımcı Kodları"

#End Region


End Class
