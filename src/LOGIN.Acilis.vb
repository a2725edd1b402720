' Runs the login form's startup, its keyboard shortcuts and its contact-information page. The
' constructor reads command-line switches and arranges the panels for either the normal login or
' the pos layout, then wires click handlers that close the pop-up group boxes. The Load handler
' restores saved settings into the combo boxes and text boxes, prepares the folders and images,
' and starts the background workers. KeyDown handles Enter, Escape and the Ctrl shortcuts, and
' unlocks a special login mode after all four function-key combinations have been pressed.
Imports System.ComponentModel
Imports System.Xml.Linq
Imports AlriTro.MODULE_GIRIS
Imports AlriTro.sifreleme3DES

Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Version strings start empty and are only declared here.
    ''' </summary>
    Dim mevcutVersiyon As String = ""
    Dim sunucudakiVersiyon As String = ""
    Dim sunucudakiGevezeVersiyon As String = ""
    ''' <summary>
    ''' Bu modülü kullanan class programı başlatmak isterse true, sadece update uygulatmak istiyor ise false döner. 
    ''' </summary>
    ''' <remarks></remarks>
    Dim programiBaslat As Boolean = False

    ''' <summary>
    ''' Stays True while the Load handler fills the controls and is cleared in its Finally block,
    ''' whether or not loading succeeded.
    ''' </summary>
    Dim ekranaAliniyor As Boolean = True

    Sub New()

        Try
            ' Sets TLS 1.2 for the whole process before any network call the form starts later.
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            ' The returned array also holds the executable path at index 0, but only an exact
            ' "pos", "-pos" or "/pos" argument sets the flag.
            Dim args() As String = Environment.GetCommandLineArgs()
            For Each arg As String In args
                If arg = "pos" Or arg = "-pos" Or arg = "/pos" Then
                    pos = True
                End If
            Next

            InitializeComponent()
            ' In pos mode both login panels are hidden and disabled, and the window becomes
            ' borderless and maximized.
            If pos Then
                PanelSifreGir.Visible = False
                PanelSifreGir.Enabled = False
                PanelSirketVeModulSec.Visible = False
                PanelSirketVeModulSec.Enabled = False
                ' Adding the progress picture to the form's own Controls moves it out of its
                ' previous parent, so it stays visible while the panels are hidden.
                Me.Controls.Add(PictureBoxProgress)
                PictureBoxProgress.Location = New Point(130, 410)
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.WindowState = FormWindowState.Maximized
            Else
                pnlPos.Visible = False
            End If

            ' Must run after InitializeComponent, because it walks the control tree that
            ' InitializeComponent builds.
            HandleClickEvents(Me)

        Catch ex As Exception
            ' ToString is shown instead of Message, so the user also sees the stack trace.
            MsgBox(ex.ToString, MsgBoxStyle.Critical)

        End Try
    End Sub

    ''' <summary>
    ''' Recursively attaches HideGroupBoxControls to the Click event of the form and every child
    ''' control. The three group boxes and the two buttons that open them are skipped together with
    ''' their children, so clicks inside a pop-up or on its opening button do not close it.
    ''' </summary>
    Private Sub HandleClickEvents(ByVal control As Control)
        If control Is Me.GroupControlBaglantiTest Or control Is GroupControlIletisimBilgileri Or control Is GroupControlSecenekler Or control Is ButtonBilgi Or control Is ButtonSecenekler Then

        Else
            For Each ctrl As Control In control.Controls
                HandleClickEvents(ctrl)
            Next
            AddHandler control.Click, AddressOf HideGroupBoxControls
        End If

    End Sub
    Private Sub HideGroupBoxControls(sender As Object, e As EventArgs)
        GroupControlBaglantiTest.Visible = False
        GroupControlIletisimBilgileri.Visible = False
        GroupControlSecenekler.Visible = False
    End Sub

    Private Sub LOGIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            LabelControlMesaj.Text = ""


            ' Resizes the window so its client area becomes exactly 768 by 432. For example, a
            ' window 784 wide with a 768-wide client area keeps width 784, and a client area of
            ' 752 would add 16.
            Width += (768 - Me.ClientRectangle.Width)
            Height += (432 - Me.ClientRectangle.Height)
            CenterToScreen()

            ComboBoxEditServer1.Items.Clear()
            ComboBoxEditServer2.Items.Clear()
            ComboBoxEditGorunum.Items.Clear()


            ' The skin list is filled before the selections below, which look saved values up in
            ' it.
            ComboBoxEditGorunum.Items.AddRange(skinsTurkce)
            ComboBoxEditDil.SelectedItem = Ayarlar.Dil
            RenkDegistir()

            ' If the saved language is not among the items, SelectedItem leaves no selection, so
            ' this falls back to the first language.
            If ComboBoxEditDil.SelectedIndex = -1 Then ComboBoxEditDil.SelectedIndex = 0
            ' IndexOf returns -1 when the saved skin is not in skinsTurkce, which leaves the combo
            ' box with no selection.
            ComboBoxEditGorunum.SelectedIndex = Array.IndexOf(skinsTurkce, Ayarlar.Gorunum)

            ' An empty first entry lets the user choose no server. The second list gets the same
            ' entries.
            ComboBoxEditServer1.Items.Add("")
            For Each w As String In Ayarlar.Sunucular
                ComboBoxEditServer1.Items.Add(w)
            Next

            ComboBoxEditServer2.Items.Add("")
            For Each w As String In Ayarlar.Sunucular
                ComboBoxEditServer2.Items.Add(w)
            Next

            TextEditSqlServer.Text = Ayarlar.LocalSql.Adres
            ' The result of Ac is split on "~" into a user name and a password. Without a "~",
            ' only the user name is filled and the password box is left unchanged.
            Dim myAuth As String() = Ac(Ayarlar.LocalSql.Credentials, "Şifre").Split("~"c)
            TextEditSqlUser.Text = myAuth(0)
            If myAuth.Length > 1 Then TextEditSqlPassword.Text = myAuth(1)
            Ayarlar.LocalSql.UserName = TextEditSqlUser.Text
            Ayarlar.LocalSql.Password = TextEditSqlPassword.Text

            ComboBoxEditServer1.SelectedItem = Ayarlar.MerkezSunucu
            ComboBoxEditServer2.SelectedItem = Ayarlar.YerelSunucu

            ' A pending temporary image overwrites the main image file before that file is loaded.
            If IO.File.Exists(ResimDosyaAdiTmpPath) Then
                IO.File.Copy(ResimDosyaAdiTmpPath, ResimDosyaAdiPath, True)
            End If

            Call ResmiYukle(ResimDosyaAdiPath)


            Call SunucuVirtualPathAyarlar()

            ' The message-check worker is started only when a central server is configured.
            If Not Ayarlar.MerkezSunucu = "" Then
                BackgroundWorkerMesajKontrol.RunWorkerAsync()
            End If
            ' The trailing backslash is trimmed before the existence check and the creation of the
            ' temp folder.
            If Not IO.Directory.Exists(GeciciPath.TrimEnd("\"c)) Then
                IO.Directory.CreateDirectory(GeciciPath.TrimEnd("\"c))
            End If
            If IO.File.Exists("VelvoroBackground.jpg") Then IO.File.Delete("VelvoroBackground.jpg")
            If IO.File.Exists("VelvoroBackgroundTmp.jpg") Then IO.File.Delete("VelvoroBackgroundTmp.jpg")

            ' The test server is removed from the first list after its saved selection has been
            ' applied. The second list keeps it.
            If ComboBoxEditServer1.Items.Contains(testSunucuAdresi) Then ComboBoxEditServer1.Items.Remove(testSunucuAdresi)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            ' Runs even when loading throws, so the flag is always cleared and the image worker
            ' always starts.
            ekranaAliniyor = False
            BackgroundWorkerResimYukle.RunWorkerAsync()
        End Try
    End Sub

    ''' <summary>
    ''' Each flag is set by one hotkey and never reset, so the four keys can be pressed in any
    ''' order.
    ''' </summary>
    Private ozelGirisF5 As Boolean = False
    Private ozelGirisF6 As Boolean = False
    Private ozelGirisF7 As Boolean = False
    Private ozelGirisF8 As Boolean = False

    Dim yerelSunucuyaGiris As Boolean = False
    Dim dilDegisiyor As Boolean = False
    Dim gevezeExe As String = "paraMetrikGeveze.exe"
    Dim testSunucuAdresi = "https://test.vendor.example"
    Dim testEnvWarning = ""

    Dim mesajlar As New List(Of String)
    Dim mesaj As String = ""
    Dim sifreKontrolHataMesaji As String = ""


    Private Sub LOGIN_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.F5
                ' F5 and F6 count only with Shift. F7 and F8 count only with Ctrl.
                If e.Shift Then ozelGirisF5 = True
            Case Windows.Forms.Keys.F6
                If e.Shift Then ozelGirisF6 = True
            Case Windows.Forms.Keys.F7
                If e.Control Then ozelGirisF7 = True
            Case Windows.Forms.Keys.F8
                If e.Control Then ozelGirisF8 = True
            Case Windows.Forms.Keys.A
                If e.Control Then ButtonSecenekler_Click(Nothing, Nothing)
            Case Windows.Forms.Keys.Y
                If e.Control Then ButtonIletisimBilgileri_Click(Nothing, Nothing)
            Case Windows.Forms.Keys.Enter
                ' Marks Enter as handled so the focused control does not also process it.
                e.Handled = True
                e.SuppressKeyPress = True
                If TextEditPassword.Focused Then
                    ' An empty password moves focus on instead of running the password check.
                    If TextEditPassword.Text = "" Then
                        SelectNextControl(ActiveControl, True, True, True, True)
                        Exit Select
                    End If
                    SifreSorgula()
                Else
                    SelectNextControl(ActiveControl, True, True, True, True)
                End If
            Case Windows.Forms.Keys.Escape
                HideGroupBoxControls(Nothing, Nothing)
        End Select

        ' Turns on the special login and shows its icon once all four combinations have been seen,
        ' on this key press or an earlier one.
        If ozelGirisF5 And ozelGirisF6 And ozelGirisF7 And ozelGirisF8 Then
            OzelGiris = True
            PictureBoxHiddenUser.Visible = True
        End If
    End Sub
    Private Sub IletisimBilgileriYukle()
        If ComboBoxEditDil.SelectedIndex = 0 Then
            WebBrowser1.DocumentText = New XElement("html", New XElement("body", New XElement("div", New XAttribute("style", "font-family:Tahoma; font-size:11px; font-weight:bold;"),
                            vbLf & "                            Bilgi İşlem:", New XElement("br"),
                            vbLf & "                            E-Mail: ", New XElement("a", New XAttribute("href", "mailto:support@vendor.example?cc=audit@vendor.example"),
                                New XAttribute("target", "_top"), "support@vendor.example"), New XElement("br"),
                            vbLf & "                            Telefon: (555) 010 0000", New XElement("br"),
                            vbLf & "                            Yazılım Dahili Hat: 320, 321", New XElement("br"),
                            vbLf & "                            Teknik Dahili Hat: 350, 357, 359", New XElement("br"), New XElement("br"),
                            vbLf & "                            Mali Kontrol:", New XElement("br"),
                            vbLf & "                            E-Mail: ", New XElement("a", New XAttribute("href", "mailto:audit@vendor.example?cc=support@vendor.example"),
                                New XAttribute("target", "_top"), "audit@vendor.example"), New XElement("br"),
                            vbLf & "                            Telefon: (555) 010 0000", New XElement("br"),
                            vbLf & "                            Dahili Hat: 532, 533, 534, 536", New XElement("br"), New XElement("br"),
                            vbLf & "                            Web Sayfası:", New XElement("br"), New XElement("a", New XAttribute("href", "https://www.vendor.example/"), New XAttribute("target", "_blank"), "https://www.vendor.example/"), New XElement("br"), New XElement("br"),
                            vbLf & "                            Bağlantı Testleri:", New XElement("br"), New XElement("a", New XAttribute("href", "http://test/"), "Test Et"), New XElement("br")))).ToString
        Else
            WebBrowser1.DocumentText = New XElement("html", New XElement("body", New XElement("div", New XAttribute("style", "font-family:Tahoma; font-size:11px; font-weight:bold;"),
                            vbLf & "                            IT Department:", New XElement("br"),
                            vbLf & "                            E-Mail: ", New XElement("a", New XAttribute("href", "mailto:support@vendor.example?cc=audit@vendor.example"),
                                New XAttribute("target", "_top"), "support@vendor.example"), New XElement("br"),
                            vbLf & "                            Telephone: (555) 010 0000", New XElement("br"),
                            vbLf & "                            Software Internal Lines: 320, 321", New XElement("br"),
                            vbLf & "                            Technical Services Internal Lines: 350, 357, 359", New XElement("br"), New XElement("br"),
                            vbLf & "                            Financial Control:", New XElement("br"),
                            vbLf & "                            E-Mail: ", New XElement("a", New XAttribute("href", "mailto:audit@vendor.example?cc=support@vendor.example"),
                                New XAttribute("target", "_top"), "audit@vendor.example"), New XElement("br"),
                            vbLf & "                            Telephone: (555) 010 0000", New XElement("br"),
                            vbLf & "                            Internal Lines: 532, 533, 534, 536", New XElement("br"), New XElement("br"),
                            vbLf & "                            Web Page:", New XElement("br"), New XElement("a", New XAttribute("href", "https://www.vendor.example/"), New XAttribute("target", "_blank"), "https://www.vendor.example/"), New XElement("br"), New XElement("br"),
                            vbLf & "                            Connection Tests:", New XElement("br"), New XElement("a", New XAttribute("href", "http://test/"), "Test Et"), New XElement("br")))).ToString
        End If

        ' Turns off the browser's context menu and drag-and-drop onto the contact page.
        WebBrowser1.IsWebBrowserContextMenuEnabled = False
        WebBrowser1.AllowWebBrowserDrop = False
    End Sub

End Class
