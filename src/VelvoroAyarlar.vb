' Loads and saves application settings as XML through XmlSerializer: language, appearance, server
' names, a server list, login display details and local SQL details. The loading constructor reads
' the file at MODULE_GIRIS.AyarlarDosyaPath when it exists; otherwise it warns in two languages
' and keeps the defaults. Saving writes the whole object back, and the ShouldSerialize functions
' leave empty members out of the output.
Imports System.IO
Imports System.Xml.Serialization
Imports System.Xml.Linq

Public Class VelvoroAyarlar

    Public Sub New()
    End Sub

    Public Sub New(yukle As Boolean)

        If yukle Then
            If File.Exists(MODULE_GIRIS.AyarlarDosyaPath) Then
                Oku()
            Else
                MsgBox("Velvoro.Ayarlar.xml dosyası bulunamadı!" + vbNewLine + "Velvoro.Ayarlar.xml file not found!", MsgBoxStyle.Critical)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deserializes a separate instance and copies each property onto this one, because an object
    ''' cannot replace itself. Exceptions from a missing or malformed file reach the caller.
    ''' </summary>
    Public Sub Oku()

        Dim XmlDoc As XDocument =  XDocument.Load(AyarlarDosyaPath)
        Dim Serializer As XmlSerializer = New XmlSerializer(GetType(VelvoroAyarlar))
        Dim Ayar As VelvoroAyarlar

        Ayar = Serializer.Deserialize(XmlDoc.CreateReader)

        Me.Dil = Ayar.Dil
        Me.Gorunum = Ayar.Gorunum
        Me.MerkezSunucu = Ayar.MerkezSunucu
        Me.YerelSunucu = Ayar.YerelSunucu
        Me.Sunucular = Ayar.Sunucular
        Me.Giris = Ayar.Giris
        Me.LocalSql = Ayar.LocalSql

    End Sub

    ''' <summary>
    ''' Returns True without writing when TestOrtami is set. Any exception while creating or
    ''' serializing the file gives False, and File.Create overwrites an existing file.
    ''' </summary>
    Public Function Kaydet() As Boolean
        Try
            If Not TestOrtami Then
                Dim Serializer As New XmlSerializer(GetType(VelvoroAyarlar))
                Using stream As FileStream = File.Create(AyarlarDosyaPath)
                    Serializer.Serialize(stream, Me)
                End Using
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes beneath basePath and, unlike the other overload, ignores TestOrtami. If
    ''' AyarlarDosyaPath is absolute, Path.Combine returns it unchanged and basePath has no effect.
    ''' </summary>
    Public Function Kaydet(basePath As String) As Boolean
        Try
            Dim Serializer As New XmlSerializer(GetType(VelvoroAyarlar))
            Using stream As FileStream = File.Create(Path.Combine(basePath, AyarlarDosyaPath))
                Serializer.Serialize(stream, Me)
            End Using
        Catch ex As Exception
           Return False
        End Try
        Return True
    End Function

    Public Property Dil As String
    Public Property Gorunum As String
    Public Property MerkezSunucu As String
    Public Property YerelSunucu As String
    ''' <summary>
    ''' These start as empty objects, so a new instance gives the ShouldSerialize checks something
    ''' to inspect.
    ''' </summary>
    Public Property Sunucular As New List(Of String)
    Public Property Giris As New GirisBilgisi
    Public Property LocalSql As New YerelSqlBilgisi

    ' Only serialize elements if they have data (reduces file size)
    Public Function ShouldSerializeDil() As Boolean
        Return Not String.IsNullOrWhiteSpace(Dil)
    End Function
    Public Function ShouldSerializeGorunum() As Boolean
        Return Not String.IsNullOrWhiteSpace(Gorunum)
    End Function
    Public Function ShouldSerializeMerkezSunucu() As Boolean
        Return Not String.IsNullOrWhiteSpace(MerkezSunucu)
    End Function
    Public Function ShouldSerializeYerelSunucu() As Boolean
        Return Not String.IsNullOrWhiteSpace(YerelSunucu)
    End Function
    Public Function ShouldSerializeSunucular() As Boolean
        Return Sunucular.Count > 0
    End Function
    Public Function ShouldSerializeGiris() As Boolean
        ' Under VB string comparison, Nothing equals "", so unset text fields count as empty, and
        ' a nonzero Yil alone is enough to write Giris. If Giris is Nothing, every term becomes
        ' Nothing and the result is False.
        Return (Not Giris?.LogoRenk = "") OrElse (Not Giris?.MesajRenk = "") OrElse (Not Giris?.Modul = "") OrElse (Not Giris?.Sirket = "") OrElse (Not Giris?.Yil = 0)
    End Function
    Public Function ShouldSerializeLocalSql() As Boolean
        ' UserName and Password are XmlIgnore, so they only decide whether the element is written,
        ' not what it contains.
        Return (Not LocalSql?.Adres = "") OrElse Not (LocalSql?.UserName = "") OrElse Not (LocalSql?.Password = "") OrElse Not (LocalSql?.Credentials = "")
    End Function


    Public Class GirisBilgisi
        Public Sub New()

        End Sub
        Public Property Modul As String
        Public Property Sirket As String
        Public Property Yil As Integer
        Public Property LogoRenk As String
        Public Property MesajRenk As String
    End Class

    Public Class YerelSqlBilgisi
        Public Sub New()

        End Sub
        Public Property Adres As String
        ''' <summary>
        ''' Of the login data, only Credentials reaches the file.
        ''' </summary>
        <XmlIgnore>
        Public Property UserName As String
        <XmlIgnore>
        Public Property Password As String
        Public Property Credentials AS String
        ''' <summary>
        ''' Omits the Credentials element when it is empty or whitespace.
        ''' </summary>
        Public Function ShouldSerializeCredentials() As Boolean
            Return Not String.IsNullOrWhiteSpace(Credentials)
        End Function
    End Class

End Class
