Public Class BaglantiTests

    <Fact>
    Public Sub Job07_ConnectionTestReportsEachStep()
        FormIsParcaciginda(
            Sub()
                Using stub As New StubSunucu, frm As LOGIN = GirisPenceresi(stub.Adres)
                    Olay(frm, "WebBrowser1_Navigating", New WebBrowserNavigatingEventArgs(New Uri("http://test/"), ""), frm.WebBrowser1)
                    Assert.True(frm.GroupControlBaglantiTest.Visible)
                    Assert.True(Bekle(Function() frm.MemoEditTest.Text.Contains("<<<"), 120), frm.MemoEditTest.Text)
                    Dim sonuc As String = frm.MemoEditTest.Text
                    Assert.Contains("DNS ÇALIŞMIYOR.", sonuc)
                    Assert.Contains("Sunucu IIS Test Sonucu Başarılı.", sonuc)
                    Assert.Contains("Sunucu XML Servisi Test Sonucu Başarılı.", sonuc)
                    Assert.Contains("Sunucu SQL Test Sonucu Başarılı.", sonuc)
                    Assert.Contains("Sunucu Tanımlı Değil.", sonuc)
                    Assert.Contains("Yerel SQL Sunucusu Tanımlı Değil.", sonuc)
                    Assert.Contains("<<< TESTLER HATALI>>>", sonuc)
                End Using
                Using frm As LOGIN = GirisPenceresi("http://127.0.0.1:9")
                    Olay(frm, "WebBrowser1_Navigating", New WebBrowserNavigatingEventArgs(New Uri("http://test/"), ""), frm.WebBrowser1)
                    Assert.True(Bekle(Function() frm.MemoEditTest.Text.Contains("<<<"), 120), frm.MemoEditTest.Text)
                    Assert.Contains("Sunucu XML Servisi Test Sonucu BAŞARISIZ.", frm.MemoEditTest.Text)
                    Assert.Contains("Sunucu SQL Test Sonucu BAŞARISIZ.", frm.MemoEditTest.Text)
                End Using
            End Sub)
    End Sub

End Class
