' Login form logic for four jobs: typing into the two login fields through an on-screen keyboard,
' loading a server background image in the background, switching the company list between all and
' active companies, and showing the option, contact and connection-test panels. The keyboard
' button reads hangiTextBoxdayim, which the two GotFocus handlers set. The image worker writes a
' resized JPEG to ResimDosyaAdiTmpPath, and its completion handler then shows it. Each panel
' button hides the other two panels, and closing a panel returns focus through FocusSec.
Imports System.IO
Imports System.Net
Imports System.Drawing.Imaging

Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the text of the last focused field into the keyboard dialog. For field 2,
    ''' SifreYaziliyor is set before the dialog opens. If hangiTextBoxdayim is neither 1 nor 2, the
    ''' dialog opens empty and its result is dropped.
    ''' </summary>
    Private Sub btKeyBoard_Click(sender As Object, e As EventArgs) Handles btKeyBoard.Click
        Dim frm As New EKRANKLAVYESI
        If hangiTextBoxdayim = 1 Then
            frm.MyKeyboard1.TextBox1.Text = MyTextBox1.Text
        ElseIf hangiTextBoxdayim = 2 Then
            frm.MyKeyboard1.SifreYaziliyor = True
            frm.MyKeyboard1.TextBox1.Text = MyTextBox2.Text
        End If

        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Giris As String = frm.MyKeyboard1.TextBox1.Text
            If hangiTextBoxdayim = 1 Then
                MyTextBox1.Text = Giris
                ' Moving focus fires MyTextBox2_GotFocus, which sets hangiTextBoxdayim to 2, so
                ' the next keyboard press edits the password field.
                MyTextBox2.Focus()
            ElseIf hangiTextBoxdayim = 2 Then
                MyTextBox2.Text = Giris
            End If

        End If
    End Sub

    Private Sub btCancel_Click(sender As Object, e As EventArgs) Handles btCancel.Click
        Application.Exit()
    End Sub

    Private Sub MyTextBox1_GotFocus(sender As Object, e As EventArgs) Handles MyTextBox1.GotFocus
        hangiTextBoxdayim = 1
    End Sub

    Private Sub MyTextBox2_GotFocus(sender As Object, e As EventArgs) Handles MyTextBox2.GotFocus
        hangiTextBoxdayim = 2
    End Sub

    Private Sub BackgroundWorkerResimYukle_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerResimYukle.DoWork
        Try
            ' The download goes to a temporary file that is removed once the resized copy has been
            ' written.
            Dim downloadedFile As String = Path.Combine(GeciciPath, Path.GetTempFileName())
            Dim downloadServerFile As String = Ayarlar.MerkezSunucu + "/Velvoro/VelvoroBackground.jpg"

            ' The request carries LogonCredentials, and DownloadFile overwrites the local file.
            Using consoleWebClient As New WebClient()
                consoleWebClient.Credentials = LogonCredentials
                consoleWebClient.DownloadFile(downloadServerFile, downloadedFile)
            End Using
            ' The empty Catch swallows a network, file or image-decoding failure. The completed
            ' handler then still runs and shows whatever file is at ResimDosyaAdiTmpPath, or the
            ' built-in default.
            ImageResize(downloadedFile, ResimDosyaAdiTmpPath)
            File.Delete(downloadedFile)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Raised after DoWork ends, whether it succeeded or failed.
    ''' </summary>
    Private Sub BackgroundWorkerResimYukle_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerResimYukle.RunWorkerCompleted
        Try
            ResmiYukle(ResimDosyaAdiTmpPath)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Image.FromFile keeps the file open while the image is in use, so the same path cannot be
    ''' overwritten until that image is disposed.
    ''' </summary>
    Private Sub ResmiYukle(dosya As String)
        Try
            If File.Exists(dosya) Then
                Me.BackgroundImage = Image.FromFile(dosya)
            Else
                Me.BackgroundImage = My.Resources.DefaultBackground
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Stretches the image to the exact client size without keeping its aspect ratio. For example,
    ''' a 1920x1080 source on a 1024x768 form is scaled by about 0.53 horizontally and 0.71
    ''' vertically. A zero-size client area, as when the form is minimized, makes the Bitmap
    ''' constructor throw.
    ''' </summary>
    Public Sub ImageResize(imageFile As String, outputFile As String)
        Using srcImage As Image = Image.FromFile(imageFile)
            Dim newWidth As Integer = Me.ClientRectangle.Width
            Dim newHeight As Integer = Me.ClientRectangle.Height
            Using newImage As New Bitmap(newWidth, newHeight)
                Using gfx As Graphics = Graphics.FromImage(newImage)
                    gfx.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                    gfx.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                    gfx.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                    gfx.DrawImage(srcImage, New Rectangle(0, 0, newWidth, newHeight))
                    newImage.Save(outputFile, ImageFormat.Jpeg)
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The Tag doubles as tooltip text and as state: it names the action the next click performs.
    ''' If Ayarlar.Dil is not one of the four listed languages, both labels are empty. A non-empty
    ''' Tag then matches neither case, and the click changes nothing.
    ''' </summary>
    Private Sub PictureBoxSirketFiltrele_Click(sender As Object, e As EventArgs) Handles PictureBoxSirketFiltrele.Click
        ToolTipController1.Hide(Me)
        Dim TamListe As String = ""
        Dim AktifListe As String = ""
        Select Case Ayarlar.Dil
            Case "Türkçe"
                TamListe = "Tüm Şirketleri Göster"
                AktifListe = "Sadece Aktif Şirketleri Göster"
            Case "English"
                TamListe = "Show All Companies"
                AktifListe = "Show Only Active Companies"
            Case "Français"
                TamListe = "Montrer Toutes les Sociétés"
                AktifListe = "Montrer Seulement Sociétés Actives"
            Case "Arabic"
                TamListe = "Show All Companies"
                AktifListe = "Show Only Active Companies"
        End Select
        Select Case PictureBoxSirketFiltrele.Tag.ToString
            Case TamListe
                PictureBoxSirketFiltrele.Tag = AktifListe
                PictureBoxSirketFiltrele.Image = My.Resources.funnel

                ' Rebuilding the list clears the selected company and branch code. Names already
                ' in the list are skipped, so several rows with the same name show up once.
                ComboBoxEditSirket.Items.Clear()
                AktifSirketId = 0
                AktifSirketSubeKodu = ""
                For Each dr As DataRow In dsLogin.Tables("Sirket").Rows
                    If Not ComboBoxEditSirket.Items.Contains(CStr(dr("ad"))) Then
                        ComboBoxEditSirket.Items.Add(CStr(dr("ad")))
                    End If
                Next
            Case AktifListe
                PictureBoxSirketFiltrele.Tag = TamListe
                PictureBoxSirketFiltrele.Image = My.Resources.funnel_delete1

                ComboBoxEditSirket.Items.Clear()
                AktifSirketId = 0
                AktifSirketSubeKodu = ""
                ' DataTable.Select keeps only rows whose kapanistarihi matches the filter's date
                ' literal. These are the companies this toggle treats as active.
                For Each dr As DataRow In dsLogin.Tables("Sirket").Select("kapanistarihi='1.1.1900'")
                    If Not ComboBoxEditSirket.Items.Contains(CStr(dr("ad"))) Then
                        ComboBoxEditSirket.Items.Add(CStr(dr("ad")))
                    End If
                Next
        End Select
        ' Shows the tooltip again so it describes the new next action.
        ToolTipController1.Show(PictureBoxSirketFiltrele.Tag.ToString(), Me, Me.PointToClient(MousePosition))
    End Sub

    Private Sub PictureBoxSirketFiltrele_MouseEnter(sender As Object, e As EventArgs) Handles PictureBoxSirketFiltrele.MouseEnter
        ToolTipController1.Show(PictureBoxSirketFiltrele.Tag.ToString(), Me, Me.PointToClient(MousePosition))
    End Sub

    Private Sub PictureBoxSirketFiltrele_MouseLeave(sender As Object, e As EventArgs) Handles PictureBoxSirketFiltrele.MouseLeave
        ToolTipController1.Hide(Me)
    End Sub

    ''' <summary>
    ''' Toggles the options panel and hides the other two, so at most one of the three is visible
    ''' after the click.
    ''' </summary>
    Private Sub ButtonSecenekler_Click(sender As Object, e As EventArgs) Handles ButtonSecenekler.Click
        Dim gorun As Boolean = Not GroupControlSecenekler.Visible
        GroupControlSecenekler.Visible = gorun
        GroupControlIletisimBilgileri.Visible = False
        GroupControlBaglantiTest.Visible = False
        If gorun Then
            GroupControlSecenekler.BringToFront()
            ComboBoxEditGorunum.Focus()
        Else
            FocusSec()
        End If
    End Sub

    Private Sub ButtonIletisimBilgileri_Click(sender As Object, e As EventArgs) Handles ButtonBilgi.Click
        Dim gorun As Boolean = Not GroupControlIletisimBilgileri.Visible
        GroupControlIletisimBilgileri.Visible = gorun
        GroupControlSecenekler.Visible = False
        GroupControlBaglantiTest.Visible = False
        If gorun Then
            GroupControlIletisimBilgileri.BringToFront()
        Else
            FocusSec()
        End If
    End Sub

    ''' <summary>
    ''' Returns focus to the first input of whichever step panel is visible. If neither panel is
    ''' visible, focus stays where it is.
    ''' </summary>
    Private Sub FocusSec()
        If PanelSifreGir.Visible Then
            TextEditUser.Focus()
        ElseIf PanelSirketVeModulSec.Visible Then
            ComboBoxEditSirket.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The IsBusy check is needed because RunWorkerAsync on a busy worker throws
    ''' InvalidOperationException. A repeated request during a test is ignored and the memo keeps
    ''' the running test's output.
    ''' </summary>
    Private Sub BaglantiTesti()
        If Not BackgroundWorkerTestServer.IsBusy Then
            GroupControlBaglantiTest.Visible = True
            GroupControlSecenekler.Visible = False
            GroupControlIletisimBilgileri.Visible = False
            MemoEditTest.Text = ""
            MemoEditTest.Focus()
            BackgroundWorkerTestServer.RunWorkerAsync()
        End If
    End Sub

End Class
