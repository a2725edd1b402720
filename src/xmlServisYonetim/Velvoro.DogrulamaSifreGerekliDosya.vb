' Wraps remote SOAP operations as methods on a SoapHttpClientProtocol subclass, and each operation
' is exposed three ways: a blocking call, an asynchronous call with optional caller state, and a
' completion event. The blocking path passes the operation name and an ordered argument array to
' Invoke, then casts the first result. The asynchronous path lazily stores one callback delegate
' per operation and passes it to InvokeAsync. That callback repackages the framework's
' InvokeCompletedEventArgs into an operation-specific argument object and raises the matching
' event. The only state the methods share is those per-operation delegate fields and the event
' backing fields.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ikiAdimliDogrulamaKoduKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ikiAdimliDogrulamaKoduKontrol(ByVal kullaniciid As Integer, ByVal code As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Invoke reads the SOAP settings from the SoapDocumentMethod attribute on the calling
            ' method, so the string must equal this method's name. The array is serialized by
            ' position into the wrapped request element, so its order must match the parameter
            ' list. A SOAP fault or transport failure surfaces here as an exception, not as a
            ' return value.
            Dim results() As Object = Me.Invoke("ff_ikiAdimliDogrulamaKoduKontrol", New Object() {kullaniciid, code, sNo, y, dil})
            ' With Wrapped style the response carries one return element, which lands at index 0.
            ' If the server sends that element empty, the cast yields Nothing rather than an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_ikiAdimliDogrulamaKoduKontrolAsync(ByVal kullaniciid As Integer, ByVal code As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState. Several calls of this operation can then be
            ' outstanding at once, but no token is left to tell their completions apart or to
            ' cancel one of them through CancelAsync.
            Me.ff_ikiAdimliDogrulamaKoduKontrolAsync(kullaniciid, code, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_ikiAdimliDogrulamaKoduKontrolAsync(ByVal kullaniciid As Integer, ByVal code As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call of this operation on
            ' this instance and reused afterwards, so every later call shares the same completion
            ' handler.
            If (Me.ff_ikiAdimliDogrulamaKoduKontrolOperationCompleted Is Nothing) Then
                ' Points the callback at the private handler below. Without this assignment,
                ' completions of this operation would never reach the event.
                Me.ff_ikiAdimliDogrulamaKoduKontrolOperationCompleted = AddressOf Me.Onff_ikiAdimliDogrulamaKoduKontrolOperationCompleted
            End If
            ' Returns at once while the request runs in the background. The handler is later
            ' posted through the SynchronizationContext the framework captured, which in a UI
            ' application is the UI thread. The base class rejects a non-null userState that a
            ' pending call is still using, so concurrent calls that carry state need distinct
            ' objects.
            Me.InvokeAsync("ff_ikiAdimliDogrulamaKoduKontrol", New Object() {kullaniciid, code, sNo, y, dil}, Me.ff_ikiAdimliDogrulamaKoduKontrolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data as Object because it is a SendOrPostCallback target. It is
        ''' wired only to this operation's InvokeAsync call, so the argument is an
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub Onff_ikiAdimliDogrulamaKoduKontrolOperationCompleted(ByVal arg As Object)
            ' Tests the event's implicit backing field. When nothing has subscribed, the result,
            ' any error and the cancellation flag are all discarded silently.
            If (Not (Me.ff_ikiAdimliDogrulamaKoduKontrolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied over unchanged. A fault
                ' therefore reaches subscribers through Error instead of being thrown, and
                ' UserState lets them match this completion to the call that started it.
                RaiseEvent ff_ikiAdimliDogrulamaKoduKontrolCompleted(Me, New ff_ikiAdimliDogrulamaKoduKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullaniciSifreDegistirBilgileriGuncelle", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullaniciSifreDegistirBilgileriGuncelle(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsSinif() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The byte array is marked base64Binary, so it travels as base64 text inside the
            ' request XML and grows by about a third: 300 bytes become 400 characters. Arguments
            ' go in the order dsSinif, sNo, y, dil.
            Dim results() As Object = Me.Invoke("ff_kullaniciSifreDegistirBilgileriGuncelle", New Object() {dsSinif, sNo, y, dil})
            ' Same single-result unwrapping as the other string operations; the serializer does no
            ' further checking of the reply text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciSifreDegistirBilgileriGuncelleAsync(ByVal dsSinif() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Convenience overload, so the completion event for this call reports a Nothing
            ' UserState.
            Me.ff_kullaniciSifreDegistirBilgileriGuncelleAsync(dsSinif, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciSifreDegistirBilgileriGuncelleAsync(ByVal dsSinif() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Each operation owns a separate delegate field, so wiring this one leaves the others
            ' untouched.
            If (Me.ff_kullaniciSifreDegistirBilgileriGuncelleOperationCompleted Is Nothing) Then
                Me.ff_kullaniciSifreDegistirBilgileriGuncelleOperationCompleted = AddressOf Me.Onff_kullaniciSifreDegistirBilgileriGuncelleOperationCompleted
            End If
            ' The array handed to InvokeAsync must stay in step with the synchronous call above;
            ' changing one signature means changing the other and the server contract together.
            Me.InvokeAsync("ff_kullaniciSifreDegistirBilgileriGuncelle", New Object() {dsSinif, sNo, y, dil}, Me.ff_kullaniciSifreDegistirBilgileriGuncelleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullaniciSifreDegistirBilgileriGuncelleOperationCompleted(ByVal arg As Object)
            ' No subscriber means the update result is lost, even though the server has already
            ' processed the request.
            If (Not (Me.ff_kullaniciSifreDegistirBilgileriGuncelleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation-specific argument object from the framework values, so
                ' subscribers read this operation's result through that type.
                RaiseEvent ff_kullaniciSifreDegistirBilgileriGuncelleCompleted(Me, New ff_kullaniciSifreDegistirBilgileriGuncelleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_sifreDegistir", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sifreDegistir(ByVal kullaniciid As Integer, ByVal eskiSifre As String, ByVal yeniSifre As String, ByVal sNo As String, ByVal y As Integer) As String
            ' The old and new password strings are placed in the body as ordinary parameters in
            ' the order kullaniciid, eskiSifre, yeniSifre, sNo, y. Unlike most operations here, no
            ' dil argument is sent.
            Dim results() As Object = Me.Invoke("ff_sifreDegistir", New Object() {kullaniciid, eskiSifre, yeniSifre, sNo, y})
            ' The reply is handed back as a plain string without inspection, so the caller decides
            ' what counts as success.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_sifreDegistirAsync(ByVal kullaniciid As Integer, ByVal eskiSifre As String, ByVal yeniSifre As String, ByVal sNo As String, ByVal y As Integer)
            ' Completion arrives through ff_sifreDegistirCompleted with a Nothing UserState.
            Me.ff_sifreDegistirAsync(kullaniciid, eskiSifre, yeniSifre, sNo, y, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_sifreDegistirAsync(ByVal kullaniciid As Integer, ByVal eskiSifre As String, ByVal yeniSifre As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' Same lazy delegate creation as the other operations, done once per instance for this
            ' operation.
            If (Me.ff_sifreDegistirOperationCompleted Is Nothing) Then
                Me.ff_sifreDegistirOperationCompleted = AddressOf Me.Onff_sifreDegistirOperationCompleted
            End If
            ' Argument order must match the synchronous method, because the serializer maps array
            ' positions to parameter names.
            Me.InvokeAsync("ff_sifreDegistir", New Object() {kullaniciid, eskiSifre, yeniSifre, sNo, y}, Me.ff_sifreDegistirOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sifreDegistirOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome of the password change is never reported back to
            ' the program.
            If (Not (Me.ff_sifreDegistirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sifreDegistirCompleted(Me, New ff_sifreDegistirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_sifreDegistirPersonel", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sifreDegistirPersonel(ByVal kartId As Integer, ByVal eskiSifre As String, ByVal yeniSifre As String, ByVal sNo As String, ByVal y As Integer) As String
            ' Same shape as ff_sifreDegistir, but the first value is serialized under the element
            ' name kartId. The two methods therefore cannot be swapped without the server
            ' receiving a different parameter name.
            Dim results() As Object = Me.Invoke("ff_sifreDegistirPersonel", New Object() {kartId, eskiSifre, yeniSifre, sNo, y})
            ' A missing return element gives Nothing here, as with every string operation in this
            ' class.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_sifreDegistirPersonelAsync(ByVal kartId As Integer, ByVal eskiSifre As String, ByVal yeniSifre As String, ByVal sNo As String, ByVal y As Integer)
            ' Forwards with no caller state, like the other short async overloads.
            Me.ff_sifreDegistirPersonelAsync(kartId, eskiSifre, yeniSifre, sNo, y, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_sifreDegistirPersonelAsync(ByVal kartId As Integer, ByVal eskiSifre As String, ByVal yeniSifre As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' Lazy creation again. The field stays set for the life of the instance.
            If (Me.ff_sifreDegistirPersonelOperationCompleted Is Nothing) Then
                Me.ff_sifreDegistirPersonelOperationCompleted = AddressOf Me.Onff_sifreDegistirPersonelOperationCompleted
            End If
            ' Five arguments in the same order as the synchronous call: kartId, eskiSifre,
            ' yeniSifre, sNo, y.
            Me.InvokeAsync("ff_sifreDegistirPersonel", New Object() {kartId, eskiSifre, yeniSifre, sNo, y}, Me.ff_sifreDegistirPersonelOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sifreDegistirPersonelOperationCompleted(ByVal arg As Object)
            ' Skips event construction entirely when nobody listens.
            If (Not (Me.ff_sifreDegistirPersonelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is populated rather than thrown, so subscribers must check it before
                ' reading the result.
                RaiseEvent ff_sifreDegistirPersonelCompleted(Me, New ff_sifreDegistirPersonelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_oturumNumarasiKontrolEt", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_oturumNumarasiKontrolEt(ByVal kullaniciId As Integer, ByVal sNo As String) As String
            ' Only two arguments are sent, kullaniciId then sNo; this operation takes neither y
            ' nor dil.
            Dim results() As Object = Me.Invoke("ff_oturumNumarasiKontrolEt", New Object() {kullaniciId, sNo})
            ' The string reply is returned as is, and the caller interprets it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_oturumNumarasiKontrolEtAsync(ByVal kullaniciId As Integer, ByVal sNo As String)
            ' Nothing is passed as userState, so concurrent checks cannot be told apart in the
            ' completion event.
            Me.ff_oturumNumarasiKontrolEtAsync(kullaniciId, sNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_oturumNumarasiKontrolEtAsync(ByVal kullaniciId As Integer, ByVal sNo As String, ByVal userState As Object)
            ' Delegate is created on first use and then reused for every later asynchronous check.
            If (Me.ff_oturumNumarasiKontrolEtOperationCompleted Is Nothing) Then
                Me.ff_oturumNumarasiKontrolEtOperationCompleted = AddressOf Me.Onff_oturumNumarasiKontrolEtOperationCompleted
            End If
            ' The request is queued and this method returns before the server answers.
            Me.InvokeAsync("ff_oturumNumarasiKontrolEt", New Object() {kullaniciId, sNo}, Me.ff_oturumNumarasiKontrolEtOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_oturumNumarasiKontrolEtOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when the event has no handlers.
            If (Not (Me.ff_oturumNumarasiKontrolEtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_oturumNumarasiKontrolEtCompleted(Me, New ff_oturumNumarasiKontrolEtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_kullaniciDogrulama", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullaniciDogrulama(ByVal uid As System.Guid, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The Guid is written in its standard XML string form, followed by dil and sNo in that
            ' order.
            Dim results() As Object = Me.Invoke("ff_kullaniciDogrulama", New Object() {uid, dil, sNo})
            ' The return element is declared base64Binary, so the serializer has already decoded
            ' it into bytes. An empty element gives Nothing, so callers should check before
            ' reading Length.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciDogrulamaAsync(ByVal uid As System.Guid, ByVal dil As String, ByVal sNo As String)
            ' Short overload that supplies no state object.
            Me.ff_kullaniciDogrulamaAsync(uid, dil, sNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciDogrulamaAsync(ByVal uid As System.Guid, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
            ' One shared callback per instance for this operation, built on the first call.
            If (Me.ff_kullaniciDogrulamaOperationCompleted Is Nothing) Then
                Me.ff_kullaniciDogrulamaOperationCompleted = AddressOf Me.Onff_kullaniciDogrulamaOperationCompleted
            End If
            ' The argument order uid, dil, sNo differs from the sNo-before-dil order most other
            ' operations use, so it must not be normalized without changing the server side too.
            Me.InvokeAsync("ff_kullaniciDogrulama", New Object() {uid, dil, sNo}, Me.ff_kullaniciDogrulamaOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullaniciDogrulamaOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the returned byte array is lost.
            If (Not (Me.ff_kullaniciDogrulamaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the raw object array; the operation-specific argument type
                ' is what exposes it as bytes.
                RaiseEvent ff_kullaniciDogrulamaCompleted(Me, New ff_kullaniciDogrulamaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_KullaniciDogrulamaPostasiYenidenGonder", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_KullaniciDogrulamaPostasiYenidenGonder(ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Sends a single user id with sNo, y and dil, in that order.
            Dim results() As Object = Me.Invoke("ff_KullaniciDogrulamaPostasiYenidenGonder", New Object() {kullaniciId, sNo, y, dil})
            ' Same string unwrapping as the other operations.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_KullaniciDogrulamaPostasiYenidenGonderAsync(ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' No caller state is attached to this request.
            Me.ff_KullaniciDogrulamaPostasiYenidenGonderAsync(kullaniciId, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_KullaniciDogrulamaPostasiYenidenGonderAsync(ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy delegate creation, reused afterwards.
            If (Me.ff_KullaniciDogrulamaPostasiYenidenGonderOperationCompleted Is Nothing) Then
                Me.ff_KullaniciDogrulamaPostasiYenidenGonderOperationCompleted = AddressOf Me.Onff_KullaniciDogrulamaPostasiYenidenGonderOperationCompleted
            End If
            ' Returns immediately; the outcome arrives only through the completion event.
            Me.InvokeAsync("ff_KullaniciDogrulamaPostasiYenidenGonder", New Object() {kullaniciId, sNo, y, dil}, Me.ff_KullaniciDogrulamaPostasiYenidenGonderOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_KullaniciDogrulamaPostasiYenidenGonderOperationCompleted(ByVal arg As Object)
            ' No handler means the send result is silently ignored.
            If (Not (Me.ff_KullaniciDogrulamaPostasiYenidenGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_KullaniciDogrulamaPostasiYenidenGonderCompleted(Me, New ff_KullaniciDogrulamaPostasiYenidenGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_KullaniciDogrulamaPostasiTopluGonder", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_KullaniciDogrulamaPostasiTopluGonder(ByVal kullaniciIdleri As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' kullaniciIdleri is a single string. Any list of ids must be packed into it by the
            ' caller in whatever form the server accepts, because this method does no joining or
            ' validation.
            Dim results() As Object = Me.Invoke("ff_KullaniciDogrulamaPostasiTopluGonder", New Object() {kullaniciIdleri, sNo, y, dil})
            ' One string comes back for the whole batch, not one per id.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_KullaniciDogrulamaPostasiTopluGonderAsync(ByVal kullaniciIdleri As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_KullaniciDogrulamaPostasiTopluGonderAsync(kullaniciIdleri, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_KullaniciDogrulamaPostasiTopluGonderAsync(ByVal kullaniciIdleri As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The same check-then-create pattern as every other operation.
            If (Me.ff_KullaniciDogrulamaPostasiTopluGonderOperationCompleted Is Nothing) Then
                Me.ff_KullaniciDogrulamaPostasiTopluGonderOperationCompleted = AddressOf Me.Onff_KullaniciDogrulamaPostasiTopluGonderOperationCompleted
            End If
            ' The packed id string is sent unchanged as the first element.
            Me.InvokeAsync("ff_KullaniciDogrulamaPostasiTopluGonder", New Object() {kullaniciIdleri, sNo, y, dil}, Me.ff_KullaniciDogrulamaPostasiTopluGonderOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_KullaniciDogrulamaPostasiTopluGonderOperationCompleted(ByVal arg As Object)
            ' Completion is dropped if nobody has subscribed.
            If (Not (Me.ff_KullaniciDogrulamaPostasiTopluGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_KullaniciDogrulamaPostasiTopluGonderCompleted(Me, New ff_KullaniciDogrulamaPostasiTopluGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_gerekliDosyaKaydet", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gerekliDosyaKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsDosyaImage() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The whole array is held in memory and base64-encoded into one request body, so
            ' request size grows with the data. For example, a 3 MB array becomes about 4 MB of
            ' text before the envelope is added.
            Dim results() As Object = Me.Invoke("ff_gerekliDosyaKaydet", New Object() {dsDosyaImage, sNo, y, dil})
            ' The string reply is returned without interpretation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaKaydetAsync(ByVal dsDosyaImage() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Short overload with no state object.
            Me.ff_gerekliDosyaKaydetAsync(dsDosyaImage, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaKaydetAsync(ByVal dsDosyaImage() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Delegate is built once, then reused for later saves on this instance.
            If (Me.ff_gerekliDosyaKaydetOperationCompleted Is Nothing) Then
                Me.ff_gerekliDosyaKaydetOperationCompleted = AddressOf Me.Onff_gerekliDosyaKaydetOperationCompleted
            End If
            ' The byte array is referenced by the argument array until serialization, so changing
            ' it before the request is sent could change what is uploaded.
            Me.InvokeAsync("ff_gerekliDosyaKaydet", New Object() {dsDosyaImage, sNo, y, dil}, Me.ff_gerekliDosyaKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gerekliDosyaKaydetOperationCompleted(ByVal arg As Object)
            ' With no handler, the save result never reaches the program.
            If (Not (Me.ff_gerekliDosyaKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gerekliDosyaKaydetCompleted(Me, New ff_gerekliDosyaKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_gerekliDosyaBilgisiOku", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gerekliDosyaBilgisiOku(ByVal dosyaadi As String, ByVal user As String, ByVal pwd As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Takes dosyaadi, user and pwd instead of the sNo, y, dil trio. All three travel as
            ' plain string parameters in the request body.
            Dim results() As Object = Me.Invoke("ff_gerekliDosyaBilgisiOku", New Object() {dosyaadi, user, pwd})
            ' The base64 reply is already decoded to bytes, and a missing element yields Nothing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaBilgisiOkuAsync(ByVal dosyaadi As String, ByVal user As String, ByVal pwd As String)
            ' Forwards with no caller state.
            Me.ff_gerekliDosyaBilgisiOkuAsync(dosyaadi, user, pwd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaBilgisiOkuAsync(ByVal dosyaadi As String, ByVal user As String, ByVal pwd As String, ByVal userState As Object)
            ' The same lazy delegate pattern as the other operations.
            If (Me.ff_gerekliDosyaBilgisiOkuOperationCompleted Is Nothing) Then
                Me.ff_gerekliDosyaBilgisiOkuOperationCompleted = AddressOf Me.Onff_gerekliDosyaBilgisiOkuOperationCompleted
            End If
            ' Argument order must remain dosyaadi, user, pwd to match the synchronous method.
            Me.InvokeAsync("ff_gerekliDosyaBilgisiOku", New Object() {dosyaadi, user, pwd}, Me.ff_gerekliDosyaBilgisiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gerekliDosyaBilgisiOkuOperationCompleted(ByVal arg As Object)
            ' Completion is discarded when the event has no subscribers.
            If (Not (Me.ff_gerekliDosyaBilgisiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gerekliDosyaBilgisiOkuCompleted(Me, New ff_gerekliDosyaBilgisiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_gerekliDosyaKaynakOlustur", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gerekliDosyaKaynakOlustur(ByVal gerekliDosyaGuid As System.Guid, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dosyaChunk() As Byte, ByVal user As String, ByVal pwd As String) As String
            ' Each call carries exactly the bytes passed in, tagged with gerekliDosyaGuid. Any
            ' splitting of larger data into chunks, and their ordering, is left to the caller.
            Dim results() As Object = Me.Invoke("ff_gerekliDosyaKaynakOlustur", New Object() {gerekliDosyaGuid, dosyaChunk, user, pwd})
            ' The reply string is returned unchanged for each chunk sent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaKaynakOlusturAsync(ByVal gerekliDosyaGuid As System.Guid, ByVal dosyaChunk() As Byte, ByVal user As String, ByVal pwd As String)
            ' No state object is attached, so completions for several chunks sent this way cannot
            ' be told apart.
            Me.ff_gerekliDosyaKaynakOlusturAsync(gerekliDosyaGuid, dosyaChunk, user, pwd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaKaynakOlusturAsync(ByVal gerekliDosyaGuid As System.Guid, ByVal dosyaChunk() As Byte, ByVal user As String, ByVal pwd As String, ByVal userState As Object)
            ' Lazy creation; all chunk uploads on this instance share one callback.
            If (Me.ff_gerekliDosyaKaynakOlusturOperationCompleted Is Nothing) Then
                Me.ff_gerekliDosyaKaynakOlusturOperationCompleted = AddressOf Me.Onff_gerekliDosyaKaynakOlusturOperationCompleted
            End If
            ' Passing a distinct userState per chunk lets the completion handler tell which chunk
            ' finished, since completions of separate requests are not guaranteed to arrive in
            ' send order.
            Me.InvokeAsync("ff_gerekliDosyaKaynakOlustur", New Object() {gerekliDosyaGuid, dosyaChunk, user, pwd}, Me.ff_gerekliDosyaKaynakOlusturOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gerekliDosyaKaynakOlusturOperationCompleted(ByVal arg As Object)
            ' A missing subscriber hides both success and failure of the chunk upload.
            If (Not (Me.ff_gerekliDosyaKaynakOlusturCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gerekliDosyaKaynakOlusturCompleted(Me, New ff_gerekliDosyaKaynakOlusturCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_gerekliDosyaVersiyonla", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gerekliDosyaVersiyonla(ByVal gerekliDosyaGuid As System.Guid, ByVal userid As Integer, ByVal user As String, ByVal pwd As String) As String
            ' Sends the Guid, the numeric userid, and the user and pwd strings, in that order.
            Dim results() As Object = Me.Invoke("ff_gerekliDosyaVersiyonla", New Object() {gerekliDosyaGuid, userid, user, pwd})
            ' Returns the server's string reply as is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaVersiyonlaAsync(ByVal gerekliDosyaGuid As System.Guid, ByVal userid As Integer, ByVal user As String, ByVal pwd As String)
            ' Forwards with a Nothing userState.
            Me.ff_gerekliDosyaVersiyonlaAsync(gerekliDosyaGuid, userid, user, pwd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaVersiyonlaAsync(ByVal gerekliDosyaGuid As System.Guid, ByVal userid As Integer, ByVal user As String, ByVal pwd As String, ByVal userState As Object)
            ' Delegate is created once per instance for this operation.
            If (Me.ff_gerekliDosyaVersiyonlaOperationCompleted Is Nothing) Then
                Me.ff_gerekliDosyaVersiyonlaOperationCompleted = AddressOf Me.Onff_gerekliDosyaVersiyonlaOperationCompleted
            End If
            ' The argument array mirrors the synchronous call exactly.
            Me.InvokeAsync("ff_gerekliDosyaVersiyonla", New Object() {gerekliDosyaGuid, userid, user, pwd}, Me.ff_gerekliDosyaVersiyonlaOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gerekliDosyaVersiyonlaOperationCompleted(ByVal arg As Object)
            ' No handler means the result is dropped.
            If (Not (Me.ff_gerekliDosyaVersiyonlaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gerekliDosyaVersiyonlaCompleted(Me, New ff_gerekliDosyaVersiyonlaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://api.portal.example/ff_gerekliDosyaIndir", RequestNamespace:="https://api.portal.example", ResponseNamespace:="https://api.portal.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gerekliDosyaIndir(ByVal dosyaAdi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The same sNo, y, dil trio as the upload operations follows dosyaAdi. The file
            ' content comes back base64-encoded and is decoded by the serializer.
            Dim results() As Object = Me.Invoke("ff_gerekliDosyaIndir", New Object() {dosyaAdi, sNo, y, dil})
            ' A missing return element gives Nothing rather than an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaIndirAsync(ByVal dosyaAdi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Short overload with no caller state.
            Me.ff_gerekliDosyaIndirAsync(dosyaAdi, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_gerekliDosyaIndirAsync(ByVal dosyaAdi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' One reusable callback per instance for downloads.
            If (Me.ff_gerekliDosyaIndirOperationCompleted Is Nothing) Then
                Me.ff_gerekliDosyaIndirOperationCompleted = AddressOf Me.Onff_gerekliDosyaIndirOperationCompleted
            End If
            ' Returns before any data arrives; the bytes are delivered only through the completion
            ' event.
            Me.InvokeAsync("ff_gerekliDosyaIndir", New Object() {dosyaAdi, sNo, y, dil}, Me.ff_gerekliDosyaIndirOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gerekliDosyaIndirOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the downloaded bytes are discarded.
            If (Not (Me.ff_gerekliDosyaIndirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along, so subscribers should check them before
                ' using the downloaded content.
                RaiseEvent ff_gerekliDosyaIndirCompleted(Me, New ff_gerekliDosyaIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
