''' <summary>
''' Holds application-wide state for a desktop client: the settings object, the active user and
''' company context, service paths, paired skin name lists and folder paths built from one startup
''' path. Its date helpers move DataSets across a boundary by adding an "æ"-prefixed string twin of
''' each DateTime column, then Deflate-compressing the XML with its schema. The receiving side
''' decompresses, rewrites each DateTime from its string twin and drops every "æ" column.
''' TarihDuzeltDateToString on a DataSet pairs with TarihDuzeltStringToDate on bytes, and
''' ByteCompress with ByteDecompress.
''' </summary>
Module MODULE_GIRIS
#Region "Public Variables"
    Friend Property AyarlarDosyaPath As String = "Velvoro.Ayarlar.xml"
#End Region

    ''' <summary>
    ''' The field is private and the property read-only, so callers can change members of the
    ''' settings object but can never swap the instance itself.
    ''' </summary>
    Private _Ayarlar As New VelvoroAyarlar(True)
    Friend ReadOnly Property Ayarlar As VelvoroAyarlar
        Get
            Return _Ayarlar
        End Get
    End Property

    Friend dsLogin As DataSet

#Region "Credentials"

    Friend LogonCredentials As New Net.NetworkCredential("user", "password")

#End Region

    Friend BosAlanUyarisi As String = "Devam edebilmek için bu alana bilgi girişi yapmak zorundasınız!"

    Friend merkezServisUrl As String = "/Velvoro/VelvoroYonetim.asmx"

    ''' <summary>
    ''' Both service paths hold the same relative path with no host, so central and local calls
    ''' differ only in the host they are combined with.
    ''' </summary>
    Friend yerelServisUrl As String = "/Velvoro/VelvoroYonetim.asmx"

#Region "Windows Application Public Variables"
    Friend modulAdi As String = ""
    Friend modulExeAdi As String = ""
    Friend exeProgram As String = ""
    Friend netVersion As Integer = 4
    Public pos As Boolean = False
    ''' <summary>
    ''' SifresiniKaydet reads AktifUser and AktifUserPassword, so both must be filled before it is
    ''' called.
    ''' </summary>
    Friend AktifUser As String = ""
    Friend AktifUserId As Integer = 0
    Friend AktifUserPassword As String = ""
    Friend AktifSirketId As Integer = 0
    Friend AktifSirketSubeKodu As String = ""
    Friend AktifYil As Integer = 0
    Friend TestOrtami As Boolean = False
    Friend Online As Boolean = True
    Friend OzelGiris As Boolean = False
#End Region

    ''' <summary>
    ''' Captured once when the module is first used; AppStartUpPath can replace it later.
    ''' </summary>
    Private _startUpPath As String = Application.StartupPath

#Region "Application Vars"

#Region "Skins"
    ''' <summary>
    ''' Parallel to skinsTurkce: both hold 47 entries and the same index names the same skin, e.g.
    ''' index 13 pairs "Coffee" with "Kahve", so entries must be added or removed at the same
    ''' position in both.
    ''' </summary>
    Friend skinsIngilizce() As String = New String() {"DevExpress Style", "DevExpress Dark Style", "VS2010", "Seven Classic", "Office 2010 Blue", "Office 2010 Black", "Office 2010 Silver", "Office 2013", "Office 2013 Light Gray", "Office 2013 Dark Gray", "Visual Studio 2013 Blue", "Visual Studio 2013 Light", "Visual Studio 2013 Dark", "Coffee", "Liquid Sky", "London Liquid Sky", "Glass Oceans", "Stardust", "Xmas 2008 Blue", "Springtime", "Summer 2008", "Valentine", "McSkin", "Pumpkin", "Dark Side", "Foggy", "High Contrast", "Seven", "Sharp", "Sharp Plus", "The Asphalt World", "Whiteprint", "Blueprint", "Caramel", "Money Twins", "Lilian", "iMaginary", "Black", "Blue", "Office 2007 Blue", "Office 2007 Black", "Office 2007 Silver", "Office 2007 Green", "Office 2007 Pink", "Darkroom", "Metropolis Dark", "Metropolis"}

    Friend skinsTurkce() As String = New String() {"Rüya", "Demir", "VS2010", "Windows 7 Klasik", "Office 2010 Mavi", "Office 2010 Siyah", "Office 2010 Gümüş", "Office 2013", "Office 2013 Açık Gri", "Office 2013 Koyu Gri", "Visual Studio 2013 Mavi", "Visual Studio 2013 Açık", "Visual Studio 2013 Siyah", "Kahve", "Nehir", "Londra", "Okyanus", "Duman", "Yılbaşı", "Bahar", "Yaz", "Aşk", "Macintosh", "Cadı", "Gece", "Sis", "Kontrast", "Yedi", "Keskin", "Daha Keskin", "Asfalt", "Fotokopi", "Ozalit", "Karamel", "İkizler", "Leylak", "Hayal", "Siyah", "Mavi", "Office Mavi", "Office Siyah", "Office Gümüş", "Office Yeşil", "Office Pembe", "Kül", "Metropolis Siyah", "Metropolis"}
#End Region

#Region "Login Functionality"
    Friend girisYapiliyor As Boolean = False
#End Region

#End Region

#Region "StartUpPath Functions"

    ''' <summary>
    ''' Every folder and file property below combines _startUpPath on each read instead of caching,
    ''' so setting this moves all of them at once.
    ''' </summary>
    Friend Property AppStartUpPath As String
        Get
            Return _startUpPath
        End Get
        Set(value As String)
            _startUpPath = value
        End Set
    End Property

    Friend ReadOnly Property GeciciPath As String
        Get
            Return IO.Path.Combine(_startUpPath, "Gecici Dosyalar")
        End Get
    End Property

    Friend ReadOnly Property ComponentsPath As String
        Get
            Return IO.Path.Combine(_startUpPath, "Components")
        End Get
    End Property

    Friend ReadOnly Property Components5Path As String
        Get
            Return IO.Path.Combine(_startUpPath, "Components5")
        End Get
    End Property

    Friend ReadOnly Property Components6Path As String
        Get
            Return IO.Path.Combine(_startUpPath, "Components6")
        End Get
    End Property

    Friend ReadOnly Property ResourcesPath As String
        Get
            Return IO.Path.Combine(_startUpPath, "Resources")
        End Get
    End Property

    Friend ReadOnly Property ResimDosyaAdiPath As String
        Get
            Return IO.Path.Combine(_startUpPath, "VelvoroBackground1.jpg")
        End Get
    End Property

    Friend ReadOnly Property ResimDosyaAdiTmpPath As String
        Get
            Return IO.Path.Combine(_startUpPath, "VelvoroBackground2.jpg")
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Uses the late-bound COM FileSystemObject to find the drive holding GeciciPath. It returns
    ''' the absolute serial when the drive is ready, -1 when it is not, and 0 when anything throws.
    ''' </summary>
    Public Function GetDriveSerialNumber() As Long
        Try
            Dim seriNo As Integer
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim d = fso.GetDrive(fso.GetDriveName(GeciciPath))
            If d.IsReady Then
                seriNo = Math.Abs(d.SerialNumber)
            Else
                seriNo = -1
            End If
            d = Nothing
            fso = Nothing
            Return seriNo
        Catch
            Return 0
        End Try
    End Function


#Region "Passwords"

#Region "Manage Password Save"

    Friend Sub SifresiniKaydet()
        Try
            ' The drive serial is mixed into the hashed text, so a saved file only matches on the
            ' same drive: user "ali", serial 1234 and password "x" hash the string "ali1234x".
            Dim strSifre As String = MD5le(AktifUser & GetDriveSerialNumber() & AktifUserPassword)
            ' Writes to "Velvoro.<user>" in GeciciPath with append set to False, so each save
            ' replaces the previous hash. If the folder is missing, the exception ends in the
            ' message box below.
            Dim ioStream As New IO.StreamWriter(GeciciPath & "\Velvoro." & AktifUser, False)
            ioStream.Write(strSifre)
            ioStream.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Dikkat")
        End Try
    End Sub


#End Region

#End Region

    Public Function GetLocalIp() As String
        ' Stays "Yok" only when the host has no addresses at all.
        Dim strLocalIp As String = "Yok"
        ' Called outside the Try, so a DNS lookup failure reaches the caller instead of returning
        ' "Yok".
        Dim hostBilgisi As Net.IPHostEntry = Net.Dns.GetHostEntry(Net.Dns.GetHostName())
        Dim ipSirasi As Integer
        Try
            ' Stops at the first address without a colon, which is the first IPv4 entry. If every
            ' address is IPv6, the loop ends holding the last one.
            For ipSirasi = 0 To hostBilgisi.AddressList.GetUpperBound(0)
                strLocalIp = hostBilgisi.AddressList(ipSirasi).ToString
                If strLocalIp.Contains(":") = False Then
                    Exit For
                End If
            Next
        Catch
        End Try
        GetLocalIp = strLocalIp
    End Function

    ''' <summary>
    ''' Adds a Guid column "baglantiuid" to any table that lacks it. It then gives every row a fresh
    ''' Guid, overwriting values already there, and changes the caller's DataSet in place.
    ''' </summary>
    Private Sub tablolaraUidEkle(ByRef dsDuzelt As DataSet)
        For Each Dt As DataTable In dsDuzelt.Tables
            If Dt.Columns.Contains("baglantiuid") = False Then Dt.Columns.Add("baglantiuid", GetType(System.Guid))
            For Each objDr As DataRow In Dt.Rows
                objDr.BeginEdit()
                objDr("baglantiuid") = System.Guid.NewGuid()
                objDr.EndEdit()
            Next
        Next
    End Sub

#Region "Date Functions"

#Region "Date Conversion Functions"

    'DataSet Tarihlereç sütun ekler ve tarih alanlarını string olarak yeni sütuna oluşturur. Tarih gönderline güvenli olur.
    Public Function TarihDuzeltDateToString(dsDuzelt As DataSet) As Byte()
        ' The Turkish comment above describes the sender side. The result is Deflate bytes of XML
        ' with schema, which TarihDuzeltStringToDate(Byte()) turns back into a DataSet.
        Try

            ' This runs before Copy, so the copy carries the uid column too, and the caller's
            ' DataSet is left with it.
            tablolaraUidEkle(dsDuzelt)

            Dim dsNewData As DataSet = dsDuzelt.Copy
            ' The first pass walks the original's columns and adds twins to the copy, so no column
            ' collection is modified while it is being enumerated. That would throw in a For Each.
            For Each dtDuzelt As DataTable In dsDuzelt.Tables
                For Each dcKolon As DataColumn In dtDuzelt.Columns
                    If dcKolon.DataType Is GetType(DateTime) Then
                        ' A DateTime column "Tarih" gets a String twin named "æTarih".
                        Dim dcYeni As New DataColumn("æ" & dcKolon.ColumnName, GetType(String))
                        dsNewData.Tables(dtDuzelt.TableName).Columns.Add(dcYeni)
                    End If
                Next
            Next
            ' The second pass sees the new twins as well, but they are String, so the DateTime
            ' test skips them.
            For Each dtNewData As DataTable In dsNewData.Tables
                For Each dcKolon As DataColumn In dtNewData.Columns
                    If dcKolon.DataType Is GetType(DateTime) Then
                        For Each drNewData As DataRow In dtNewData.Rows
                            If Not IsDBNull(drNewData(dcKolon)) Then
                                ' In a custom format "/" is the culture's date separator, so 5
                                ' March 2024 14:07:09 gives "05/03/2024/14/07/09", or
                                ' "05.03.2024.14.07.09" under a dot culture. stringToDate accepts
                                ' both forms. DBNull dates leave the twin DBNull.
                                drNewData("æ" & dcKolon.ColumnName) = CDate(drNewData(dcKolon.ColumnName)).ToString("dd/MM/yyyy/HH/mm/ss")
                            End If
                        Next
                    End If

                Next
            Next
            Return DatasetCompress(dsNewData)
        Catch ex As Exception
            ' On any failure the original DataSet goes out without twins, with the uid column
            ' already added. The receiver then keeps the DateTime values it reads from the XML.
            Return DatasetCompress(dsDuzelt)
        End Try

    End Function

    Public Function TarihDuzeltDateToString(dtDuzelt As DataTable) As DataTable
        ' Same twin scheme for one table, but with no uid column and no compression. It returns a
        ' new table on success, or the untouched input on failure.
        Try

            Dim dtNewData As DataTable = dtDuzelt.Copy


            For Each dcKolon As DataColumn In dtDuzelt.Columns
                If dcKolon.DataType Is GetType(DateTime) Then
                    Dim dcYeni As New DataColumn("æ" & dcKolon.ColumnName, GetType(String))
                    dtNewData.Columns.Add(dcYeni)
                End If
            Next

            For Each dcKolon As DataColumn In dtNewData.Columns
                If dcKolon.DataType Is GetType(DateTime) Then
                    For Each drData As DataRow In dtNewData.Rows
                        If Not IsDBNull(drData(dcKolon)) Then
                            drData("æ" & dcKolon.ColumnName) = CDate(drData(dcKolon.ColumnName)).ToString("dd/MM/yyyy/HH/mm/ss")
                        End If
                    Next
                End If

            Next
            Return dtNewData
        Catch ex As Exception
            Return dtDuzelt
        End Try


    End Function

    Public Function TarihDuzeltDateToString(tarih As Date) As String
        ' Comparing with Nothing tests for the default Date (midnight, 1 January 0001), which
        ' gives "". Any other value is formatted as a date only, with no time.
        If tarih = Nothing Then
            Return ""
        Else
            Return tarih.ToString("dd/MM/yyyy")
        End If
    End Function

    Public Function TarihDuzeltStringToDate(dsByte() As Byte) As DataSet

        ' Inverse of the DataSet overload of TarihDuzeltDateToString. The inline schema written by
        ' DatasetCompress restores column types, which is how DateTime columns are recognised
        ' below.
        Dim dsNewData As New DataSet
        Dim dsByteData As Byte() = ByteDecompress(dsByte)
        Dim memStream As New IO.MemoryStream(dsByteData)
        dsNewData.ReadXml(memStream)
        dsByteData = Nothing
        memStream.Flush()
        memStream.Close()
        memStream.Dispose()

        If dsNewData IsNot Nothing Then
            For Each dtNewData As DataTable In dsNewData.Tables
                For Each dcKolon As DataColumn In dtNewData.Columns
                    If dcKolon.DataType Is GetType(DateTime) Then
                        For Each drData As DataRow In dtNewData.Rows
                            If Not IsDBNull(drData(dcKolon.ColumnName)) Then
                                If dtNewData.Columns.Contains("æ" & dcKolon.ColumnName) Then
                                    ' A value is rewritten only when the DateTime is not null and
                                    ' its table has the twin. Tables that came without twins keep
                                    ' the values parsed from the XML.
                                    drData(dcKolon.ColumnName) = stringToDate(CStr(drData("æ" & dcKolon.ColumnName)))
                                End If

                            End If
                        Next
                    End If

                Next
            Next
            For Each dtNewData As DataTable In dsNewData.Tables
                ' Walks from the last index down so RemoveAt does not shift columns not yet
                ' visited. Any column whose name begins with "æ" is removed, not only the twins,
                ' while "baglantiuid" stays.
                For r As Integer = dtNewData.Columns.Count - 1 To 0 Step -1
                    If dtNewData.Columns(r).ColumnName.StartsWith("æ") Then
                        dtNewData.Columns.RemoveAt(r)
                    End If
                Next
            Next
        End If
        Return dsNewData
    End Function
    Public Sub TarihDuzeltStringToDateSikistirmaYapma(ByRef dsDuzeltme As DataSet)

        ' Same restore as the byte overload, but for a DataSet that is already decompressed. It
        ' modifies that DataSet in place.
        If dsDuzeltme IsNot Nothing Then
            For Each dtNewData As DataTable In dsDuzeltme.Tables
                For Each dcKolon As DataColumn In dtNewData.Columns
                    If dcKolon.DataType Is GetType(DateTime) Then
                        For Each drData As DataRow In dtNewData.Rows
                            If Not IsDBNull(drData(dcKolon.ColumnName)) Then
                                If dtNewData.Columns.Contains("æ" & dcKolon.ColumnName) Then
                                    drData(dcKolon.ColumnName) = stringToDate(CStr(drData("æ" & dcKolon.ColumnName)))
                                End If

                            End If
                        Next
                    End If

                Next
            Next
            For Each dtNewData As DataTable In dsDuzeltme.Tables
                For r As Integer = dtNewData.Columns.Count - 1 To 0 Step -1
                    If dtNewData.Columns(r).ColumnName.StartsWith("æ") Then
                        dtNewData.Columns.RemoveAt(r)
                    End If
                Next
            Next
        End If
    End Sub

    Public Sub TarihDuzeltStringToDate(ByRef dt As DataTable)

        ' Single-table version of the restore: it rewrites dates from their twins and then removes
        ' the "æ" columns from the same table in place.
        If dt IsNot Nothing Then
            For Each dcKolon As DataColumn In dt.Columns
                If dcKolon.DataType Is GetType(DateTime) Then
                    For Each drData As DataRow In dt.Rows
                        If Not IsDBNull(drData(dcKolon.ColumnName)) Then
                            If dt.Columns.Contains("æ" & dcKolon.ColumnName) Then
                                drData(dcKolon.ColumnName) = stringToDate(CStr(drData("æ" & dcKolon.ColumnName)))
                            End If

                        End If
                    Next
                End If

            Next
            For r As Integer = dt.Columns.Count - 1 To 0 Step -1
                If dt.Columns(r).ColumnName.StartsWith("æ") Then
                    dt.Columns.RemoveAt(r)
                End If
            Next
        End If
    End Sub

    Public Function TarihDuzeltStringToDate(tarih As String) As Date
        Return stringToDate(tarih)
    End Function

    Private Function stringToDate(tarih As String) As Date
        ' An empty string and Nothing both compare equal to "" in Visual Basic, so either one
        ' returns the default Date.
        If tarih = "" Then
            Return Nothing
        End If

        Dim d() As String
        If tarih IsNot Nothing Then
            ' Turning "/" into "." lets one split handle both separators: "05/03/2024/14/07/09"
            ' becomes six parts, giving 5 March 2024 14:07:09.
            d = tarih.Replace("/", ".").Split("."c)
            Select Case d.Length
                Case 3
                    ' Three parts are read as day, month, year. Non-numeric parts or an impossible
                    ' date throw instead of returning a default.
                    Return New Date(CInt(d(2)), CInt(d(1)), CInt(d(0)))
                Case 6
                    Return New Date(CInt(d(2)), CInt(d(1)), CInt(d(0)), CInt(d(3)), CInt(d(4)), CInt(d(5)))
                Case Else
                    ' Any other part count, such as "2024-03-05" as a single part, yields the
                    ' default Date.
                    Return Nothing
            End Select
        End If
        Return Nothing
    End Function
#End Region

#End Region

#Region "DataSet Compression"

    Public Function ByteDecompress(inbytes As Byte()) As Byte()
        ' Expects raw Deflate data with no zlib or gzip header, exactly as ByteCompress produces.
        Dim outbuf As New IO.MemoryStream()
        Try
            'fill stream with input bytes
            Dim tmpStr As New IO.MemoryStream(inbytes)
            tmpStr.Seek(0, IO.SeekOrigin.Begin)
            ' The True argument leaves tmpStr open when the Deflate stream is closed.
            Dim decompress As New IO.Compression.DeflateStream(tmpStr, IO.Compression.CompressionMode.Decompress, True)
            'perform the decompression
            Dim writeData As Byte() = New Byte(32768) {}
            While True
                Try
                    Dim size As Integer = decompress.Read(writeData, 0, writeData.Length)
                    ' Read returns 0 only at the end of the compressed data, which ends the loop.
                    If size > 0 Then
                        outbuf.Write(writeData, 0, size)
                    Else
                        Exit While
                    End If
                Catch ex As Exception
                    ' Rethrowing as a plain Exception loses the original exception type, but
                    ' ToString keeps its text and stack for the outer message.
                    Throw New Exception(ex.ToString())
                End Try
            End While

            ' ToArray is evaluated before the Finally block closes outbuf, so the returned array
            ' is complete.
            Return outbuf.ToArray()

        Catch ex As Exception
            Throw New Exception("Sıkıştırılmış bilgi açılamadı. " & ex.ToString)
        Finally
            Try
                outbuf.Close()
                outbuf.Dispose()
            Catch
            End Try
        End Try

    End Function

    Public Function DatasetCompress(dsTemp As DataSet) As Byte()
        Dim mStream As New IO.MemoryStream()
        Try
            ' The schema is written inline so column types, DateTime among them, survive the round
            ' trip. The restore code depends on this to find date columns.
            dsTemp.WriteXml(mStream, XmlWriteMode.WriteSchema)

            ' A null DataSet or a write error surfaces as the Turkish message plus the original
            ' message.
            Return ByteCompress(mStream.ToArray)
        Catch ex As Exception
            Throw New Exception("Sıkıştırma işlemi yapılamadı!" + vbNewLine & ex.Message)
        Finally
            Try
                mStream.Close()
                mStream.Dispose()
            Catch
            End Try
        End Try
    End Function

    Public Function ByteCompress(ByVal bytes As Byte()) As Byte()
        Dim result As Byte() = {}
        Using stream As New IO.MemoryStream()
            Using zip As New IO.Compression.DeflateStream(stream,
                IO.Compression.CompressionMode.Compress)
                zip.Write(bytes, 0, bytes.Length)
            End Using
            ' ToArray runs after the inner Using has disposed the Deflate stream, which flushes
            ' its final block. Reading earlier would return truncated data.
            result = stream.ToArray
        End Using
        Return result
    End Function
    ''' <summary>
    ''' The debugger steps over this method. It decompresses raw Deflate bytes and decodes the
    ''' result as UTF-8, so input must be compressed UTF-8 text.
    ''' </summary>
    <Diagnostics.DebuggerStepThrough()>
    Public Function StringDecompress(ByVal bytDS As Byte()) As String
        Dim outMemStr As New IO.MemoryStream()
        Dim outDeflate As Byte()
        Try
            Dim memStr As New IO.MemoryStream(bytDS)
            memStr.Seek(0, IO.SeekOrigin.Begin)
            Dim decompress As New IO.Compression.DeflateStream(memStr, IO.Compression.CompressionMode.Decompress, True)
            Dim writeData As Byte() = New Byte(32768) {}
            While True
                Try
                    Dim size As Integer = decompress.Read(writeData, 0, writeData.Length)
                    If size > 0 Then
                        outMemStr.Write(writeData, 0, size)
                    Else
                        Exit While
                    End If
                Catch ex As Exception
                    ' Only the message is kept here and in the outer Catch, so the original type
                    ' and stack trace are lost.
                    Throw New Exception(ex.Message)
                End Try
            End While
            outDeflate = outMemStr.ToArray
            Return Text.Encoding.UTF8.GetString(outDeflate)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally
            Try
                outMemStr.Close() : outMemStr.Dispose() : outDeflate = Nothing
            Catch
                'sessiz geç
            End Try
        End Try

    End Function

    Public Function DatasetDecompress(ByVal bytDS As Byte()) As DataSet
        ' Decompresses like ByteDecompress and reads the XML into a DataSet. It does not restore
        ' dates from "æ" twins, so TarihDuzeltStringToDateSikistirmaYapma has to be applied
        ' separately when the sender added twins.
        Dim outDs As New DataSet
        Dim outMemStr As New IO.MemoryStream()
        Dim outDeflate As Byte()
        Dim outdsm As IO.MemoryStream
        Try
            'fill stream with input bytes
            Dim inStr As New IO.MemoryStream(bytDS)
            inStr.Seek(0, IO.SeekOrigin.Begin)
            Dim decompress As New IO.Compression.DeflateStream(inStr, IO.Compression.CompressionMode.Decompress, True)
            'perform the decompression
            Dim writeData As Byte() = New Byte(32768) {}
            While True
                Try
                    Dim size As Integer = decompress.Read(writeData, 0, writeData.Length)
                    If size > 0 Then
                        outMemStr.Write(writeData, 0, size)
                    Else
                        Exit While
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.ToString)
                End Try
            End While
            outDeflate = outMemStr.ToArray
            ' The Deflate stream is closed only after the full output has been copied out. The
            ' input stream stays open because leaveOpen was True.
            decompress.Flush()
            decompress.Close()
            outdsm = New IO.MemoryStream(outDeflate)
            outdsm.Seek(0L, IO.SeekOrigin.Begin)
            outDs.RemotingFormat = SerializationFormat.Binary
            ' Column types come from the inline schema that DatasetCompress writes.
            outDs.ReadXml(outdsm)
            Return outDs
        Catch ex As Exception
            Throw New Exception("Sıkıştırılmış bilgi açılamadı. " & ex.ToString)
        Finally
            Try
                outMemStr.Close() : outMemStr.Dispose()
                outDs.Dispose()
                outDeflate = Nothing
            Catch
                'sessiz geç
            End Try
        End Try
    End Function

#End Region

#Region "MD5LE"

    Public Function MD5le(s As String) As String
        ' The input is encoded as ASCII, so characters outside ASCII are replaced before hashing.
        ' The 16 hash bytes are then turned back into a 16-character string through ASCII
        ' decoding, not into hex.
        Return System.Text.Encoding.ASCII.GetString(New System.Security.Cryptography.MD5CryptoServiceProvider().ComputeHash((New System.Text.ASCIIEncoding).GetBytes(s)))
    End Function

#End Region

#Region "MyInputBox"
    ''' <summary>
    ''' InputBoxControl'ü kullanarak InputBox ile aynı işlevi gören dialog'u açar ve girilen değeri döndürür.
    ''' </summary>
    ''' <param name="aciklama">InputBox'taki Prompt karşılığı</param>
    ''' <param name="baslik">Dialog başlığı için</param>
    Public Function MyInputBox(ByVal aciklama As String, baslik As String, dil As String) As String
        ' The argument order differs from the signature: the title is passed first and the prompt
        ' second.
        Dim myForm As New InputBoxControl(baslik, aciklama, dil)   ' Create a new instance of the form to be displayed.
        Dim dialogSonucu As DialogResult = myForm.ShowDialog()   ' Display the form as a modal dialog box. 
        ' Cancel, closing the window or any result other than OK gives "", which callers cannot
        ' tell apart from an OK with an empty text box.
        If dialogSonucu <> Windows.Forms.DialogResult.OK Then
            Return ""
        Else
            Return myForm.TextBoxDeger.Text
        End If
    End Function
#End Region

End Module
