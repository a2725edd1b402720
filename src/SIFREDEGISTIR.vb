''' <summary>
''' A form for changing a user's password and updating their contact details. It checks the new
''' password and the contact fields in a fixed order. If all checks pass, it writes the values into
''' row 0 of the caller's dtKullanici and sends a one-row copy to a remote XML service. The caller
''' must set dtKullanici and yabanciuyruklu before the form loads, and passes the language name to
''' the constructor. The GotFocus handlers record the last text box the user entered in
''' hangiTextBoxdayim, and the on-screen keyboard buttons use that code to read and write that box.
''' A "1" reply from the service closes the form with DialogResult.OK.
''' </summary>
Public Class SIFREDEGISTIR
    ''' <summary>
    ''' When True, the 11-character identity number check is skipped and the identity box is
    ''' disabled in Load, so it must be set before the form is shown.
    ''' </summary>
    Public yabanciuyruklu As Boolean = False
    ''' <summary>
    ''' Supplied by the caller, and row 0 must exist. If it is Nothing or empty, the save throws,
    ''' and the outer Catch shows the error.
    ''' </summary>
    Public dtKullanici As DataTable = Nothing
    ''' <summary>
    ''' Codes 1 to 9 map to the text boxes in tab order, and only the GotFocus handlers write them.
    ''' The value stays 0 until a box gains focus. In that case the keyboard opens empty and no
    ''' branch takes back its result.
    ''' </summary>
    Dim hangiTextBoxdayim As Byte
    ''' <summary>
    ''' If this is "Türkçe", the user sees Turkish messages; any other value gives English messages.
    ''' Labels are translated only for the four names listed in dilAyarlari.
    ''' </summary>
    Private dil As String
    Sub New(ByVal dil As String)
        InitializeComponent()
        Me.dil = dil
    End Sub
    ''' <summary>
    ''' Each check that fails shows a message, moves to the tab that holds the field, and exits, so
    ''' only the first failure is reported. The service is contacted only after every check has
    ''' passed.
    ''' </summary>
    Private Sub ButtonKaydet_Click(sender As Object, e As EventArgs) Handles ButtonKaydet.Click
        Try
            Dim buyukHarfSayisi As Integer = 0
            Dim kucukHarfSayisi As Integer = 0
            Dim rakamSayisi As Integer = 0
            Dim sembolSayisi As Integer = 0

            ' Trimming writes back into the boxes, so the length and content rules apply to the
            ' trimmed text. For example, a password typed with a trailing space is saved without
            ' it.
            txtYeniSifre.Text = txtYeniSifre.Text.Trim
            txtYeniSifre2.Text = txtYeniSifre2.Text.Trim

            txtKullaniciId.Text = txtKullaniciId.Text.Trim
            txtKullaniciAdi.Text = txtKullaniciAdi.Text.Trim
            txtAdSoyad.Text = txtAdSoyad.Text.Trim
            txtBirimi.Text = txtBirimi.Text.Trim
            txtEposta.Text = txtEposta.Text.Trim
            txtTelefon.Text = txtTelefon.Text.Trim
            txtFaks.Text = txtFaks.Text.Trim
            txtMernis.Text = txtMernis.Text.Trim

            If txtYeniSifre.Text = "" Then
                If dil <> "Türkçe" Then
                    MsgBox("Please enter your new password!", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen yeni şifrenizi giriniz!", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                TabControl1.SelectedTab = TabPage1
                Exit Sub
            ElseIf txtYeniSifre.Text.Length < 9 Then
                If dil <> "Türkçe" Then
                    MsgBox("Your password must be at least 9 characters!", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Şifreniz en az 9 karakterden oluşmalıdır!", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                txtYeniSifre.Enabled = True
                txtYeniSifre2.Enabled = True
                TabControl1.SelectedTab = TabPage1
                Exit Sub
            End If
            ' A symbol is any char that is not a letter or decimal digit. "Abcdefgh1!" gives 1 upper,
            ' 7 lower, 1 number and 1 symbol. Char.IsNumber is broader than IsLetterOrDigit, so a
            ' char like '²' counts as both a number and a symbol.
            For Each i As Char In txtYeniSifre.Text
                rakamSayisi = rakamSayisi + IIf(Char.IsNumber(i), 1, 0)
                ' Only letters feed the case counts. A letter with no case counts as neither upper
                ' nor lower, and because it is a letter it is not a symbol either.
                If Char.IsLetter(i) Then
                    buyukHarfSayisi = buyukHarfSayisi + IIf(Char.IsUpper(i), 1, 0)
                    kucukHarfSayisi = kucukHarfSayisi + IIf(Char.IsLower(i), 1, 0)
                End If
                sembolSayisi = sembolSayisi + IIf(Char.IsLetterOrDigit(i), 0, 1)
            Next
            ' When both cases are missing, the message names lower case, because kucukHarfSayisi is
            ' tested first.
            If kucukHarfSayisi = 0 Or buyukHarfSayisi = 0 Then
                If dil <> "Türkçe" Then
                    MsgBox("You must use at least one " & IIf(kucukHarfSayisi = 0, "lower", "upper") & "-case letter in your password.", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen şifrenizi en az bir " & IIf(kucukHarfSayisi = 0, "küçük", "büyük") & " harf olacak şekilde giriniz.", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                txtYeniSifre.Enabled = True
                txtYeniSifre2.Enabled = True
                TabControl1.SelectedTab = TabPage1
                Exit Sub
            ElseIf rakamSayisi = 0 Then
                If dil <> "Türkçe" Then
                    MsgBox("You must use at least a number character in your password.", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen şifrenizde en az bir tane rakam olacak şekilde giriniz.", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                txtYeniSifre.Enabled = True
                txtYeniSifre2.Enabled = True
                TabControl1.SelectedTab = TabPage1
                Exit Sub
            ElseIf sembolSayisi = 0 Then
                If dil <> "Türkçe" Then
                    MsgBox("You must use at least a symbol character in your password.", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen şifrenizde en az bir tane sembol olacak şekilde giriniz.", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                txtYeniSifre.Enabled = True
                txtYeniSifre2.Enabled = True
                TabControl1.SelectedTab = TabPage1
                Exit Sub
            ElseIf txtYeniSifre.Text <> txtYeniSifre2.Text Then
                If dil <> "Türkçe" Then
                    MsgBox("Your password and confirmation password is mismatch!", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Yeni şifrenizi tekrar yazarken bir hata yaptınız. Lütfen kontrol edin!", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                TabControl1.SelectedTab = TabPage1
                Exit Sub
            ElseIf txtYeniSifre.Enabled AndAlso txtYeniSifre.Text = AktifUserPassword Then
                If dil <> "Türkçe" Then
                    MsgBox("Please choose different password from your old password.", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen mevcut şifrenizden farklı bir şifre belirleyiniz.", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                txtYeniSifre.Text = ""
                txtYeniSifre2.Text = ""
                txtYeniSifre.Focus()
                Exit Sub

            ElseIf txtBirimi.Text = "" Or (Len(txtBirimi.Text) < 2) Then
                If dil <> "Türkçe" Then
                    MsgBox("Please enter your 'Department'.", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen geçerli bir birim belirtiniz!", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                TabControl1.SelectedTab = TabPage2
                txtBirimi.Focus()
                Exit Sub
            ElseIf txtEposta.Text = "" Or Not System.Text.RegularExpressions.Regex.IsMatch(txtEposta.Text, "^(?(" & Chr(34) & ")(" & Chr(34) & ".+?(?<!\\)" & Chr(34) & "@)|(([0-9a-z]((\.(?!\.))|[-!#\$%&'\*\+/=\?\^`\{\}\|~\w])*)(?<=[0-9a-z])@))(?(\[)(\[(\d{1,3}\.){3}\d{1,3}\])|(([0-9a-z][-\w]*[0-9a-z]*\.)+[a-z0-9][\-a-z0-9]{0,22}[a-z0-9]))$", System.Text.RegularExpressions.RegexOptions.IgnoreCase) Then
                If dil <> "Türkçe" Then
                    MsgBox("Please enter an acceptable e-mail address!", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen geçerli bir eposta adresi belirtiniz!", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                TabControl1.SelectedTab = TabPage2
                txtEposta.Focus()
                Exit Sub

            ElseIf txtTelefon.Text = "" Or (Len(txtTelefon.Text) < 3) Then
                If dil <> "Türkçe" Then
                    MsgBox("Please enter your phone number!", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen geçerli bir telefon numarası belirtiniz!", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                TabControl1.SelectedTab = TabPage2
                txtTelefon.Focus()
                Exit Sub
            ElseIf yabanciuyruklu = False AndAlso (txtMernis.Text = "" Or (Len(txtMernis.Text) <> 11)) Then
                If dil <> "Türkçe" Then
                    MsgBox("Please enter your TC Identity Number.", MsgBoxStyle.Exclamation, "Warning")
                Else
                    MsgBox("Lütfen ilgili açıklamayı dikkatlice okuduktan sonra TC.kimlik numaranızı yazınız!", MsgBoxStyle.Exclamation, "Dikkat")
                End If
                TabControl1.SelectedTab = TabPage2
                txtMernis.Focus()
                Exit Sub
            Else
                ' A new proxy is created for each save. On error it is aborted and the exception
                ' is rethrown to the outer Catch, and Finally disposes it in both the success and
                ' failure paths.
                Dim xmlUser As New xmlServisYonetim.Velvoro
                Try
                    Dim cevap As String = ""
                    ' The URL is the central server base plus the service path. PreAuthenticate
                    ' sends the credentials with the first request.
                    xmlUser.Credentials = LogonCredentials
                    xmlUser.Url = Ayarlar.MerkezSunucu & merkezServisUrl
                    xmlUser.PreAuthenticate = True

                    Dim ds As New DataSet
                    ' The caller's row is changed in place before the service call, so it keeps
                    ' the new values even if the service rejects them.
                    With dtKullanici.Rows(0)
                        .Item("parola") = txtYeniSifre.Text
                        .Item("adsoyad") = txtAdSoyad.Text
                        .Item("birimi") = txtBirimi.Text
                        .Item("telefon") = txtTelefon.Text
                        .Item("faks") = txtFaks.Text
                        .Item("eposta") = txtEposta.Text
                        .Item("tckimlikno") = txtMernis.Text
                        .Item("sifreyenilemetarihi") = Today
                        ' If the current password equals this literal, the renewal period becomes
                        ' 0. Otherwise the stored period is kept, and CInt throws on DBNull, which
                        ' ends up in the outer Catch.
                        .Item("sifreyenilemeperiyodu") = If(AktifUserPassword = "velvoro", 0, CInt(.Item("sifreyenilemeperiyodu")))
                    End With
                    ' Clone copies only the schema. ImportRow then copies row 0 with its values
                    ' and row state, so the DataSet sent holds exactly one row even if dtKullanici
                    ' has more.
                    Dim dt As DataTable = dtKullanici.Clone
                    dt.ImportRow(dtKullanici.Rows(0))
                    ds.Tables.Add(dt)


                    ' Any language not listed below is sent as "tr".
                    Dim dilKodu As String = "tr"
                    Select Case dil
                        Case "Türkçe"
                            dilKodu = "tr"
                        Case "English"
                            dilKodu = "en"
                        Case "Français"
                            dilKodu = "fr"
                        Case "Arabic"
                            dilKodu = "ar"
                    End Select
                    ' The first argument is the result of passing the DataSet through
                    ' TarihDuzeltDateToString, followed by the current year and the language code.
                    ' Only a reply of exactly "1" counts as success, and any other reply is
                    ' appended to the failure message.
                    cevap = xmlUser.ff_kullaniciSifreDegistirBilgileriGuncelle(TarihDuzeltDateToString(ds), "YOUR_SERVICE_PASSWORD", Today.Year, dilKodu)

                    If cevap = "1" Then
                        ' The in-memory password is updated before SifresiniKaydet runs, and the
                        ' form closes only after that call returns.
                        AktifUserPassword = txtYeniSifre.Text
                        SifresiniKaydet()
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        Me.Close()
                    Else
                        If dil <> "Türkçe" Then
                            MsgBox("Records couldn't be saved! " & cevap, MsgBoxStyle.Critical, "Warning")
                        Else
                            MsgBox("Bilgiler kaydedilemedi! " & cevap, MsgBoxStyle.Critical, "Dikkat")
                        End If
                    End If
                Catch ex As Exception
                    xmlUser.Abort()
                    Throw
                Finally
                    xmlUser.Dispose()
                End Try

            End If
        Catch ex As Exception
            If dil <> "Türkçe" Then
                MsgBox("Records couldn't be saved! " & ex.Message, MsgBoxStyle.Critical, "Warning")
            Else
                MsgBox("Bilgiler kaydedilemedi! " & ex.Message, MsgBoxStyle.Critical, "Dikkat")
            End If
        End Try
    End Sub
    ''' <summary>
    ''' The keyboard buttons are shown only when pos is True. Select makes txtYeniSifre the active
    ''' control, so it has focus once the form appears. dilAyarlari runs last and overwrites the
    ''' designer label texts.
    ''' </summary>
    Private Sub SIFREDEGISTIR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button1.Visible = pos
        Button2.Visible = pos
        txtYeniSifre.Focus()
        txtYeniSifre.Select()
        txtMernis.Enabled = Not yabanciuyruklu
        dilAyarlari()
    End Sub
    ''' <summary>
    ''' There are two label sets. The three non-Turkish names share the English texts, and any other
    ''' value leaves the designer texts unchanged.
    ''' </summary>
    Private Sub dilAyarlari()
        Select Case dil
            Case "Türkçe"
                Me.Text = "Kullanıcı Bilgi Güncelleme Formu"
                TabPage1.Text = "Şifre Bilgileri"
                TabPage2.Text = "Kullanıcı Bilgileri"
                Label4.Text = "Şifreniz en az 9 karakterden oluşmalıdır."
                Label5.Text = "Şifreniz;" & vbCrLf & "En az 1 küçük harf," & vbCrLf & "En az 1 büyük harf," & vbCrLf & "En az 1 rakam," & vbCrLf & "En az 1 sembolden oluşmalı."
                Label2.Text = "Yeni Şifreniz"
                Label3.Text = "Yeni Şifre Tekrar"
                ButtonKaydet.Text = "Kaydet"

                Label11.Text = "Kayıt No"
                Label10.Text = "Kullanıcı Adı"
                Label9.Text = "Adı Soyadı"
                Label8.Text = "Birimi"
                Label6.Text = "E-Posta Adresi"
                Label1.Text = "Telefon No"
                Label7.Text = "Faks No"
                Label12.Text = "TC.Kimlik No *"
                Label13.Text = "* TC Kimlik numarası program kullanıcıları ile şirket personelleri arasında bağlantı kurmak için gereklidir. ""İnsan Kaynakları"" modülü ile entegre olarak bazı fonksiyonların çalışabilmesi için hangi kullanıcının hangi personel olduğunun biliniyor olması gerekmektedir. Personel değilseniz buraya onbir adet sıfır (0) rakamı yazınız."
            Case "English", "Français", "Arabic"
                Me.Text = "User Information Update Form"
                TabPage1.Text = "Password"
                TabPage2.Text = "User Info"
                Label4.Text = "Your password must be at least 9 characters."
                Label5.Text = "Your password must contain;" & vbCrLf & "At least 1 lower-case character," & vbCrLf & "At least 1 upper-case character," & vbCrLf & "At least 1 number," & vbCrLf & "At least 1 symbol."
                Label2.Text = "New Password"
                Label3.Text = "Confirm Password"
                ButtonKaydet.Text = "Save"
                Label11.Text = "Record No"
                Label10.Text = "User Name"
                Label9.Text = "First / Last Name"
                Label8.Text = "Department"
                Label6.Text = "E-Mail Address"
                Label1.Text = "Telephone No"
                Label7.Text = "Fax No"
                Label12.Text = "TC. Identity No *"
                Label13.Text = "* If you are not a citizen of the Republic of Turkey or not a registered staff member in the Human Resources module, please fill this area with eleven zeros (0)."
        End Select


    End Sub
    ''' <summary>
    ''' Both buttons share this handler. Button focus is not tracked, so hangiTextBoxdayim still
    ''' names the last text box after the click. For example, entering txtBirimi sets 5, the
    ''' keyboard opens with its text, and on OK the edited text is written back. Focus then moves to
    ''' txtEposta, whose GotFocus sets 6, so repeated clicks walk through the fields. Cancel leaves
    ''' the box unchanged. The password boxes set SifreYaziliyor.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click
        Dim km As New EKRANKLAVYESI
        If hangiTextBoxdayim = 1 Then
            km.MyKeyboard1.SifreYaziliyor = True
            km.MyKeyboard1.TextBox1.Text = txtYeniSifre.Text
        ElseIf hangiTextBoxdayim = 2 Then
            km.MyKeyboard1.SifreYaziliyor = True
            km.MyKeyboard1.TextBox1.Text = txtYeniSifre2.Text
        ElseIf hangiTextBoxdayim = 3 Then
            km.MyKeyboard1.TextBox1.Text = txtKullaniciAdi.Text
        ElseIf hangiTextBoxdayim = 4 Then
            km.MyKeyboard1.TextBox1.Text = txtAdSoyad.Text
        ElseIf hangiTextBoxdayim = 5 Then
            km.MyKeyboard1.TextBox1.Text = txtBirimi.Text
        ElseIf hangiTextBoxdayim = 6 Then
            km.MyKeyboard1.TextBox1.Text = txtEposta.Text
        ElseIf hangiTextBoxdayim = 7 Then
            km.MyKeyboard1.TextBox1.Text = txtTelefon.Text
        ElseIf hangiTextBoxdayim = 8 Then
            km.MyKeyboard1.TextBox1.Text = txtFaks.Text
        ElseIf hangiTextBoxdayim = 9 Then
            km.MyKeyboard1.TextBox1.Text = txtMernis.Text
        End If
        If km.ShowDialog() = DialogResult.OK Then
            Dim ktext As String = km.MyKeyboard1.TextBox1.Text
            ' Codes 2 and 9 write back without moving focus. txtKullaniciId has no code, so the
            ' keyboard cannot reach it.
            If hangiTextBoxdayim = 1 Then
                txtYeniSifre.Text = ktext
                txtYeniSifre2.Focus()
            ElseIf hangiTextBoxdayim = 2 Then
                txtYeniSifre2.Text = ktext
            ElseIf hangiTextBoxdayim = 3 Then
                txtKullaniciAdi.Text = ktext
                txtAdSoyad.Focus()
            ElseIf hangiTextBoxdayim = 4 Then
                txtAdSoyad.Text = ktext
                txtBirimi.Focus()
            ElseIf hangiTextBoxdayim = 5 Then
                txtBirimi.Text = ktext
                txtEposta.Focus()
            ElseIf hangiTextBoxdayim = 6 Then
                txtEposta.Text = ktext
                txtTelefon.Focus()
            ElseIf hangiTextBoxdayim = 7 Then
                txtTelefon.Text = ktext
                txtFaks.Focus()
            ElseIf hangiTextBoxdayim = 8 Then
                txtFaks.Text = ktext
                txtMernis.Focus()
            ElseIf hangiTextBoxdayim = 9 Then
                txtMernis.Text = ktext
            End If
        End If
    End Sub

    ''' <summary>
    ''' These handlers are the only writers of hangiTextBoxdayim, each storing its box's fixed code.
    ''' </summary>
    Private Sub txtYeniSifre_GotFocus(sender As Object, e As EventArgs) Handles txtYeniSifre.GotFocus
        hangiTextBoxdayim = 1
    End Sub

    Private Sub txtYeniSifre2_GotFocus(sender As Object, e As EventArgs) Handles txtYeniSifre2.GotFocus
        hangiTextBoxdayim = 2
    End Sub
    Private Sub txtKullaniciAdi_GotFocus(sender As Object, e As EventArgs) Handles txtKullaniciAdi.GotFocus
        hangiTextBoxdayim = 3
    End Sub

    Private Sub txtAdSoyad_GotFocus(sender As Object, e As EventArgs) Handles txtAdSoyad.GotFocus
        hangiTextBoxdayim = 4
    End Sub

    Private Sub txtBirimi_GotFocus(sender As Object, e As EventArgs) Handles txtBirimi.GotFocus
        hangiTextBoxdayim = 5
    End Sub

    Private Sub txtEposta_GotFocus(sender As Object, e As EventArgs) Handles txtEposta.GotFocus
        hangiTextBoxdayim = 6
    End Sub

    Private Sub txtTelefon_GotFocus(sender As Object, e As EventArgs) Handles txtTelefon.GotFocus
        hangiTextBoxdayim = 7
    End Sub

    Private Sub txtFaks_GotFocus(sender As Object, e As EventArgs) Handles txtFaks.GotFocus
        hangiTextBoxdayim = 8
    End Sub

    Private Sub txtMernis_GotFocus(sender As Object, e As EventArgs) Handles txtMernis.GotFocus
        hangiTextBoxdayim = 9
    End Sub

End Class
