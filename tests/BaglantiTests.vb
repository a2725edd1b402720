''' <summary>
''' Runs the login window's connection test against a stub web server and a stub SQL server in three
''' states: both running, both stopped, and an SQL server started with "pmOTEL". BaglantiTesti
''' starts the test the way the browser link would and returns the report text. The assertions then
''' search that text for each step's line. sqlAdres outlives the first Using so the stopped server's
''' address can be tested again.
''' </summary>
Public Class BaglantiTests

    <Fact>
    Public Sub Job07_ConnectionTestReportsEachStep()
        FormIsParcaciginda(
            Sub()
                ' Yerel SQL sunucusu, kullanıcı adı ve parolası önceki bir açılışta kaydedilmiştir.
                Dim sqlAdres As String
                ' yerelSql stores the stub SQL address as the saved local SQL server, so it is
                ' tested alongside the web server.
                Using stub As New StubSunucu, sql As New SqlSunucu, frm As LOGIN = GirisPenceresi(stub.Adres, yerelSql:=sql.Adres)
                    sqlAdres = sql.Adres
                    Dim sonuc As String = BaglantiTesti(frm)
                    ' Even with both stubs running, the DNS step and the undefined server fail, so
                    ' the final verdict is the failure line.
                    Assert.Contains("DNS ÇALIŞMIYOR.", sonuc)
                    Assert.Contains("Sunucu IIS Test Sonucu Başarılı.", sonuc)
                    Assert.Contains("Sunucu XML Servisi Test Sonucu Başarılı.", sonuc)
                    Assert.Contains("Sunucu SQL Test Sonucu Başarılı.", sonuc)
                    Assert.Contains("Sunucu Tanımlı Değil.", sonuc)
                    Assert.Contains("Yerel SQL Bağlantı Test Sonucu Başarılı.", sonuc)
                    Assert.Contains("pmSISTEM Veritabanı Bağlantısı Başarılı.", sonuc)
                    Assert.Contains("pmOTEL Veritabanı Bağlantısı Başarılı.", sonuc)
                    Assert.Contains("<<< TESTLER HATALI>>>", sonuc)
                End Using
                ' Her iki sunucu da durdu. Mono'nun havuzu ölü bağlantıyı yeniden verdiğinden havuz,
                ' program yeniden başlamış gibi boşaltılır.
                SqlClient.SqlConnection.ClearAllPools()
                ' With XML, SQL and local SQL all failing, the report must hold no per-database
                ' lines at all.
                Using frm As LOGIN = GirisPenceresi("http://127.0.0.1:9", yerelSql:=sqlAdres)
                    Dim sonuc As String = BaglantiTesti(frm)
                    Assert.Contains("Sunucu XML Servisi Test Sonucu BAŞARISIZ.", sonuc)
                    Assert.Contains("Sunucu SQL Test Sonucu BAŞARISIZ.", sonuc)
                    Assert.Contains("Yerel SQL Bağlantı Test Sonucu BAŞARISIZ.", sonuc)
                    Assert.DoesNotContain("Veritabanı Bağlantısı", sonuc)
                End Using
                ' Olmayan bir veritabanı bildirilir, sıradaki yine denenir.
                Using sql As New SqlSunucu("pmOTEL"), frm As LOGIN = GirisPenceresi("http://127.0.0.1:9", yerelSql:=sql.Adres)
                    Dim sonuc As String = BaglantiTesti(frm)
                    Assert.Contains("pmSISTEM Veritabanı Bağlantısı BAŞARISIZ.", sonuc)
                    Assert.Contains("pmOTEL Veritabanı Bağlantısı Başarılı.", sonuc)
                End Using
            End Sub)
    End Sub

    ''' <summary>
    ''' İletişim panelinin "Test Et" bağlantısını tarayıcının yapacağı gibi açar; testin sonucunu döndürür.
    ''' </summary>
    Private Function BaglantiTesti(frm As LOGIN) As String
        ' The Navigating handler gets an event for the test link, with the browser as sender, as
        ' the browser itself would raise it.
        Olay(frm, "WebBrowser1_Navigating", New WebBrowserNavigatingEventArgs(New Uri("http://test/"), ""), frm.WebBrowser1)
        Assert.True(frm.GroupControlBaglantiTest.Visible)
        ' The report ends with a line starting with "<<<", so its appearance means every step has
        ' finished. The wait allows up to 120, and the memo text is shown if it times out.
        Assert.True(Bekle(Function() frm.MemoEditTest.Text.Contains("<<<"), 120), frm.MemoEditTest.Text)
        Return frm.MemoEditTest.Text
    End Function

End Class
