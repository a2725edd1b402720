' Wraps a set of remote SOAP operations as methods of a client proxy derived from
' SoapHttpClientProtocol, each in a blocking form and an event-based asynchronous form. A blocking
' method packs its arguments into an object array in the operation's declared parameter order,
' calls Invoke, and casts element 0 of the returned array to the result type. An asynchronous call
' creates a completion delegate for its operation the first time, stores it in a field, and passes
' it to InvokeAsync with an optional user state. When the call ends, that delegate wraps the
' library's InvokeCompletedEventArgs in an operation-specific event args object and raises the
' matching Completed event. Byte arrays travel as base64Binary elements, and the single ByRef
' DataTable comes back as the second element of the result array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gerekliVersiyonDosyaIndir", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gerekliVersiyonDosyaIndir(ByVal dosyaAdi As String, ByVal netVersion As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke matches this array to the method's parameters by position, so dosyaAdi,
            ' netVersion, sNo, y, dil must stay in signature order. A transport failure or a SOAP
            ' fault is thrown out of Invoke as an exception, so the return line never runs on
            ' failure.
            Dim results() As Object = Me.Invoke("ff_gerekliVersiyonDosyaIndir", New Object() {dosyaAdi, netVersion, sNo, y, dil})
            ' Element 0 is the payload already decoded from base64. An absent or nil element gives
            ' Nothing and an empty element gives a zero-length array, so callers should handle
            ' both.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliVersiyonDosyaIndirAsync(ByVal dosyaAdi As String, ByVal netVersion As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passing Nothing as user state leaves UserState empty in the completed event, so a
            ' handler cannot tell apart overlapping calls made through this overload.
            Me.ff_gerekliVersiyonDosyaIndirAsync(dosyaAdi, netVersion, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliVersiyonDosyaIndirAsync(ByVal dosyaAdi As String, ByVal netVersion As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is built only on the first asynchronous call and then reused, so every
            ' later call of this operation reports through the same callback instance.
            If (Me.ff_gerekliVersiyonDosyaIndirOperationCompleted Is Nothing) Then
                Me.ff_gerekliVersiyonDosyaIndirOperationCompleted = AddressOf Me.Onff_gerekliVersiyonDosyaIndirOperationCompleted
            End If
            ' InvokeAsync returns at once, and the response, error or cancellation arrives later
            ' through the callback. userState comes back unchanged in the event args, and it is
            ' also the key CancelAsync takes to cancel this particular call.
            Me.InvokeAsync("ff_gerekliVersiyonDosyaIndir", New Object() {dosyaAdi, netVersion, sNo, y, dil}, Me.ff_gerekliVersiyonDosyaIndirOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends. The library delivers it through the AsyncOperation
        ''' captured by InvokeAsync, so in a UI application it normally runs on the thread that
        ''' started the call.
        ''' </summary>
        Private Sub Onff_gerekliVersiyonDosyaIndirOperationCompleted(ByVal arg As Object)
            ' ff_gerekliVersiyonDosyaIndirCompletedEvent is the hidden delegate Visual Basic keeps
            ' for the event. With no handler attached, the result and any error are dropped
            ' silently instead of being thrown.
            If (Not (Me.ff_gerekliVersiyonDosyaIndirCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing InvokeCompletedEventArgs. Its Results
                ' holds the same array the blocking Invoke would return, with the payload at index
                ' 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, not checked here, so a handler must test them
                ' before reading the result, or reading it may fail.
                RaiseEvent ff_gerekliVersiyonDosyaIndirCompleted(Me, New ff_gerekliVersiyonDosyaIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gerekliDosyaListesi", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gerekliDosyaListesi(ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only two values are sent, sNo then y. This operation takes no dil, so keep the array
            ' at exactly two elements to match the signature.
            Dim results() As Object = Me.Invoke("ff_gerekliDosyaListesi", New Object() {sNo, y})
            ' CType from Object to Byte() succeeds only when the deserialized element is a byte
            ' array or Nothing. Any other type raises InvalidCastException at run time.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaListesiAsync(ByVal sNo As String, ByVal y As Integer)
            ' Forwards to the overload below with Nothing as user state, so both overloads share
            ' one callback and one event.
            Me.ff_gerekliDosyaListesiAsync(sNo, y, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaListesiAsync(ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' The check against Nothing keeps a single delegate per proxy instance for this
            ' operation, instead of allocating one on each call.
            If (Me.ff_gerekliDosyaListesiOperationCompleted Is Nothing) Then
                Me.ff_gerekliDosyaListesiOperationCompleted = AddressOf Me.Onff_gerekliDosyaListesiOperationCompleted
            End If
            ' The argument array here must match the blocking call's array element for element,
            ' because both name the same server operation.
            Me.InvokeAsync("ff_gerekliDosyaListesi", New Object() {sNo, y}, Me.ff_gerekliDosyaListesiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of ff_gerekliDosyaListesi only, because InvokeAsync was handed
        ''' this method's delegate for that operation alone.
        ''' </summary>
        Private Sub Onff_gerekliDosyaListesiOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_gerekliDosyaListesiCompletedEvent) Is Nothing) Then
                ' invokeArgs.Results is Nothing when the call failed or was cancelled, which is
                ' why the event args take Error and Cancelled alongside it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gerekliDosyaListesiCompleted(Me, New ff_gerekliDosyaListesiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kartSinifBilgisiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kartSinifBilgisiOku(ByVal kartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' kartTipi is written by its KartTipleri member name, as XmlSerializer writes enums,
            ' unless an XmlEnum attribute overrides that. Renaming a member therefore changes what
            ' is sent even if its numeric value stays the same.
            Dim results() As Object = Me.Invoke("ff_kartSinifBilgisiOku", New Object() {kartTipi, sNo, y, dil})
            ' A nil response gives Nothing here, so a caller that decodes the bytes must check for
            ' it first.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_kartSinifBilgisiOkuAsync(ByVal kartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Same arguments as the full overload, with the user state left as Nothing.
            Me.ff_kartSinifBilgisiOkuAsync(kartTipi, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_kartSinifBilgisiOkuAsync(ByVal kartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Read and written without locking. Two threads starting the first call together can
            ' each build a delegate, but both point to the same method, so the outcome is the
            ' same.
            If (Me.ff_kartSinifBilgisiOkuOperationCompleted Is Nothing) Then
                Me.ff_kartSinifBilgisiOkuOperationCompleted = AddressOf Me.Onff_kartSinifBilgisiOkuOperationCompleted
            End If
            ' kartTipi, sNo, y, dil keep the blocking order, so the request body is identical in
            ' both forms.
            Me.InvokeAsync("ff_kartSinifBilgisiOku", New Object() {kartTipi, sNo, y, dil}, Me.ff_kartSinifBilgisiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kartSinifBilgisiOkuOperationCompleted(ByVal arg As Object)
            ' No handler means the completion is discarded, including a server fault, which is
            ' never rethrown on this path.
            If (Not (Me.ff_kartSinifBilgisiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new event args object is built per completion, so handlers may keep it without
                ' it being overwritten by a later call.
                RaiseEvent ff_kartSinifBilgisiOkuCompleted(Me, New ff_kartSinifBilgisiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_globalKartSinifKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_globalKartSinifKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsSinif() As Byte, ByRef dtYeniIdlerVeUlar As DataTable, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' dtYeniIdlerVeUlar is both sent and received. Its current contents go out as the
            ' second argument, and the server's version comes back in the result array.
            Dim results() As Object = Me.Invoke("ff_globalKartSinifKaydet", New Object() {dsSinif, dtYeniIdlerVeUlar, KartTipi, sNo, y, dil})
            ' Invoke puts the return value first and ByRef values after it in declaration order,
            ' so a returned string s and table t arrive as {s, t}. This line replaces the caller's
            ' reference, so the table the caller held before is no longer in that variable.
            dtYeniIdlerVeUlar = CType(results(1),DataTable)
            ' The string result is read only after the ByRef table is assigned. A failed cast on
            ' the table therefore throws before any result is returned.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_globalKartSinifKaydetAsync(ByVal dsSinif() As Byte, ByVal dtYeniIdlerVeUlar As DataTable, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' The asynchronous form takes the table ByVal, so the caller's variable is never
            ' updated. The server's table can be reached only through the Results array carried by
            ' the completed event args.
            Me.ff_globalKartSinifKaydetAsync(dsSinif, dtYeniIdlerVeUlar, KartTipi, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_globalKartSinifKaydetAsync(ByVal dsSinif() As Byte, ByVal dtYeniIdlerVeUlar As DataTable, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazily creates the callback for the save operation, so other operations' fields stay
            ' unset until they are used.
            If (Me.ff_globalKartSinifKaydetOperationCompleted Is Nothing) Then
                Me.ff_globalKartSinifKaydetOperationCompleted = AddressOf Me.Onff_globalKartSinifKaydetOperationCompleted
            End If
            ' The table passed here is serialized when the request is written. Changing it after
            ' this call returns may race with that serialization.
            Me.InvokeAsync("ff_globalKartSinifKaydet", New Object() {dsSinif, dtYeniIdlerVeUlar, KartTipi, sNo, y, dil}, Me.ff_globalKartSinifKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_globalKartSinifKaydetOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, the table returned by the server is lost, because
            ' nothing else reads the results of the asynchronous call.
            If (Not (Me.ff_globalKartSinifKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps both elements, the string at 0 and the table at 1, so handlers can
                ' reach both.
                RaiseEvent ff_globalKartSinifKaydetCompleted(Me, New ff_globalKartSinifKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_globalKartSinifSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_globalKartSinifSil(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsSilinecekSinif() As Byte, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' dsSilinecekSinif goes out base64-encoded as the first argument, followed by
            ' KartTipi, sNo, y, dil. The string result is whatever the server returns, with no
            ' parsing here.
            Dim results() As Object = Me.Invoke("ff_globalKartSinifSil", New Object() {dsSilinecekSinif, KartTipi, sNo, y, dil})
            ' An absent string element gives Nothing rather than an empty string, so comparing the
            ' result with "" does not cover every case.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_globalKartSinifSilAsync(ByVal dsSilinecekSinif() As Byte, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing user state, like the other short asynchronous overloads.
            Me.ff_globalKartSinifSilAsync(dsSilinecekSinif, KartTipi, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_globalKartSinifSilAsync(ByVal dsSilinecekSinif() As Byte, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' One delegate per operation also means subscribers to this event hear only about
            ' deletions, never about other calls on the same proxy.
            If (Me.ff_globalKartSinifSilOperationCompleted Is Nothing) Then
                Me.ff_globalKartSinifSilOperationCompleted = AddressOf Me.Onff_globalKartSinifSilOperationCompleted
            End If
            ' The byte array is encoded to base64 when the request is written, so it must not be
            ' changed until the call completes.
            Me.InvokeAsync("ff_globalKartSinifSil", New Object() {dsSilinecekSinif, KartTipi, sNo, y, dil}, Me.ff_globalKartSinifSilOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_globalKartSinifSilOperationCompleted(ByVal arg As Object)
            ' Skips event creation when nobody listens, so an unobserved failed deletion leaves no
            ' trace in this class.
            If (Not (Me.ff_globalKartSinifSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_globalKartSinifSilCompleted(Me, New ff_globalKartSinifSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sifreSifirla", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sifreSifirla(ByVal kullaniciid As Integer, ByVal sifreyiSifirlayanKullaniciGenelYetkili As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' kullaniciid is sent as an xs:int and the Boolean as xs:boolean text, "true" or
            ' "false", in that order. The server sees only these values and applies its own rules
            ' to them.
            Dim results() As Object = Me.Invoke("ff_sifreSifirla", New Object() {kullaniciid, sifreyiSifirlayanKullaniciGenelYetkili, sNo, y, dil})
            ' The result is returned exactly as received. Callers must interpret its content
            ' themselves, since nothing here turns it into an exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_sifreSifirlaAsync(ByVal kullaniciid As Integer, ByVal sifreyiSifirlayanKullaniciGenelYetkili As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Same five values as the blocking call, followed by a Nothing user state.
            Me.ff_sifreSifirlaAsync(kullaniciid, sifreyiSifirlayanKullaniciGenelYetkili, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_sifreSifirlaAsync(ByVal kullaniciid As Integer, ByVal sifreyiSifirlayanKullaniciGenelYetkili As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Created once, then reused by every later asynchronous call of this operation on the
            ' same instance.
            If (Me.ff_sifreSifirlaOperationCompleted Is Nothing) Then
                Me.ff_sifreSifirlaOperationCompleted = AddressOf Me.Onff_sifreSifirlaOperationCompleted
            End If
            ' Because the call returns immediately, a caller must not assume the server has acted
            ' until the completed event fires without an error.
            Me.InvokeAsync("ff_sifreSifirla", New Object() {kullaniciid, sifreyiSifirlayanKullaniciGenelYetkili, sNo, y, dil}, Me.ff_sifreSifirlaOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sifreSifirlaOperationCompleted(ByVal arg As Object)
            ' The completion is dropped entirely when no handler is subscribed, so fire-and-forget
            ' callers never learn whether the call succeeded.
            If (Not (Me.ff_sifreSifirlaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sifreSifirlaCompleted(Me, New ff_sifreSifirlaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_yeniAcilanCarilerRaporuOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_yeniAcilanCarilerRaporuOku(ByVal secim As Integer, ByVal baslangictarihi As String, ByVal bitistarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The two date values are plain strings passed through untouched. No parsing or
            ' culture conversion happens here, so their format must already be what the server
            ' expects.
            Dim results() As Object = Me.Invoke("ff_yeniAcilanCarilerRaporuOku", New Object() {secim, baslangictarihi, bitistarihi, sNo, y, dil})
            ' The report arrives as one base64 payload, so the whole response is held in memory
            ' before this cast returns.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_yeniAcilanCarilerRaporuOkuAsync(ByVal secim As Integer, ByVal baslangictarihi As String, ByVal bitistarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards all six values unchanged and adds a Nothing user state.
            Me.ff_yeniAcilanCarilerRaporuOkuAsync(secim, baslangictarihi, bitistarihi, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_yeniAcilanCarilerRaporuOkuAsync(ByVal secim As Integer, ByVal baslangictarihi As String, ByVal bitistarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The lazy assignment keeps the callback stable, which the library needs in order to
            ' route this operation's completion to one place.
            If (Me.ff_yeniAcilanCarilerRaporuOkuOperationCompleted Is Nothing) Then
                Me.ff_yeniAcilanCarilerRaporuOkuOperationCompleted = AddressOf Me.Onff_yeniAcilanCarilerRaporuOkuOperationCompleted
            End If
            ' secim goes first as an xs:int. Changing argument order here without the signature
            ' would break the server binding.
            Me.InvokeAsync("ff_yeniAcilanCarilerRaporuOku", New Object() {secim, baslangictarihi, bitistarihi, sNo, y, dil}, Me.ff_yeniAcilanCarilerRaporuOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_yeniAcilanCarilerRaporuOkuOperationCompleted(ByVal arg As Object)
            ' Without subscribers the downloaded report is discarded after the response is read.
            If (Not (Me.ff_yeniAcilanCarilerRaporuOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_yeniAcilanCarilerRaporuOkuCompleted(Me, New ff_yeniAcilanCarilerRaporuOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_topluCariKartDuzenle", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_topluCariKartDuzenle(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends only sNo, y and dil. Everything else the server uses for this operation has to
            ' come from those three values.
            Dim results() As Object = Me.Invoke("ff_topluCariKartDuzenle", New Object() {sNo, y, dil})
            ' Returns the raw bytes without interpreting them. Any decoding is left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_topluCariKartDuzenleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Supplies Nothing as the user state for callers that run one call at a time.
            Me.ff_topluCariKartDuzenleAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_topluCariKartDuzenleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The field stays Nothing until the first asynchronous call, so merely constructing
            ' the proxy costs no delegate.
            If (Me.ff_topluCariKartDuzenleOperationCompleted Is Nothing) Then
                Me.ff_topluCariKartDuzenleOperationCompleted = AddressOf Me.Onff_topluCariKartDuzenleOperationCompleted
            End If
            ' Same three arguments as the blocking call. The user state only travels locally with
            ' the call and is never sent to the server.
            Me.InvokeAsync("ff_topluCariKartDuzenle", New Object() {sNo, y, dil}, Me.ff_topluCariKartDuzenleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_topluCariKartDuzenleOperationCompleted(ByVal arg As Object)
            ' The result is dropped if no handler exists at completion time, even if one was
            ' attached when the call started and removed later.
            If (Not (Me.ff_topluCariKartDuzenleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_topluCariKartDuzenleCompleted(Me, New ff_topluCariKartDuzenleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullaniciYetkiliSirketVeModulleriOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullaniciYetkiliSirketVeModulleriOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Same argument shape as ff_topluCariKartDuzenle, but the SOAP action differs, so the
            ' two calls are told apart only by the operation name.
            Dim results() As Object = Me.Invoke("ff_kullaniciYetkiliSirketVeModulleriOku", New Object() {sNo, y, dil})
            ' The result may be Nothing for a nil response, which callers should tell apart from a
            ' zero-length array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciYetkiliSirketVeModulleriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Delegates to the full overload so that a single code path issues the request.
            Me.ff_kullaniciYetkiliSirketVeModulleriOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciYetkiliSirketVeModulleriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Reusing one delegate keeps every asynchronous call of this operation flowing through
            ' the single handler below.
            If (Me.ff_kullaniciYetkiliSirketVeModulleriOkuOperationCompleted Is Nothing) Then
                Me.ff_kullaniciYetkiliSirketVeModulleriOkuOperationCompleted = AddressOf Me.Onff_kullaniciYetkiliSirketVeModulleriOkuOperationCompleted
            End If
            ' The operation name string must equal the name Invoke looks up on this class, or the
            ' library cannot find the method metadata.
            Me.InvokeAsync("ff_kullaniciYetkiliSirketVeModulleriOku", New Object() {sNo, y, dil}, Me.ff_kullaniciYetkiliSirketVeModulleriOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullaniciYetkiliSirketVeModulleriOkuOperationCompleted(ByVal arg As Object)
            ' Raising only when subscribed avoids building event args that nobody would read.
            If (Not (Me.ff_kullaniciYetkiliSirketVeModulleriOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullaniciYetkiliSirketVeModulleriOkuCompleted(Me, New ff_kullaniciYetkiliSirketVeModulleriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_cezayirHesapTurleriOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_cezayirHesapTurleriOku(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Takes sirketid first and, unlike most calls here, no dil, so the array has exactly
            ' three elements.
            Dim results() As Object = Me.Invoke("ff_cezayirHesapTurleriOku", New Object() {sirketid, sNo, y})
            ' Cast from Object as in the other read operations; a non-byte result raises
            ' InvalidCastException.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_cezayirHesapTurleriOkuAsync(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer)
            ' Adds a Nothing user state to the three arguments.
            Me.ff_cezayirHesapTurleriOkuAsync(sirketid, sNo, y, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_cezayirHesapTurleriOkuAsync(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' Created on first use and kept for the life of this proxy instance.
            If (Me.ff_cezayirHesapTurleriOkuOperationCompleted Is Nothing) Then
                Me.ff_cezayirHesapTurleriOkuOperationCompleted = AddressOf Me.Onff_cezayirHesapTurleriOkuOperationCompleted
            End If
            ' sirketid, sNo, y in the same order as the blocking form.
            Me.InvokeAsync("ff_cezayirHesapTurleriOku", New Object() {sirketid, sNo, y}, Me.ff_cezayirHesapTurleriOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_cezayirHesapTurleriOkuOperationCompleted(ByVal arg As Object)
            ' An unobserved completion, failed or not, is discarded here.
            If (Not (Me.ff_cezayirHesapTurleriOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_cezayirHesapTurleriOkuCompleted(Me, New ff_cezayirHesapTurleriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_cezayirHesapTurleriKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_cezayirHesapTurleriKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsKart() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' dsKart is base64-encoded in the request, so the encoded text is about four thirds
            ' the byte count. For example, 300 bytes become 400 characters.
            Dim results() As Object = Me.Invoke("ff_cezayirHesapTurleriKaydet", New Object() {dsKart, sNo, y, dil})
            ' The string reply is passed back unchanged, and a nil reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_cezayirHesapTurleriKaydetAsync(ByVal dsKart() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as user state.
            Me.ff_cezayirHesapTurleriKaydetAsync(dsKart, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_cezayirHesapTurleriKaydetAsync(ByVal dsKart() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The same lazy set-once rule as the other operations applies to this save callback.
            If (Me.ff_cezayirHesapTurleriKaydetOperationCompleted Is Nothing) Then
                Me.ff_cezayirHesapTurleriKaydetOperationCompleted = AddressOf Me.Onff_cezayirHesapTurleriKaydetOperationCompleted
            End If
            ' The byte array must stay unchanged until the request has been written, because it is
            ' encoded when the request is sent.
            Me.InvokeAsync("ff_cezayirHesapTurleriKaydet", New Object() {dsKart, sNo, y, dil}, Me.ff_cezayirHesapTurleriKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_cezayirHesapTurleriKaydetOperationCompleted(ByVal arg As Object)
            ' Without a handler, a server error from this save is silently lost.
            If (Not (Me.ff_cezayirHesapTurleriKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_cezayirHesapTurleriKaydetCompleted(Me, New ff_cezayirHesapTurleriKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_yetkiGruplariniOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_yetkiGruplariniOku(ByVal sirketid As Integer, ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' modul is sent as plain text after sirketid. Neither value is checked here, so an
            ' empty or Nothing modul is sent as given.
            Dim results() As Object = Me.Invoke("ff_yetkiGruplariniOku", New Object() {sirketid, modul, sNo, y, dil})
            ' Returns the decoded bytes. Interpreting them is left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_yetkiGruplariniOkuAsync(ByVal sirketid As Integer, ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Supplies a Nothing user state so callers that never cancel need not pass one.
            Me.ff_yetkiGruplariniOkuAsync(sirketid, modul, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_yetkiGruplariniOkuAsync(ByVal sirketid As Integer, ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is assigned once and reused for every later asynchronous call.
            If (Me.ff_yetkiGruplariniOkuOperationCompleted Is Nothing) Then
                Me.ff_yetkiGruplariniOkuOperationCompleted = AddressOf Me.Onff_yetkiGruplariniOkuOperationCompleted
            End If
            ' Five arguments in the order the server operation declares them.
            Me.InvokeAsync("ff_yetkiGruplariniOku", New Object() {sirketid, modul, sNo, y, dil}, Me.ff_yetkiGruplariniOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_yetkiGruplariniOkuOperationCompleted(ByVal arg As Object)
            ' Completion is ignored when there are no subscribers.
            If (Not (Me.ff_yetkiGruplariniOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_yetkiGruplariniOkuCompleted(Me, New ff_yetkiGruplariniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_evrakSablonEkle", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_evrakSablonEkle(ByVal sirketid As Integer, ByVal evrakTuru As EvrakTurleri, ByVal duzeltilenSablonId As Integer, ByVal sablonIsmi As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsEvrakByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Eight arguments go out by position, with dsEvrakByte fifth at index 4. A 3-byte
            ' array becomes 4 base64 characters and 100 bytes become 136, since each started group
            ' of 3 bytes costs 4 characters. evrakTuru is written by its enum member name.
            Dim results() As Object = Me.Invoke("ff_evrakSablonEkle", New Object() {sirketid, evrakTuru, duzeltilenSablonId, sablonIsmi, dsEvrakByte, sNo, y, dil})
            ' The string reply comes back as sent, so callers must check its content themselves,
            ' since no failure is raised for it here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_evrakSablonEkleAsync(ByVal sirketid As Integer, ByVal evrakTuru As EvrakTurleri, ByVal duzeltilenSablonId As Integer, ByVal sablonIsmi As String, ByVal dsEvrakByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passes every argument through unchanged and adds a Nothing user state.
            Me.ff_evrakSablonEkleAsync(sirketid, evrakTuru, duzeltilenSablonId, sablonIsmi, dsEvrakByte, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_evrakSablonEkleAsync(ByVal sirketid As Integer, ByVal evrakTuru As EvrakTurleri, ByVal duzeltilenSablonId As Integer, ByVal sablonIsmi As String, ByVal dsEvrakByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazily creates the template callback, as the other operations do for their own
            ' fields.
            If (Me.ff_evrakSablonEkleOperationCompleted Is Nothing) Then
                Me.ff_evrakSablonEkleOperationCompleted = AddressOf Me.Onff_evrakSablonEkleOperationCompleted
            End If
            ' Same eight arguments in the same order as the blocking call, so both forms send
            ' identical requests.
            Me.InvokeAsync("ff_evrakSablonEkle", New Object() {sirketid, evrakTuru, duzeltilenSablonId, sablonIsmi, dsEvrakByte, sNo, y, dil}, Me.ff_evrakSablonEkleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_evrakSablonEkleOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the server's reply for this upload is never seen by any
            ' caller.
            If (Not (Me.ff_evrakSablonEkleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged, so handlers must
                ' check Error before reading the string result.
                RaiseEvent ff_evrakSablonEkleCompleted(Me, New ff_evrakSablonEkleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
