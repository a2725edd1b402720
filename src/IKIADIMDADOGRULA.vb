''' <summary>
''' Runs a login confirmation dialog that asks a central web service to send a code to the user's
''' e-mail and then checks the code the user types against that service. On load it fills the labels
''' and messages for the current language and sends the first code. A countdown driven by Timer1
''' limits how long the user has to enter the code, and only a send that succeeds resets it.
''' Verification ends the dialog with DialogResult.OK. Any other close asks the user to confirm, and
''' a confirmed close returns Cancel.
''' </summary>
Public Class IKIADIMDADOGRULA
    ''' <summary>
    ''' Must be set by the caller before the form loads, because Load and both service calls read
    ''' its "eposta" and "id" columns. If it is missing, the resulting exception is caught and shown
    ''' as an error message.
    ''' </summary>
    Public rKullanici As DataRow
    ''' <summary>
    ''' Time left to enter the code. It starts at five minutes and goes back to five minutes after
    ''' each successful send.
    ''' </summary>
    Dim remainingTime As New TimeSpan(0, 5, 0)
    ''' <summary>
    ''' These three messages are filled in per language during Load and shown later by the timer,
    ''' the verify button and the closing handler.
    ''' </summary>
    Dim remainingTimeWarning = ""
    Dim cancelWarning = ""
    Dim codeWarning = ""
    Private Sub IKIADIMDADOGRULA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim eposta = rKullanici.Item("eposta")
            Dim kullaniciId = rKullanici.Item("id")

            ' Only the four listed language values assign text. Any other value leaves the labels
            ' and the three messages as they already were.
            Select Case Ayarlar.Dil
                Case Is = "Türkçe"
                    lblCaption.Text = "İki Adımlı Doğrulama İşlemi"
                    lblCodeCaption.Text = "Güvenlik Kodu"
                    lblInfo.Text = "'" & rKullanici.Item("eposta") & "' e-posta adresinize güvenlik doğrulama kodu gönderilmiştir. " &
                                    "Lütfen size gönderilen kodu aşağıdaki kutucuğa girip 'Doğrula' butonuna basınız."
                    lblRemainingTimeCaption.Text = "Onaylamak İçin Kalan Süre :"
                    remainingTimeWarning = "Size ayrılan süre içerisinde güvenlik doğrulama kodunu girmediğiniz için programa girişiniz yapılamıyor. Yeniden doğrulama kodu gönderiniz."
                    cancelWarning = "Bu ekranı kapatırsanız giriş programı kapanacaktır. İşleme devam edilsin mi?"
                    codeWarning = "Güvenlik kodu 6 karakter uzunluğunda olmalıdır."

                Case Is = "English"
                    lblCaption.Text = "Two Factor (2FA) Authentication"
                    lblCodeCaption.Text = "Authentication Code"
                    lblInfo.Text = "A security verification code has been sent to your e-mail address '" & rKullanici.Item("eposta") & "'. " &
                                    "Please enter the code sent to you in the box below And click the 'Verify' button."
                    lblRemainingTimeCaption.Text = "Time Remaining to Confirm :"
                    remainingTimeWarning = "You cannot enter the program because you did not enter the security verification code within the time allotted to you. Submit the verification code again."
                    cancelWarning = "If you close this screen, the login program will be closed. Continue processing?"
                    codeWarning = "The security code must be 6 characters long."

                Case Is = "Français"
                    lblCaption.Text = "Authentification à deux facteurs (2FA)"
                    lblCodeCaption.Text = "Authentication Code"
                    lblInfo.Text = "Un code de vérification de sécurité a été envoyé à votre adresse e-mail '" & rKullanici.Item("eposta") & "'. " &
                                    "Veuillez entrer le code qui vous a été envoyé Dans la case ci-dessous Et cliquez sur le bouton 'Vérifier'."
                    lblRemainingTimeCaption.Text = "Temps restant pour valider :"
                    remainingTimeWarning = "Vous ne pouvez pas participer au programme car vous n'avez pas entré le code de vérification de sécurité dans le délai qui vous était imparti. Soumettez à nouveau le code de vérification."
                    cancelWarning = "Si vous fermez cet écran, le programme de connexion sera fermé. Continuer le traitement" & ChrW(160) & "?"
                    codeWarning = "Le code de sécurité doit comporter 6 caractères."

                Case Is = "Arabic"
                    lblCaption.Text = "Two Factor (2FA) Authentication"
                    lblCodeCaption.Text = "Authentication Code"
                    lblInfo.Text = "A security verification code has been sent to your e-mail address '" & rKullanici.Item("eposta") & "'. " &
                                    "Please enter the code sent to you in the box below And click the 'Verify' button."
                    lblRemainingTimeCaption.Text = "Time Remaining to Confirm :"
                    remainingTimeWarning = "You cannot enter the program because you did not enter the security verification code within the time allotted to you. Submit the verification code again."
                    cancelWarning = "If you close this screen, the login program will be closed. Continue processing?"
                    codeWarning = "The security code must be 6 characters long."
            End Select

            ' The first code is requested as soon as the form opens, so the countdown starts only
            ' once the service confirms the send.
            KodGonder()

        Catch ex As Exception
            MsgBox("Hata: " & ex.Message, vbCritical, "Dikkat")
        End Try
    End Sub

    ''' <summary>
    ''' Each tick removes one second from the remaining time. The timer is stopped while the tick is
    ''' handled and started again only if time is left.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try

            TimerDurdur()

            ' Starting from 05:00, the first tick shows 04:59, and the 300th tick reaches 00:00.
            remainingTime = remainingTime.Subtract(New TimeSpan(0, 0, 1))
            lblRemainingTimeValue.Text = remainingTime.ToString("mm\:ss")

            ' When time runs out, the timer is left stopped and code entry is disabled. Only the
            ' resend button can start a new countdown.
            If remainingTime <= New TimeSpan(0, 0, 0) Then
                txtCode.Enabled = False
                btnDogrula.Enabled = False
                MsgBox(remainingTimeWarning)
            Else
                Timer1.Enabled = True
                Timer1.Start()
            End If

        Catch ex As Exception
            MsgBox("Hata: " & ex.Message, vbCritical, "Dikkat")
        End Try
    End Sub


    Private Sub btnYenidenGonder_Click(sender As Object, e As EventArgs) Handles btnYenidenGonder.Click
        Try
            KodGonder()
        Catch ex As Exception
            MsgBox("Hata: " & ex.Message, vbCritical, "Dikkat")
        End Try
    End Sub

    ''' <summary>
    ''' Disables input while a service call is in progress, which prevents a second send or verify
    ''' from overlapping it.
    ''' </summary>
    Private Sub EkraniKilitle()
        txtCode.Enabled = False
        btnDogrula.Enabled = False
        btnYenidenGonder.Enabled = False
        lblRemainingTimeValue.Visible = False
    End Sub

    Private Sub EkraniAc()
        txtCode.Enabled = True
        btnDogrula.Enabled = True
        btnYenidenGonder.Enabled = True
        lblRemainingTimeValue.Visible = True
    End Sub

    Private Sub TimerDurdur()
        Timer1.Enabled = False
        Timer1.Stop()
    End Sub

    Private Sub TimerBaslat()
        Timer1.Enabled = True
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Resets the countdown to the full five minutes, unlike TimerBaslat, which resumes from the
    ''' time that was left.
    ''' </summary>
    Private Sub TimerYenidenBaslat()
        remainingTime = New TimeSpan(0, 5, 0)
        Timer1.Enabled = True
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Clears any typed code, locks the screen and pauses the countdown before calling the service.
    ''' The service signals success by returning the string "1". Any other returned string is shown
    ''' to the user as-is.
    ''' </summary>
    Private Sub KodGonder()
        Try

            txtCode.Text = String.Empty
            EkraniKilitle()
            TimerDurdur()

            Dim success As Boolean = False

            Dim dbClient = New xmlServisYonetim.Velvoro()
            dbClient.Credentials = LogonCredentials
            dbClient.Url = (Ayarlar.MerkezSunucu & merkezServisUrl)
            dbClient.PreAuthenticate = True
            dbClient.EnableDecompression = True
            ' With this timeout the service call effectively does not time out on the client side.
            dbClient.Timeout = Int32.MaxValue

            Try
                Dim result As String = dbClient.ff_ikiAdimliDogrulamaKoduGonder(rKullanici.Item("id"), "00000000-0000-0000-0000-000000000000", Today.Year, Ayarlar.Dil)

                If result = "1" Then
                    success = True
                Else
                    MsgBox(result)
                End If

            Catch ex As Exception
                ' The request is aborted before the exception is passed on to the outer handler,
                ' which shows it. The Finally block disposes the client in every case.
                dbClient.Abort()
                Throw ex
            Finally
                dbClient.Dispose()
            End Try

            ' After a failed send, the countdown is neither reset nor restarted, and it keeps
            ' whatever time it had left.
            If success Then
                TimerYenidenBaslat()
            End If

        Catch ex As Exception
            MsgBox("Hata: " & ex.Message, vbCritical, "Dikkat")

        Finally
            ' The controls are unlocked whether the send succeeded or not, so the user can always
            ' try to resend.
            EkraniAc()
        End Try
    End Sub

    ''' <summary>
    ''' Sends the typed code to the service for checking. A "1" result closes the dialog as OK. Any
    ''' other result shows the service's text and resumes the countdown from where it stopped.
    ''' </summary>
    Private Sub btnDogrula_Click(sender As Object, e As EventArgs) Handles btnDogrula.Click

        Try
            ' Only codes shorter than six characters are rejected here. Longer input is passed on
            ' to the service unchanged.
            If txtCode.Text.Length < 6 Then
                MsgBox(codeWarning)
                Exit Sub
            End If

            EkraniKilitle()
            TimerDurdur()

            Dim success As Boolean = False

            Dim dbClient = New xmlServisYonetim.Velvoro()
            dbClient.Credentials = LogonCredentials
            dbClient.Url = (Ayarlar.MerkezSunucu & merkezServisUrl)
            dbClient.PreAuthenticate = True
            dbClient.EnableDecompression = True
            dbClient.Timeout = Int32.MaxValue

            Try
                Dim result As String = dbClient.ff_ikiAdimliDogrulamaKoduKontrol(rKullanici.Item("id"), txtCode.Text, "00000000-0000-0000-0000-000000000000", Today.Year, Ayarlar.Dil)

                If result = "1" Then
                    success = True
                Else
                    ' A rejected code does not reset the time limit, so the countdown continues
                    ' from the time that was left.
                    TimerBaslat()
                    MsgBox(result)
                End If

            Catch ex As Exception
                dbClient.Abort()
                Throw ex
            Finally
                dbClient.Dispose()
            End Try

            If success Then
                ' Setting OK before closing lets FormClosing skip the confirmation prompt.
                DialogResult = DialogResult.OK
                Close()
            End If

        Catch ex As Exception
            MsgBox("Hata: " & ex.Message, vbCritical, "Dikkat")

        Finally
            EkraniAc()
        End Try
    End Sub

    ''' <summary>
    ''' Any close that is not a successful verification, such as the window's close button, first
    ''' asks for confirmation. Yes returns Cancel to the caller, and No keeps the dialog open.
    ''' </summary>
    Private Sub IKIADIMDADOGRULA_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If DialogResult <> DialogResult.OK Then
            ' vbDefaultButton1 makes "Yes" the default button, so pressing Enter confirms the
            ' close.
            Dim msjsonuc As MsgBoxResult = MsgBox(cancelWarning, vbYesNo + vbDefaultButton1, "")
            If msjsonuc = vbYes Then
                DialogResult = DialogResult.Cancel
            Else
                e.Cancel = True
            End If
        End If
    End Sub
End Class
