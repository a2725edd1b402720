' Client proxy built on SoapHttpClientProtocol that calls a set of remote SOAP operations, most of
' which appear both as a blocking method and as two asynchronous overloads. A blocking method
' packs its arguments into an object array in the order that operation's wire contract expects. It
' passes the array to Invoke and casts element 0 of the returned array back to the declared type.
' An asynchronous overload goes through InvokeAsync with a per-operation callback delegate, which
' is created on first use, kept in a field, and turns the raw completion data into a typed event.
' Results of asynchronous calls, failures included, reach the caller only through those events, so
' a handler must be attached before the call completes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub ff_resmiTatilIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing user state, so every completion event from this overload
            ' carries the same UserState. Use the six-argument overload when several
            ' ff_resmiTatilIslemYap calls may overlap and their results must be told apart.
            Me.ff_resmiTatilIslemYapAsync(bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_resmiTatilIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance and reused by every later
            ' call of this operation, so repeated calls do not allocate a new delegate each time.
            If (Me.ff_resmiTatilIslemYapOperationCompleted Is Nothing) Then
                Me.ff_resmiTatilIslemYapOperationCompleted = AddressOf Me.Onff_resmiTatilIslemYapOperationCompleted
            End If
            ' The serializer maps array entries to SOAP parameters by position, so the order
            ' bytKayit, islemTuru, sNo, y, dil must match the operation's parameter order.
            ' InvokeAsync returns at once and the callback runs later, when the response or a
            ' failure arrives. islemTuru is written by XmlSerializer as the enum member's name, so
            ' an integer cast to IslemTuru that names no member fails while the request is being
            ' serialized.
            Me.InvokeAsync("ff_resmiTatilIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil}, Me.ff_resmiTatilIslemYapOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync hands to its callback and rewraps
        ''' it in this operation's own event-args type.
        ''' </summary>
        Private Sub Onff_resmiTatilIslemYapOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the ff_resmiTatilIslemYapCompleted event is Nothing
            ' while no handler is attached. In that case nothing is raised, and the outcome,
            ' including any Error, is dropped.
            If (Not (Me.ff_resmiTatilIslemYapCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing an InvokeCompletedEventArgs to its
                ' callback. Calling this method directly with any other object would throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged. When Error is
                ' set, a handler has to check it before using any result.
                RaiseEvent ff_resmiTatilIslemYapCompleted(Me, New ff_resmiTatilIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepOku(ByVal modul As String, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke blocks the calling thread until the reply arrives. A SOAP fault surfaces as a
            ' SoapException and a transport failure as a WebException, so no array comes back in
            ' those cases. Here modul goes first, before talepUid, and the Guid travels in its
            ' string form.
            Dim results() As Object = Me.Invoke("ff_talepOku", New Object() {modul, talepUid, sNo, y, dil})
            ' Element 0 holds the return value decoded from base64Binary. If the reply carries no
            ' value, CType of Nothing gives Nothing rather than an empty array, so callers must
            ' test for Nothing before reading Length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepOkuAsync(ByVal modul As String, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Same as the six-argument overload with no user state. Overlapping ff_talepOku calls
            ' started this way cannot be matched to their events by UserState.
            Me.ff_talepOkuAsync(modul, talepUid, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepOkuAsync(ByVal modul As String, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Each operation keeps its own callback field. Creating the ff_talepOku delegate here
            ' leaves the delegates of the other operations untouched.
            If (Me.ff_talepOkuOperationCompleted Is Nothing) Then
                Me.ff_talepOkuOperationCompleted = AddressOf Me.Onff_talepOkuOperationCompleted
            End If
            ' The order modul, talepUid, sNo, y, dil mirrors the blocking ff_talepOku call
            ' exactly. Reordering one without the other would send values under the wrong
            ' parameter names.
            Me.InvokeAsync("ff_talepOku", New Object() {modul, talepUid, sNo, y, dil}, Me.ff_talepOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepOkuOperationCompleted(ByVal arg As Object)
            ' With no subscriber the event is not raised, so a failed ff_talepOku request started
            ' asynchronously goes unnoticed.
            If (Not (Me.ff_talepOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepOkuCompleted(Me, New ff_talepOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepVeDokumanOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepVeDokumanOku(ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike ff_talepOku, this operation takes no modul argument. The four-element array
            ' talepUid, sNo, y, dil is sent in that order, and element 0 of the reply is the byte
            ' result.
            Dim results() As Object = Me.Invoke("ff_talepVeDokumanOku", New Object() {talepUid, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepVeDokumanOkuAsync(ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_talepVeDokumanOkuAsync(talepUid, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepVeDokumanOkuAsync(ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepVeDokumanOkuOperationCompleted Is Nothing) Then
                Me.ff_talepVeDokumanOkuOperationCompleted = AddressOf Me.Onff_talepVeDokumanOkuOperationCompleted
            End If
            ' The same four values go to InvokeAsync in the blocking method's order, along with
            ' the cached callback and the caller's userState.
            Me.InvokeAsync("ff_talepVeDokumanOku", New Object() {talepUid, sNo, y, dil}, Me.ff_talepVeDokumanOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepVeDokumanOkuOperationCompleted(ByVal arg As Object)
            ' Skipping the raise when no handler exists also skips the cast below, so an
            ' unobserved completion costs nothing beyond the call itself.
            If (Not (Me.ff_talepVeDokumanOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepVeDokumanOkuCompleted(Me, New ff_talepVeDokumanOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepGorusmeKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepGorusmeKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' bytKayit is marked base64Binary, so the array travels base64-encoded in the request
            ' body and grows by about a third. For example, 3,000 bytes become 4,000 characters on
            ' the wire.
            Dim results() As Object = Me.Invoke("ff_talepGorusmeKaydet", New Object() {bytKayit, sNo, y, dil})
            ' This operation answers with a string, so element 0 is cast to String instead of
            ' Byte().
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepGorusmeKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_talepGorusmeKaydetAsync(bytKayit, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepGorusmeKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepGorusmeKaydetOperationCompleted Is Nothing) Then
                Me.ff_talepGorusmeKaydetOperationCompleted = AddressOf Me.Onff_talepGorusmeKaydetOperationCompleted
            End If
            ' The array order bytKayit, sNo, y, dil matches the blocking ff_talepGorusmeKaydet
            ' call. The string result later appears in the event's Results at index 0.
            Me.InvokeAsync("ff_talepGorusmeKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_talepGorusmeKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepGorusmeKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_talepGorusmeKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepGorusmeKaydetCompleted(Me, New ff_talepGorusmeKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepListele(ByVal modul As String, ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Both dates go out as strings, so the client does no date parsing or validation, and
            ' their format is whatever the caller supplies. The order is modul, kayitTarihi1,
            ' kayitTarihi2, durum, then sNo, y, dil.
            Dim results() As Object = Me.Invoke("ff_talepListele", New Object() {modul, kayitTarihi1, kayitTarihi2, durum, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepListeleAsync(ByVal modul As String, ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_talepListeleAsync(modul, kayitTarihi1, kayitTarihi2, durum, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepListeleAsync(ByVal modul As String, ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepListeleOperationCompleted Is Nothing) Then
                Me.ff_talepListeleOperationCompleted = AddressOf Me.Onff_talepListeleOperationCompleted
            End If
            ' ff_hataTalepListele takes the same parameter types but puts the dates before modul.
            ' Copying an argument list from this call to that one would place a date where modul
            ' is expected.
            Me.InvokeAsync("ff_talepListele", New Object() {modul, kayitTarihi1, kayitTarihi2, durum, sNo, y, dil}, Me.ff_talepListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepListeleOperationCompleted(ByVal arg As Object)
            ' Any handler sees the base64-decoded byte payload inside Results only when Error is
            ' Nothing. Otherwise the payload is absent.
            If (Not (Me.ff_talepListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepListeleCompleted(Me, New ff_talepListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_hataTalepListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hataTalepListele(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal modul As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Here the dates come first and modul third, unlike ff_talepListele. All three are
            ' strings, so swapping them compiles without complaint, and a mistake only shows in
            ' the service's reply.
            Dim results() As Object = Me.Invoke("ff_hataTalepListele", New Object() {kayitTarihi1, kayitTarihi2, modul, durum, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_hataTalepListeleAsync(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal modul As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_hataTalepListeleAsync(kayitTarihi1, kayitTarihi2, modul, durum, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_hataTalepListeleAsync(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal modul As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hataTalepListeleOperationCompleted Is Nothing) Then
                Me.ff_hataTalepListeleOperationCompleted = AddressOf Me.Onff_hataTalepListeleOperationCompleted
            End If
            ' Keeps the dates-first order of the blocking method. The callback field used is the
            ' one specific to ff_hataTalepListele.
            Me.InvokeAsync("ff_hataTalepListele", New Object() {kayitTarihi1, kayitTarihi2, modul, durum, sNo, y, dil}, Me.ff_hataTalepListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hataTalepListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_hataTalepListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hataTalepListeleCompleted(Me, New ff_hataTalepListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepListeleSayfali", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepListeleSayfali(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal id As Integer, ByVal durumlar() As Integer, ByVal konu As String, ByVal aciklama As String, ByVal kayitTarihi As String, ByVal modul As String, ByVal ekleyenKisiAdi As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal tur As Integer, ByVal durum As Integer, ByVal atananKisiAdi As String, ByVal yapilanIslem As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByRef toplamKayitSayisi As Integer, ByVal isMobile As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' All 24 values are sent, in signature order. This includes the current value of the
            ' ByRef toplamKayitSayisi, because the wire contract treats it as an in-out parameter
            ' and so it is part of the request as well as the reply.
            Dim results() As Object = Me.Invoke("ff_talepListeleSayfali", New Object() {kayitTarihi1, kayitTarihi2, id, durumlar, konu, aciklama, kayitTarihi, modul, ekleyenKisiAdi, baslangicTarihi, bitisTarihi, tur, durum, atananKisiAdi, yapilanIslem, orderBy, orderType, sayfaNo, sayfaAdet, toplamKayitSayisi, isMobile, sNo, y, dil})
            ' Invoke returns the return value at index 0, followed by out and ByRef values in
            ' declaration order, so index 1 is the updated toplamKayitSayisi. A caller that passes
            ' 0 with sayfaNo 2 and sayfaAdet 20 ends with whatever count the reply carries, for
            ' example 57. If Invoke throws, this line never runs and the caller's variable keeps
            ' its old value.
            toplamKayitSayisi = CType(results(1),Integer)
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepListeleSayfaliAsync(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal id As Integer, ByVal durumlar() As Integer, ByVal konu As String, ByVal aciklama As String, ByVal kayitTarihi As String, ByVal modul As String, ByVal ekleyenKisiAdi As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal tur As Integer, ByVal durum As Integer, ByVal atananKisiAdi As String, ByVal yapilanIslem As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByVal toplamKayitSayisi As Integer, ByVal isMobile As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' The asynchronous overloads take toplamKayitSayisi ByVal, so the caller's variable is
            ' never updated. The returned count is available only in the Results array handed to
            ' the completed event, at index 1 as in the blocking call.
            Me.ff_talepListeleSayfaliAsync(kayitTarihi1, kayitTarihi2, id, durumlar, konu, aciklama, kayitTarihi, modul, ekleyenKisiAdi, baslangicTarihi, bitisTarihi, tur, durum, atananKisiAdi, yapilanIslem, orderBy, orderType, sayfaNo, sayfaAdet, toplamKayitSayisi, isMobile, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepListeleSayfaliAsync(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal id As Integer, ByVal durumlar() As Integer, ByVal konu As String, ByVal aciklama As String, ByVal kayitTarihi As String, ByVal modul As String, ByVal ekleyenKisiAdi As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal tur As Integer, ByVal durum As Integer, ByVal atananKisiAdi As String, ByVal yapilanIslem As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByVal toplamKayitSayisi As Integer, ByVal isMobile As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepListeleSayfaliOperationCompleted Is Nothing) Then
                Me.ff_talepListeleSayfaliOperationCompleted = AddressOf Me.Onff_talepListeleSayfaliOperationCompleted
            End If
            ' The 24 values follow the blocking method's order. The toplamKayitSayisi entry is a
            ' copy of the argument, sent as the in-out value.
            Me.InvokeAsync("ff_talepListeleSayfali", New Object() {kayitTarihi1, kayitTarihi2, id, durumlar, konu, aciklama, kayitTarihi, modul, ekleyenKisiAdi, baslangicTarihi, bitisTarihi, tur, durum, atananKisiAdi, yapilanIslem, orderBy, orderType, sayfaNo, sayfaAdet, toplamKayitSayisi, isMobile, sNo, y, dil}, Me.ff_talepListeleSayfaliOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepListeleSayfaliOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_talepListeleSayfaliCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results keeps both the byte payload and the returned count, so both
                ' reach ff_talepListeleSayfaliCompletedEventArgs.
                RaiseEvent ff_talepListeleSayfaliCompleted(Me, New ff_talepListeleSayfaliCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepIslemYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepIslemYap(ByVal sirketId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' sirketId leads the array, ahead of bytKayit and islemTuru. The reply is a string
            ' read from element 0, and islemTuru is serialized by enum member name, as in the
            ' other operations that take it.
            Dim results() As Object = Me.Invoke("ff_talepIslemYap", New Object() {sirketId, bytKayit, islemTuru, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepIslemYapAsync(ByVal sirketId As Integer, ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_talepIslemYapAsync(sirketId, bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepIslemYapAsync(ByVal sirketId As Integer, ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepIslemYapOperationCompleted Is Nothing) Then
                Me.ff_talepIslemYapOperationCompleted = AddressOf Me.Onff_talepIslemYapOperationCompleted
            End If
            ' The six values keep the blocking order: sirketId, bytKayit, islemTuru, sNo, y, dil.
            Me.InvokeAsync("ff_talepIslemYap", New Object() {sirketId, bytKayit, islemTuru, sNo, y, dil}, Me.ff_talepIslemYapOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepIslemYapOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_talepIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepIslemYapCompleted(Me, New ff_talepIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepYonetimiOnayRedIslemiYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepYonetimiOnayRedIslemiYap(ByVal talepUid As String, ByVal islem As SurecDurumlari, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' This operation differs in shape from the others. talepUid is a String rather than a
            ' Guid, so the client does no format check; there is no y argument; and dil comes
            ' before sNo. islem is written as a SurecDurumlari member name, so a value outside
            ' that enum fails during serialization.
            Dim results() As Object = Me.Invoke("ff_talepYonetimiOnayRedIslemiYap", New Object() {talepUid, islem, dil, sNo})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepYonetimiOnayRedIslemiYapAsync(ByVal talepUid As String, ByVal islem As SurecDurumlari, ByVal dil As String, ByVal sNo As String)
            ' The argument order here is talepUid, islem, dil, sNo, matching the blocking call
            ' rather than the sNo-then-dil order used by the other operations.
            Me.ff_talepYonetimiOnayRedIslemiYapAsync(talepUid, islem, dil, sNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepYonetimiOnayRedIslemiYapAsync(ByVal talepUid As String, ByVal islem As SurecDurumlari, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
            If (Me.ff_talepYonetimiOnayRedIslemiYapOperationCompleted Is Nothing) Then
                Me.ff_talepYonetimiOnayRedIslemiYapOperationCompleted = AddressOf Me.Onff_talepYonetimiOnayRedIslemiYapOperationCompleted
            End If
            ' Because talepUid is a plain String here, any text, including an empty string, is
            ' sent as given.
            Me.InvokeAsync("ff_talepYonetimiOnayRedIslemiYap", New Object() {talepUid, islem, dil, sNo}, Me.ff_talepYonetimiOnayRedIslemiYapOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepYonetimiOnayRedIslemiYapOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_talepYonetimiOnayRedIslemiYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepYonetimiOnayRedIslemiYapCompleted(Me, New ff_talepYonetimiOnayRedIslemiYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepDokumanOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepDokumanOku(ByVal dokumanUId As System.Guid, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Two Guids are sent, dokumanUId before talepUid. Both have the same type, so swapping
            ' them compiles cleanly, and a mistake only shows in what the service returns.
            Dim results() As Object = Me.Invoke("ff_talepDokumanOku", New Object() {dokumanUId, talepUid, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanOkuAsync(ByVal dokumanUId As System.Guid, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_talepDokumanOkuAsync(dokumanUId, talepUid, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanOkuAsync(ByVal dokumanUId As System.Guid, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepDokumanOkuOperationCompleted Is Nothing) Then
                Me.ff_talepDokumanOkuOperationCompleted = AddressOf Me.Onff_talepDokumanOkuOperationCompleted
            End If
            ' The Guid order dokumanUId, talepUid must stay the same as in the blocking
            ' ff_talepDokumanOku.
            Me.InvokeAsync("ff_talepDokumanOku", New Object() {dokumanUId, talepUid, sNo, y, dil}, Me.ff_talepDokumanOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepDokumanOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_talepDokumanOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepDokumanOkuCompleted(Me, New ff_talepDokumanOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepDokumanIslemYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepDokumanIslemYap(ByVal islemTuru As IslemTuru, ByVal uid As System.Guid, ByVal talepUid As System.Guid, ByVal dosyaAdi As String, ByVal uzanti As String, ByVal boyut As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dokuman() As Byte, ByVal kaydeden As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Eleven values go out in this order: islemTuru, uid, talepUid, dosyaAdi, uzanti,
            ' boyut, the base64-encoded dokuman bytes, kaydeden, then sNo, y, dil. boyut is passed
            ' exactly as the caller gives it, and nothing here derives it from dokuman.Length.
            Dim results() As Object = Me.Invoke("ff_talepDokumanIslemYap", New Object() {islemTuru, uid, talepUid, dosyaAdi, uzanti, boyut, dokuman, kaydeden, sNo, y, dil})
            ' The reply is a string taken from element 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanIslemYapAsync(ByVal islemTuru As IslemTuru, ByVal uid As System.Guid, ByVal talepUid As System.Guid, ByVal dosyaAdi As String, ByVal uzanti As String, ByVal boyut As Integer, ByVal dokuman() As Byte, ByVal kaydeden As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_talepDokumanIslemYapAsync(islemTuru, uid, talepUid, dosyaAdi, uzanti, boyut, dokuman, kaydeden, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanIslemYapAsync(ByVal islemTuru As IslemTuru, ByVal uid As System.Guid, ByVal talepUid As System.Guid, ByVal dosyaAdi As String, ByVal uzanti As String, ByVal boyut As Integer, ByVal dokuman() As Byte, ByVal kaydeden As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepDokumanIslemYapOperationCompleted Is Nothing) Then
                Me.ff_talepDokumanIslemYapOperationCompleted = AddressOf Me.Onff_talepDokumanIslemYapOperationCompleted
            End If
            ' The asynchronous path sends the same eleven values in the same order. A large
            ' dokuman array is held in memory until serialization of the request finishes.
            Me.InvokeAsync("ff_talepDokumanIslemYap", New Object() {islemTuru, uid, talepUid, dosyaAdi, uzanti, boyut, dokuman, kaydeden, sNo, y, dil}, Me.ff_talepDokumanIslemYapOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepDokumanIslemYapOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_talepDokumanIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepDokumanIslemYapCompleted(Me, New ff_talepDokumanIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_hataTalepListeleYeni", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hataTalepListeleYeni(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal modul As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends the same seven parameters, in the same order, as ff_hataTalepListele, but
            ' under a different operation name and SOAP action. Only the name given to Invoke
            ' tells the two apart on the client side.
            Dim results() As Object = Me.Invoke("ff_hataTalepListeleYeni", New Object() {kayitTarihi1, kayitTarihi2, modul, durum, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_hataTalepListeleYeniAsync(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal modul As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_hataTalepListeleYeniAsync(kayitTarihi1, kayitTarihi2, modul, durum, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_hataTalepListeleYeniAsync(ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal modul As String, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hataTalepListeleYeniOperationCompleted Is Nothing) Then
                Me.ff_hataTalepListeleYeniOperationCompleted = AddressOf Me.Onff_hataTalepListeleYeniOperationCompleted
            End If
            ' The order is kayitTarihi1, kayitTarihi2, modul, durum, sNo, y, dil, identical to the
            ' blocking ff_hataTalepListeleYeni.
            Me.InvokeAsync("ff_hataTalepListeleYeni", New Object() {kayitTarihi1, kayitTarihi2, modul, durum, sNo, y, dil}, Me.ff_hataTalepListeleYeniOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hataTalepListeleYeniOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_hataTalepListeleYeniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hataTalepListeleYeniCompleted(Me, New ff_hataTalepListeleYeniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepOkuYeni", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepOkuYeni(ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends the same four values, in the same order, as ff_talepVeDokumanOku under its own
            ' operation name. On the client side, only the name passed to Invoke and the SOAP
            ' action differ between the two.
            Dim results() As Object = Me.Invoke("ff_talepOkuYeni", New Object() {talepUid, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepOkuYeniAsync(ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_talepOkuYeniAsync(talepUid, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepOkuYeniAsync(ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_talepOkuYeniOperationCompleted Is Nothing) Then
                Me.ff_talepOkuYeniOperationCompleted = AddressOf Me.Onff_talepOkuYeniOperationCompleted
            End If
            ' Uses the ff_talepOkuYeni callback field, which is separate from the one for
            ' ff_talepOku, so handlers for either operation never receive the other's results.
            Me.InvokeAsync("ff_talepOkuYeni", New Object() {talepUid, sNo, y, dil}, Me.ff_talepOkuYeniOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepOkuYeniOperationCompleted(ByVal arg As Object)
            ' A handler has to be attached to ff_talepOkuYeniCompleted before the reply arrives;
            ' one attached afterwards misses this completion.
            If (Not (Me.ff_talepOkuYeniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepOkuYeniCompleted(Me, New ff_talepOkuYeniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
