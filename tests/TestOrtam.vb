Imports System.IO
Imports System.Threading

''' <summary>
''' Testlerin ortak yardımcıları: çalışma klasörü, ayar dosyası, form iş parçacığı ve mesaj kutuları.
''' </summary>
Public Module TestOrtam

    ''' <summary>
    ''' Fixed folder under the system temp path. AyarYaz writes the settings file here, and
    ''' StubSunucu places its data copy in a subfolder.
    ''' </summary>
    Public ReadOnly Klasor As String = Path.Combine(Path.GetTempPath(), "AlriTroTest")

    ''' <summary>
    ''' Çalışma klasörünü hazırlar, verilen ayar dosyasını yazar ve programın ayarlarını ondan okur.
    ''' </summary>
    Public Sub AyarYaz(xml As String)
        Directory.CreateDirectory(Klasor)
        ' The current directory and AppStartUpPath both point here so the program resolves its
        ' files in this folder. Ayarlar.Oku must run after the file is written.
        Directory.SetCurrentDirectory(Klasor)
        File.WriteAllText(Path.Combine(Klasor, "Velvoro.Ayarlar.xml"), xml)
        AppStartUpPath = Klasor
        Ayarlar.Oku()
    End Sub

    ''' <summary>
    ''' Work handed to the single form thread. GetConsumingEnumerable blocks while the queue is
    ''' empty, so that thread waits for the next test instead of ending.
    ''' </summary>
    Private ReadOnly isler As New Concurrent.BlockingCollection(Of Action)
    Private formIsParcacigi As Thread

    ''' <summary>
    ''' Testi, programdaki gibi Windows Forms eşitleme bağlamı olan tek bir STA iş parçacığında çalıştırır.
    ''' Mono'da eşitleme bağlamı ilk iş parçacığına bağlı kaldığından bütün testler aynı iş parçacığını kullanır.
    ''' </summary>
    Public Sub FormIsParcaciginda(islem As Action)
        If formIsParcacigi Is Nothing Then
            formIsParcacigi = New Thread(Sub()
                                             ' The context is set inside the thread before any
                                             ' action runs, so forms and timers created by the
                                             ' tests bind to it.
                                             SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                             For Each i As Action In isler.GetConsumingEnumerable()
                                                 i()
                                             Next
                                         End Sub) With {.IsBackground = True}
            ' The apartment state must be set before Start.
            formIsParcacigi.SetApartmentState(ApartmentState.STA)
            formIsParcacigi.Start()
        End If
        Dim hata As Exception = Nothing
        Dim bitti As New ManualResetEventSlim
        ' Set is in Finally so the caller is released whether the test body succeeds or throws;
        ' hata is read only after that signal.
        isler.Add(Sub()
                      Try
                          islem()
                      Catch ex As Exception
                          hata = ex
                      Finally
                          bitti.Set()
                      End Try
                  End Sub)
        ' On timeout the action may still be running on the form thread, and the next test's
        ' action queues behind it.
        If Not bitti.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("Form iş parçacığı yanıt vermiyor.")
        ' The original exception is kept as the inner exception, so its stack trace reaches the
        ' test runner.
        If hata IsNot Nothing Then Throw New Exception(hata.Message, hata)
    End Sub

    ''' <summary>
    ''' Koşul sağlanana ya da süre dolana kadar form olaylarını işler.
    ''' </summary>
    Public Function Bekle(kosul As Func(Of Boolean), Optional saniye As Integer = 15) As Boolean
        ' Must be called on the form thread, because DoEvents pumps only the calling thread's
        ' queue. Checks roughly every 20 ms, and checks once more after the deadline. Callers pass
        ' Function() False simply to pump messages for the given number of seconds.
        Dim bitis As Date = Now.AddSeconds(saniye)
        While Now < bitis
            Application.DoEvents()
            If kosul() Then Return True
            Thread.Sleep(20)
        End While
        Return kosul()
    End Function

    Public Function BosPort() As Integer
        ' Port 0 makes the OS pick a free loopback port. The listener is stopped right away so a
        ' stub process can bind that port.
        Dim dinleyici As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        dinleyici.Start()
        BosPort = CType(dinleyici.LocalEndpoint, Net.IPEndPoint).Port
        dinleyici.Stop()
    End Function

End Module

''' <summary>
''' Açılan mesaj kutularının metnini kaydeder ve sıradaki cevapla kapatır (cevap kalmazsa OK/Yes).
''' </summary>
Public Class MesajKutusu
    Implements IDisposable

    Public ReadOnly Metinler As New List(Of String)
    Private ReadOnly cevaplar As New Queue(Of DialogResult)
    ''' <summary>
    ''' A Windows Forms timer ticks through the message loop of the thread that created it,
    ''' including a modal box's loop. This is how it can read and close boxes that block the test
    ''' code. So MesajKutusu must be created on the form thread.
    ''' </summary>
    Private WithEvents zamanlayici As New Windows.Forms.Timer With {.Interval = 100}

    Public Sub New(ParamArray cevap() As DialogResult)
        For Each c As DialogResult In cevap
            cevaplar.Enqueue(c)
        Next
        zamanlayici.Start()
    End Sub

    Private ReadOnly formIslemleri As New Dictionary(Of String, Action(Of Form))
    Private ReadOnly islenenler As New List(Of Form)

    ''' <summary>
    ''' Verilen türden bir pencere (ör. SIFREDEGISTIR) açıldığında islem bir kez çalışır.
    ''' </summary>
    Public Sub FormGelince(formAdi As String, islem As Action(Of Form))
        ' One handler per type name; registering the same name again replaces the earlier handler.
        formIslemleri(formAdi) = islem
    End Sub

    Private Sub zamanlayici_Tick(sender As Object, e As EventArgs) Handles zamanlayici.Tick
        ' A snapshot is taken because handlers and closing boxes change OpenForms while the loop
        ' runs.
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' The timer keeps ticking while a form stays visible; islenenler ensures each form
            ' instance gets its handler only once.
            If frm.Visible AndAlso formIslemleri.ContainsKey(frm.GetType().Name) AndAlso Not islenenler.Contains(frm) Then
                islenenler.Add(frm)
                Dim islem As Action(Of Form) = formIslemleri(frm.GetType().Name)
                ' BeginInvoke runs the handler after this tick returns, so a handler that opens
                ' its own message box doesn't block the timer.
                frm.BeginInvoke(Sub() islem(frm))
            End If
            If frm.GetType().Name = "MessageBoxForm" AndAlso frm.Visible Then
                ' Reading the text depends on the message box form having this private field;
                ' GetValue fails if GetField returns Nothing.
                Dim alan = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Metinler.Add(CStr(alan.GetValue(frm)))
                ' Setting DialogResult closes the modal box. Queued answers are used in order;
                ' once the queue is empty, every box gets Yes.
                frm.DialogResult = If(cevaplar.Count > 0, cevaplar.Dequeue(), DialogResult.Yes)
            End If
        Next
    End Sub

    Public ReadOnly Property Son As String
        Get
            ' Returns Nothing when no box has been captured.
            Return Metinler.LastOrDefault
        End Get
    End Property

    Public ReadOnly Property Tumu As String
        Get
            ' Joining with line feeds lets Assert.Contains search every captured message at once.
            Return String.Join(vbLf, Metinler)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        zamanlayici.Dispose()
    End Sub
End Class

''' <summary>
''' Velvoro servis taklidini (stubs/VelvoroServis) verisinin bir kopyasıyla 127.0.0.1 üzerinde başlatır.
''' </summary>
Public Class StubSunucu
    Implements IDisposable

    Public Shared ReadOnly Kok As String = KokBul()
    Public ReadOnly Port As Integer
    ''' <summary>
    ''' Deleted and recopied by each constructor, so every test starts from the same data and reads
    ''' back only its own changes.
    ''' </summary>
    Public ReadOnly VeriKlasoru As String = IO.Path.Combine(Klasor, "stubdata")
    Private ReadOnly islem As Process

    Public Sub New()
        If IO.Directory.Exists(VeriKlasoru) Then IO.Directory.Delete(VeriKlasoru, True)
        My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(Kok, "stubs", "data"), VeriKlasoru)
        ' Puts the module program and the assembly that defines LOGIN under Components in the data
        ' copy.
        IO.File.Copy(IO.Path.Combine(Kok, "stubs", "ModulProgrami", "bin", "Debug", "VelvoroModul.exe"), IO.Path.Combine(VeriKlasoru, "Components", "VelvoroModul.exe"))
        IO.File.Copy(GetType(LOGIN).Assembly.Location, IO.Path.Combine(VeriKlasoru, "Components", "AlriTro.exe"))
        Port = BosPort()
        ' Runs through sh so the output can go to stub.log, and exec makes the shell become the
        ' mono process, so Kill in Dispose stops the service itself.
        islem = Process.Start(New ProcessStartInfo("sh", "-c 'exec mono """ & IO.Path.Combine(Kok, "stubs", "VelvoroServis", "bin", "Debug", "VelvoroServis.exe") & """ " & Port & " """ & VeriKlasoru & """ > """ & VeriKlasoru & "/stub.log""'") With {.UseShellExecute = False})
        ' Readiness is detected by the startup banner appearing in stub.log, waiting up to Bekle's
        ' default 15 seconds.
        Bekle(Function() IO.File.Exists(IO.Path.Combine(VeriKlasoru, "stub.log")) AndAlso IO.File.ReadAllText(IO.Path.Combine(VeriKlasoru, "stub.log")).Contains("Velvoro stub"))
    End Sub

    Public ReadOnly Property Adres As String
        Get
            Return "http://127.0.0.1:" & Port
        End Get
    End Property

    Public Function SonKod() As String
        ' Returns the third tab-separated field of the last line in outbox.txt; for
        ' "a<TAB>b<TAB>c" this gives "c".
        Return IO.File.ReadAllLines(IO.Path.Combine(VeriKlasoru, "outbox.txt")).Last.Split(ControlChars.Tab)(2)
    End Function

    Private Shared Function KokBul() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the base directory until a folder containing stubs is found. TrimEnd makes
        ' GetDirectoryName go up one level: ".../bin/Debug/" becomes ".../bin/Debug" and then
        ' ".../bin".
        While Not IO.Directory.Exists(IO.Path.Combine(d, "stubs"))
            d = IO.Path.GetDirectoryName(d.TrimEnd("/"c))
        End While
        Return d
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not islem.HasExited Then islem.Kill()
        ' Waiting for exit ensures the port and the data files are released before the next
        ' constructor deletes the folder.
        islem.WaitForExit()
    End Sub
End Class

''' <summary>
''' Yerel SQL Server taklidini (stubs/SqlSunucu) verilen veritabanlarıyla 127.0.0.1 üzerinde başlatır.
''' </summary>
Public Class SqlSunucu
    Implements IDisposable

    ''' <summary>
    ''' Passed to the SQL process on its command line and, encrypted, into the settings file by
    ''' GirisPenceresi.
    ''' </summary>
    Public Const Kullanici As String = "velvoro"
    Public Const Parola As String = "Sql.12345"
    Public ReadOnly Adres As String
    Private ReadOnly islem As Process

    Public Sub New(Optional veritabanlari As String = "pmSISTEM;pmOTEL")
        Dim port As Integer = BosPort()
        Adres = "127.0.0.1," & port
        ' RedirectStandardOutput is needed for the ReadLine below.
        islem = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(StubSunucu.Kok, "stubs", "SqlSunucu", "bin", "Debug", "SqlSunucu.exe") & """ " & port & " " & Kullanici & " " & Parola & " " & veritabanlari) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' İlk satır, dinlemeye başladığında yazılır.
        islem.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not islem.HasExited Then islem.Kill()
        islem.WaitForExit()
    End Sub
End Class

Public Module GirisYardimcisi

    ''' <summary>
    ''' Programın genel durumunu sıfırlar, ayar dosyasını yazar ve giriş penceresini açar.
    ''' </summary>
    Public Function GirisPenceresi(merkez As String, Optional yerel As String = "", Optional dil As String = "Türkçe", Optional posModu As Boolean = False, Optional yerelSql As String = "") As LOGIN
        ' Resets the program's shared state so each LOGIN starts the same way, whatever earlier
        ' tests logged in as.
        OzelGiris = False : pos = posModu : Online = True : TestOrtami = False : dsLogin = Nothing : AktifUser = ""
        ' The central server is always listed under Sunucular, the local one only when given.
        ' LocalSql is written only when yerelSql is set, with credentials stored as
        ' "user~password" after encryption with sifreleme3DES.
        AyarYaz("<VelvoroAyarlar><Dil>" & dil & "</Dil><MerkezSunucu>" & merkez & "</MerkezSunucu><YerelSunucu>" & yerel & "</YerelSunucu>" &
                "<Sunucular><string>" & merkez & "</string>" & If(yerel = "", "", "<string>" & yerel & "</string>") & "</Sunucular>" &
                If(yerelSql = "", "", "<LocalSql><Adres>" & yerelSql & "</Adres><Credentials>" & sifreleme3DES.Sifrele(SqlSunucu.Kullanici & "~" & SqlSunucu.Parola, "Şifre") & "</Credentials></LocalSql>") & "</VelvoroAyarlar>")
        Dim frm As New LOGIN
        frm.Show()
        frm.Activate()
        ' Pumps messages for one second so the form's startup work finishes before the caller
        ' touches it.
        Bekle(Function() False, 1)
        Return frm
    End Function

    ''' <summary>
    ''' Formun kendi olay yordamını, pencere sisteminin çağıracağı gibi çağırır.
    ''' </summary>
    Public Sub Olay(nesne As Object, yordam As String, Optional e As EventArgs = Nothing, Optional gonderen As Object = Nothing)
        ' Finds the method by name, including non-public ones. Sender defaults to the object
        ' itself and the event args to EventArgs.Empty. A name with no match makes GetMethod
        ' return Nothing, and the Invoke call then fails.
        nesne.GetType().GetMethod(yordam, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(nesne, {If(gonderen, nesne), If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Kullanıcı adı ve parolayı yazar, parola kutusunda Enter'a basar ve kontrolün bitmesini bekler.
    ''' </summary>
    Public Sub GirisYap(frm As LOGIN, kullanici As String, parola As String)
        frm.TextEditUser.Text = kullanici
        frm.TextEditPassword.Text = parola
        frm.TextEditPassword.Focus()
        Bekle(Function() frm.TextEditPassword.Focused, 2)
        ' Focus is moved to the password box and confirmed first, matching the state in which
        ' Enter would be pressed there.
        frm.SifreSorgula()
        ' Waits for the background check to finish and the progress image to hide, then pumps one
        ' more second so any dialog or box it triggers is handled.
        Bekle(Function() Not frm.BackgroundWorkerSifreKontrolEt.IsBusy AndAlso Not frm.PictureBoxProgress.Visible)
        Bekle(Function() False, 1)
    End Sub

End Module
