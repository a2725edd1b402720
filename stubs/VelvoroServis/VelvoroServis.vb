' Stand-in for the Velvoro XML web service (VelvoroYonetim.asmx) and the files the central server
' publishes (VelvoroVersiyon.xml, VelvoroBackground.jpg). Not the real service: a small SOAP 1.1
' responder on 127.0.0.1 that answers the operations AlriTro calls from the data folder it is given.
' Usage: VelvoroServis.exe <port> <data folder>
Imports System.Net
Imports System.IO.Compression
Imports System.Security.Cryptography
Imports System.Text

Module VelvoroServis

    ReadOnly soapNs As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly velvoroNs As XNamespace = "https://root.velvoro.com"
    Dim veriKlasoru As String
    ReadOnly kodlar As New Dictionary(Of Integer, Tuple(Of String, Date))
    ReadOnly kilit As New Object

    Sub Main(args As String())
        veriKlasoru = Path.GetFullPath(args(1))
        Dim dinleyici As New HttpListener
        dinleyici.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        dinleyici.Start()
        Console.WriteLine("Velvoro stub: http://127.0.0.1:" & args(0) & "/ " & veriKlasoru)
        While True
            Dim ctx As HttpListenerContext = dinleyici.GetContext()
            Try
                SyncLock kilit
                    Cevapla(ctx)
                End SyncLock
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            Finally
                ctx.Response.Close()
            End Try
        End While
    End Sub

    Private Sub Cevapla(ctx As HttpListenerContext)
        Dim yol As String = ctx.Request.Url.AbsolutePath
        Console.WriteLine(ctx.Request.HttpMethod & " " & yol)
        If ctx.Request.HttpMethod = "POST" AndAlso yol.EndsWith("VelvoroYonetim.asmx", StringComparison.OrdinalIgnoreCase) Then
            Dim istek As XElement
            Using okuyucu As New StreamReader(ctx.Request.InputStream)
                istek = XDocument.Parse(okuyucu.ReadToEnd()).Root.Element(soapNs + "Body").Elements().First()
            End Using
            Dim islemAdi As String = istek.Name.LocalName
            Dim p As Func(Of String, String) = Function(ad) istek.Element(velvoroNs + ad)?.Value
            Dim sonuc As Object
            Try
                sonuc = Islem(islemAdi, p)
            Catch ex As Exception
                Yaz(ctx, 500, "text/xml; charset=utf-8", Zarf(New XElement(soapNs + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))))
                Return
            End Try
            Dim deger As String = If(TypeOf sonuc Is Byte(), Convert.ToBase64String(CType(sonuc, Byte())), If(TypeOf sonuc Is Boolean, sonuc.ToString.ToLower, sonuc.ToString))
            Yaz(ctx, 200, "text/xml; charset=utf-8", Zarf(New XElement(velvoroNs + (islemAdi & "Response"), New XElement(velvoroNs + (islemAdi & "Result"), deger))))
        ElseIf yol.EndsWith("/VelvoroVersiyon.xml") OrElse yol.EndsWith("/VelvoroBackground.jpg") Then
            Yaz(ctx, 200, If(yol.EndsWith(".xml"), "text/xml", "image/jpeg"), File.ReadAllBytes(Path.Combine(veriKlasoru, Path.GetFileName(yol))))
        ElseIf yol = "/" OrElse yol = "/Velvoro/" Then
            Yaz(ctx, 200, "text/html; charset=utf-8", Encoding.UTF8.GetBytes("<html><body>Velvoro</body></html>"))
        Else
            Yaz(ctx, 404, "text/plain", Encoding.UTF8.GetBytes("Not found"))
        End If
    End Sub

    Private Function Islem(islemAdi As String, p As Func(Of String, String)) As Object
        Select Case islemAdi
            Case "ff_baglantiServisKontrol"
                Return True
            Case "ff_baglantiSqlKontrol"
                Try
                    Dim y As Integer = CInt(p("y"))
                    Return y = 0 OrElse Veri().Tables("SirketYil").Select("yil=" & y).Length > 0
                Catch
                    Return False
                End Try
            Case "ff_girisKontrol"
                Return Paketle(GirisKontrol(p("user"), p("pwd")))
            Case "ff_kullaniciSifreDegistirBilgileriGuncelle"
                Return BilgileriGuncelle(Ac(Convert.FromBase64String(p("dsSinif"))))
            Case "ff_ikiAdimliDogrulamaKoduGonder"
                Return KodGonder(CInt(p("kullaniciid")))
            Case "ff_ikiAdimliDogrulamaKoduKontrol"
                Return KodKontrol(CInt(p("kullaniciid")), p("code"))
            Case "ff_gerekliVersiyonDosyaIndir"
                Return DosyaIndir(p("dosyaAdi"), CInt(p("netVersion")))
            Case Else
                Throw New NotSupportedException("Stub does not hold " & islemAdi)
        End Select
    End Function

    Private Function GirisKontrol(kullanici As String, parola As String) As DataSet
        Dim kayitlar As DataSet = Veri()
        Dim sonuc As New DataSet("Giris")
        Dim kullanicilar As DataTable = kayitlar.Tables("Kullanicilar").Clone()
        kullanicilar.Columns.Add("sifreyenilenmeli", GetType(Boolean))
        Dim satir As DataRow = kayitlar.Tables("Kullanicilar").Select("kullaniciadi='" & kullanici.Replace("'", "''") & "'").FirstOrDefault
        If satir IsNot Nothing AndAlso satir("parola") = Md5Hex(parola) Then
            If satir("girisengeli").ToString <> "" Then
                Dim hata As DataTable = sonuc.Tables.Add("GirisHatasi")
                hata.Columns.Add("mesaj")
                hata.Rows.Add(satir("girisengeli"))
                Return sonuc
            End If
            kullanicilar.ImportRow(satir)
            Dim k As DataRow = kullanicilar.Rows(0)
            k("parola") = Encoding.ASCII.GetString(HexBytes(k("parola")))
            k("sifreyenilenmeli") = k("sifreyenilemeperiyodu") > 0 AndAlso CDate(k("sifreyenilemetarihi")).AddDays(k("sifreyenilemeperiyodu")) < Today
        End If
        sonuc.Tables.Add(kullanicilar)
        Dim id As Integer = If(kullanicilar.Rows.Count > 0, CInt(kullanicilar.Rows(0)("id")), -1)
        sonuc.Tables.Add(Suz(kayitlar.Tables("IP"), "kullaniciid=" & id))
        Dim moduller As DataTable = Suz(kayitlar.Tables("Moduller"), "kullaniciid=" & id)
        sonuc.Tables.Add(moduller)
        Dim sirketler As DataTable = Suz(kayitlar.Tables("Sirket"), "id in (" & String.Join(",", moduller.Rows.Cast(Of DataRow).Select(Function(r) r("sirketid")).Concat({-1})) & ")")
        sonuc.Tables.Add(sirketler)
        sonuc.Tables.Add(Suz(kayitlar.Tables("SirketYil"), "sirketid in (" & String.Join(",", sirketler.Rows.Cast(Of DataRow).Select(Function(r) r("id")).Concat({-1})) & ")"))
        sonuc.Tables.Add(kayitlar.Tables("Components").Copy())
        Return sonuc
    End Function

    Private Function BilgileriGuncelle(ds As DataSet) As String
        Dim gelen As DataRow = ds.Tables(0).Rows(0)
        Dim kayitlar As DataSet = Veri()
        Dim satir As DataRow = kayitlar.Tables("Kullanicilar").Select("id=" & CInt(gelen("id"))).FirstOrDefault
        If satir Is Nothing Then Return "Kullanıcı bulunamadı."
        For Each alan As String In {"adsoyad", "birimi", "telefon", "faks", "eposta", "tckimlikno", "sifreyenilemeperiyodu"}
            satir(alan) = gelen(alan)
        Next
        satir("parola") = Md5Hex(gelen("parola"))
        satir("sifreyenilemetarihi") = Today
        kayitlar.WriteXml(VeriDosyasi, XmlWriteMode.WriteSchema)
        Return "1"
    End Function

    Private Function KodGonder(kullaniciId As Integer) As String
        Dim satir As DataRow = Veri().Tables("Kullanicilar").Select("id=" & kullaniciId).FirstOrDefault
        If satir Is Nothing Then Return "Kullanıcı bulunamadı."
        Dim harfler As String = "ABCDEFGHJKLMNPRSTUVYZ23456789"
        Dim kod As New StringBuilder
        Using rng As New RNGCryptoServiceProvider
            Dim b(5) As Byte
            rng.GetBytes(b)
            For Each x As Byte In b
                kod.Append(harfler(x Mod harfler.Length))
            Next
        End Using
        kodlar(kullaniciId) = Tuple.Create(kod.ToString, Now.AddMinutes(5))
        File.AppendAllText(Path.Combine(veriKlasoru, "outbox.txt"), Now.ToString("s") & vbTab & satir("eposta") & vbTab & kod.ToString & vbLf)
        Return "1"
    End Function

    Private Function KodKontrol(kullaniciId As Integer, kod As String) As String
        If Not kodlar.ContainsKey(kullaniciId) Then Return "Doğrulama kodu gönderilmemiş."
        If Now > kodlar(kullaniciId).Item2 Then Return "Doğrulama kodunun süresi dolmuş."
        If Not String.Equals(kodlar(kullaniciId).Item1, kod, StringComparison.OrdinalIgnoreCase) Then Return "Doğrulama kodu hatalı."
        kodlar.Remove(kullaniciId)
        Return "1"
    End Function

    Private Function DosyaIndir(dosyaAdi As String, netVersiyon As Integer) As Byte()
        Dim satir As DataRow = Veri().Tables("Components").Select("dosyaadi='" & dosyaAdi.Replace("'", "''") & "' and netversiyon=" & netVersiyon).FirstOrDefault
        If satir Is Nothing Then Throw New FileNotFoundException(dosyaAdi)
        Dim ds As New DataSet("Dosyalar")
        Dim dt As DataTable = ds.Tables.Add("Dosya")
        dt.Columns.Add("dosya", GetType(Byte()))
        dt.Columns.Add("tarih", GetType(Date))
        dt.Rows.Add(Sikistir(File.ReadAllBytes(Path.Combine(veriKlasoru, "Components", Path.GetFileName(dosyaAdi)))), satir("tarih"))
        Return Paketle(ds)
    End Function

    Private ReadOnly Property VeriDosyasi As String
        Get
            Return Path.Combine(veriKlasoru, "Velvoro.xml")
        End Get
    End Property

    Private Function Veri() As DataSet
        Dim ds As New DataSet
        ds.ReadXml(VeriDosyasi, XmlReadMode.ReadSchema)
        Return ds
    End Function

    Private Function Suz(tablo As DataTable, filtre As String) As DataTable
        Dim sonuc As DataTable = tablo.Clone()
        For Each r As DataRow In tablo.Select(filtre)
            sonuc.ImportRow(r)
        Next
        Return sonuc
    End Function

    Private Function Md5Hex(metin As String) As String
        Using md5 As New MD5CryptoServiceProvider
            Return BitConverter.ToString(md5.ComputeHash(Encoding.ASCII.GetBytes(metin))).Replace("-", "").ToLower
        End Using
    End Function

    Private Function HexBytes(hex As String) As Byte()
        Return Enumerable.Range(0, hex.Length \ 2).Select(Function(i) Convert.ToByte(hex.Substring(i * 2, 2), 16)).ToArray
    End Function

    ''' <summary>
    ''' The service's packing: DataSet.WriteXml with its schema, then Deflate.
    ''' </summary>
    Private Function Paketle(ds As DataSet) As Byte()
        Using ms As New MemoryStream
            ds.WriteXml(ms, XmlWriteMode.WriteSchema)
            Return Sikistir(ms.ToArray)
        End Using
    End Function

    Private Function Sikistir(veri As Byte()) As Byte()
        Using ms As New MemoryStream
            Using z As New DeflateStream(ms, CompressionMode.Compress)
                z.Write(veri, 0, veri.Length)
            End Using
            Return ms.ToArray
        End Using
    End Function

    Private Function Ac(veri As Byte()) As DataSet
        Dim ds As New DataSet
        Using z As New DeflateStream(New MemoryStream(veri), CompressionMode.Decompress)
            ds.ReadXml(z)
        End Using
        Return ds
    End Function

    Private Function Zarf(icerik As XElement) As Byte()
        Dim doc As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
                                 New XElement(soapNs + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", soapNs), New XElement(soapNs + "Body", icerik)))
        Using ms As New MemoryStream
            doc.Save(ms)
            Return ms.ToArray
        End Using
    End Function

    Private Sub Yaz(ctx As HttpListenerContext, durum As Integer, tur As String, veri As Byte())
        ctx.Response.StatusCode = durum
        ctx.Response.KeepAlive = False
        ctx.Response.ContentType = tur
        ctx.Response.ContentLength64 = veri.Length
        ctx.Response.OutputStream.Write(veri, 0, veri.Length)
    End Sub

End Module
