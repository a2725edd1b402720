''' <summary>
''' Tests the point-of-sale layout of the login window and the on-screen keyboard it opens. TusaBas
''' finds a key by its label, checks that it lies fully inside the keyboard's visible area and
''' clicks it. TuslaraBas types a text key by key and wraps capitals in Shift presses. The POS test
''' logs in through the POS text boxes, then checks that the company, year and enter controls move
''' onto the POS panel before the sales module starts.
''' </summary>
Public Class PosTests

    ''' <summary>
    ''' Ekran klavyesinin bir tuşuna basar; tuş klavyenin görünen alanında olmalıdır.
    ''' </summary>
    Private Shared Sub TusaBas(klavye As MyKeyboard, yazi As String)
        ' First throws when no button has the label, so a missing key fails the test.
        Dim tus As Button = klavye.Controls.OfType(Of Button).First(Function(b) b.Text = yazi)
        ' A key lying partly outside ClientRectangle would be clipped on screen; the message
        ' reports the key's bounds.
        Assert.True(klavye.ClientRectangle.Contains(tus.Bounds), yazi & " tuşu klavyenin dışında: " & tus.Bounds.ToString)
        tus.PerformClick()
    End Sub

    ''' <summary>
    ''' Metni ekran klavyesinin tuşlarına basarak yazar; büyük harf için Shift'e basar.
    ''' </summary>
    Private Shared Sub TuslaraBas(klavye As MyKeyboard, metin As String)
        For Each c As Char In metin
            ' Shift is pressed again after the capital, so it works as a toggle that must be
            ' turned back off. For "Ağ" the presses are Shift, A, Shift, then ğ.
            If Char.IsUpper(c) Then
                TusaBas(klavye, "Shift") : TusaBas(klavye, c.ToString) : TusaBas(klavye, "Shift")
            Else
                TusaBas(klavye, c.ToString)
            End If
        Next
    End Sub

    <Fact>
    Public Sub Job15_PosModeLogsInAndStartsTheSalesModule()
        FormIsParcaciginda(
            Sub()
                Dim argumanlar As String = IO.Path.Combine(Klasor, "VelvoroModul.args")
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres, posModu:=True)
                    ' Deleting the args file first lets the wait below see only the file written
                    ' when the sales module starts.
                    IO.File.Delete(argumanlar)
                    Assert.True(frm.pnlPos.Visible)
                    Assert.False(frm.PanelSifreGir.Visible)
                    Assert.Equal(FormBorderStyle.None, frm.FormBorderStyle)
                    frm.MyTextBox1.Text = "kasa"
                    frm.MyTextBox2.Text = "Kasa.12345!"
                    frm.btOk.PerformClick()
                    ' Once user and password are accepted, the company combo is moved into the POS
                    ' panel, so waiting on its parent shows that the choice step is reached.
                    Assert.True(Bekle(Function() frm.ComboBoxEditSirket.Parent Is frm.pnlPos), mesajlar.Tumu)
                    Assert.Same(frm.pnlPos, frm.ComboBoxEditYil.Parent)
                    Assert.Same(frm.pnlPos, frm.SimpleButtonGiris.Parent)
                    Assert.Equal({"Merkez A.Ş.", "Şube Ltd."}, frm.ComboBoxEditSirket.Items.Cast(Of String))
                    frm.SimpleButtonGiris.PerformClick()
                    Assert.True(Bekle(Function() IO.File.Exists(argumanlar), 60), mesajlar.Tumu)
                    ' The module is fixed to the sales point rather than chosen. Only the tail of
                    ' the arguments is compared: the current year, two ids, user name and
                    ' password.
                    Assert.Equal("SATIŞ NOKTASI", modulAdi)
                    Assert.EndsWith("~" & Today.Year & "~1~8~kasa~Kasa.12345!", IO.File.ReadAllText(argumanlar))
                End Using
                ' Satış noktası yetkisi olmayan kullanıcı reddedilir ve POS panelinde kalır.
                Using stub As New StubSunucu, mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi(stub.Adres, posModu:=True)
                    frm.MyTextBox1.Text = "ali"
                    frm.MyTextBox2.Text = "Ali.12345!"
                    frm.btOk.PerformClick()
                    Assert.True(Bekle(Function() frm.SimpleButtonGiris.Parent Is frm.pnlPos), mesajlar.Tumu)
                    frm.SimpleButtonGiris.PerformClick()
                    ' Without the sales point right, Enter is refused by module name and the form
                    ' stays on the POS panel.
                    Assert.Contains("SATIŞ NOKTASI modülünü kullanma izniniz yok", mesajlar.Son)
                    Assert.True(frm.pnlPos.Visible)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub Job16_OnScreenKeyboard()
        FormIsParcaciginda(
            Sub()
                Using klavye As New EKRANKLAVYESI
                    klavye.Show()
                    ' "Ağ1." is typed as Shift, A, Shift, ğ, 1 and the period; the backspace key
                    ' then removes the last character.
                    TuslaraBas(klavye.MyKeyboard1, "Ağ1.")
                    Assert.Equal("Ağ1.", klavye.MyKeyboard1.TextBox1.Text)
                    TusaBas(klavye.MyKeyboard1, "←")
                    Assert.Equal("Ağ1", klavye.MyKeyboard1.TextBox1.Text)
                    ' Setting SifreYaziliyor masks the text box with an asterisk, and Enter closes
                    ' the keyboard with OK.
                    klavye.MyKeyboard1.SifreYaziliyor = True
                    Assert.Equal("*"c, klavye.MyKeyboard1.TextBox1.PasswordChar)
                    TusaBas(klavye.MyKeyboard1, "Enter")
                    Assert.Equal(DialogResult.OK, klavye.DialogResult)
                End Using

                Using mesajlar As New MesajKutusu, frm As LOGIN = GirisPenceresi("http://127.0.0.1:9", posModu:=True)
                    Dim maskeli As Boolean = False
                    ' The hook records whether the keyboard opened masked and types a different
                    ' text for each case. The results therefore show which box opened it and in
                    ' which mode.
                    mesajlar.FormGelince("EKRANKLAVYESI", Sub(f)
                                                              Dim k As EKRANKLAVYESI = CType(f, EKRANKLAVYESI)
                                                              maskeli = k.MyKeyboard1.SifreYaziliyor
                                                              TuslaraBas(k.MyKeyboard1, If(maskeli, "Kasa.1ş+", "kasa"))
                                                              TusaBas(k.MyKeyboard1, "Enter")
                                                          End Sub)
                    ' The box that last got focus is the one the keyboard button fills. The user
                    ' box opens the keyboard unmasked and the password box opens it masked.
                    Olay(frm, "MyTextBox1_GotFocus")
                    frm.btKeyBoard.PerformClick()
                    Assert.Equal("kasa", frm.MyTextBox1.Text)
                    Assert.False(maskeli)
                    Olay(frm, "MyTextBox2_GotFocus")
                    frm.btKeyBoard.PerformClick()
                    Assert.Equal("Kasa.1ş+", frm.MyTextBox2.Text)
                    Assert.True(maskeli)

                    ' The password change form opens the same keyboard, and the hook, still
                    ' registered, types the masked text into the new password box.
                    Using sifre As New SIFREDEGISTIR("Türkçe")
                        sifre.Show()
                        Assert.True(sifre.Button1.Visible)
                        Olay(sifre, "txtYeniSifre_GotFocus")
                        sifre.Button1.PerformClick()
                        Assert.Equal("Kasa.1ş+", sifre.txtYeniSifre.Text)
                    End Using
                End Using
            End Sub)
    End Sub

End Class
