Imports System.IO
Imports System.Threading

''' <summary>
''' Testlerin ortak yardımcıları: çalışma klasörü, ayar dosyası, form iş parçacığı ve mesaj kutuları.
''' </summary>
Public Module TestOrtam

    Public ReadOnly Klasor As String = Path.Combine(Path.GetTempPath(), "AlriTroTest")

    ''' <summary>
    ''' Çalışma klasörünü hazırlar, verilen ayar dosyasını yazar ve programın ayarlarını ondan okur.
    ''' </summary>
    Public Sub AyarYaz(xml As String)
        Directory.CreateDirectory(Klasor)
        Directory.SetCurrentDirectory(Klasor)
        File.WriteAllText(Path.Combine(Klasor, "Velvoro.Ayarlar.xml"), xml)
        AppStartUpPath = Klasor
        Ayarlar.Oku()
    End Sub

    ''' <summary>
    ''' Testi, programdaki gibi Windows Forms eşitleme bağlamı olan tek bir STA iş parçacığında çalıştırır.
    ''' </summary>
    Public Sub FormIsParcaciginda(islem As Action)
        Dim hata As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                    islem()
                                Catch ex As Exception
                                    hata = ex
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If hata IsNot Nothing Then Throw New Exception(hata.Message, hata)
    End Sub

    ''' <summary>
    ''' Koşul sağlanana ya da süre dolana kadar form olaylarını işler.
    ''' </summary>
    Public Function Bekle(kosul As Func(Of Boolean), Optional saniye As Integer = 15) As Boolean
        Dim bitis As Date = Now.AddSeconds(saniye)
        While Now < bitis
            Application.DoEvents()
            If kosul() Then Return True
            Thread.Sleep(20)
        End While
        Return kosul()
    End Function

End Module

''' <summary>
''' Açılan mesaj kutularının metnini kaydeder ve sıradaki cevapla kapatır (cevap kalmazsa OK/Yes).
''' </summary>
Public Class MesajKutusu
    Implements IDisposable

    Public ReadOnly Metinler As New List(Of String)
    Private ReadOnly cevaplar As New Queue(Of DialogResult)
    Private WithEvents zamanlayici As New Windows.Forms.Timer With {.Interval = 100}

    Public Sub New(ParamArray cevap() As DialogResult)
        For Each c As DialogResult In cevap
            cevaplar.Enqueue(c)
        Next
        zamanlayici.Start()
    End Sub

    Private Sub zamanlayici_Tick(sender As Object, e As EventArgs) Handles zamanlayici.Tick
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If frm.GetType().Name = "MessageBoxForm" AndAlso frm.Visible Then
                Dim alan = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                Metinler.Add(CStr(alan.GetValue(frm)))
                frm.DialogResult = If(cevaplar.Count > 0, cevaplar.Dequeue(), DialogResult.Yes)
            End If
        Next
    End Sub

    Public ReadOnly Property Tumu As String
        Get
            Return String.Join(vbLf, Metinler)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        zamanlayici.Dispose()
    End Sub
End Class
