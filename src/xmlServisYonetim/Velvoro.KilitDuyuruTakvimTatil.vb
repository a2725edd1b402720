' Exposes a set of remote SOAP operations as ordinary methods on a client proxy derived from
' SoapHttpClientProtocol. The operations exchange integers, strings, an enum value and
' base64-encoded byte arrays. Each synchronous method packs its arguments into an object array and
' hands it to Invoke, which sends a document/literal wrapped request, blocks for the reply and
' returns the deserialized return value as the first array element. The Async overloads use
' InvokeAsync instead, with a per-operation completion callback that is created on first use and
' then cached in a field. When a call finishes, the matching On...OperationCompleted method wraps
' the framework's InvokeCompletedEventArgs in an operation-specific args object and raises the
' Completed event, but only if a handler is attached.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback passed to InvokeAsync. It turns the untyped callback argument into
        ''' the typed ff_vukKilitOkuCompleted event.
        ''' </summary>
        Private Sub Onff_vukKilitOkuOperationCompleted(ByVal arg As Object)
            ' VB stores an event's handlers in a hidden field named after the event plus "Event".
            ' That field is Nothing when nobody has subscribed, and in that case the result, any
            ' error and the user state are all discarded without notice.
            If (Not (Me.ff_vukKilitOkuCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so a direct cast is
                ' enough. It carries the results array, the exception if the call failed, the
                ' cancellation flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are forwarded unchanged, so a handler must check Error and
                ' Cancelled before it relies on the results.
                RaiseEvent ff_vukKilitOkuCompleted(Me, New ff_vukKilitOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding. The request body is one element named after the
        ''' operation in the request namespace, with one child element per parameter, and the first
        ''' attribute argument becomes the SOAPAction header. The return value is declared
        ''' base64Binary, so the serializer decodes the response element's text into the returned
        ''' Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketKilitListesi", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketKilitListesi(ByVal secenekler As Integer, ByVal kapananSirketleriDahilEt As Boolean, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke finds this method by name through reflection and matches the array to its
            ' parameters by position, so the order here must match the signature. For example, a
            ' call with (3, False, s, 7) sends child elements holding 3, false, s and 7 in that
            ' order. The call blocks until the reply arrives and throws a SoapException if the
            ' server answers with a fault.
            Dim results() As Object = Me.Invoke("ff_sirketKilitListesi", New Object() {secenekler, kapananSirketleriDahilEt, sNo, y})
            ' Index 0 holds the single return value. If the response carries no value, results(0)
            ' is Nothing, and the cast then returns Nothing rather than an empty array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes no user state. The outcome is reported only through the
        ''' ff_sirketKilitListesiCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub ff_sirketKilitListesiAsync(ByVal secenekler As Integer, ByVal kapananSirketleriDahilEt As Boolean, ByVal sNo As String, ByVal y As Integer)
            Me.ff_sirketKilitListesiAsync(secenekler, kapananSirketleriDahilEt, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based asynchronous variant that returns at once. InvokeAsync reports completion
        ''' through the synchronization context that was current at this call, so in a forms
        ''' application the event is raised on the calling UI thread.
        ''' </summary>
        Public Overloads Sub ff_sirketKilitListesiAsync(ByVal secenekler As Integer, ByVal kapananSirketleriDahilEt As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' The delegate is built on the first async call only and is reused by every later call
            ' on this instance.
            If (Me.ff_sirketKilitListesiOperationCompleted Is Nothing) Then
                Me.ff_sirketKilitListesiOperationCompleted = AddressOf Me.Onff_sirketKilitListesiOperationCompleted
            End If
            ' userState comes back unchanged in the event args and identifies this call to
            ' CancelAsync. Give each concurrent call its own value so the handler can tell the
            ' replies apart.
            Me.InvokeAsync("ff_sirketKilitListesi", New Object() {secenekler, kapananSirketleriDahilEt, sNo, y}, Me.ff_sirketKilitListesiOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketKilitListesiOperationCompleted(ByVal arg As Object)
            ' The result is dropped here when no handler is attached, so subscribe to the
            ' Completed event before starting the async call.
            If (Not (Me.ff_sirketKilitListesiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketKilitListesiCompleted(Me, New ff_sirketKilitListesiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value is a plain string passed back as received, with no parsing on the
        ''' client. vukKilitTarihi is typed String rather than DateTime, so the client applies no
        ''' XML date conversion and sends the text exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketKilitle", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketKilitle(ByVal sirketid As Integer, ByVal vukKilitTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Five arguments in declaration order. Swapping sNo and dil here would still compile,
            ' because both are strings, but the values would be sent in each other's elements.
            Dim results() As Object = Me.Invoke("ff_sirketKilitle", New Object() {sirketid, vukKilitTarihi, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call with a Nothing user state. The outcome arrives through
        ''' ff_sirketKilitleCompleted.
        ''' </summary>
        Public Overloads Sub ff_sirketKilitleAsync(ByVal sirketid As Integer, ByVal vukKilitTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_sirketKilitleAsync(sirketid, vukKilitTarihi, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_sirketKilitleAsync(ByVal sirketid As Integer, ByVal vukKilitTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback is created lazily and kept, the same as for the other operations in
            ' this class.
            If (Me.ff_sirketKilitleOperationCompleted Is Nothing) Then
                Me.ff_sirketKilitleOperationCompleted = AddressOf Me.Onff_sirketKilitleOperationCompleted
            End If
            ' Returns before the server replies. Any exception is delivered later through the
            ' event args' Error property instead of being thrown here.
            Me.InvokeAsync("ff_sirketKilitle", New Object() {sirketid, vukKilitTarihi, sNo, y, dil}, Me.ff_sirketKilitleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketKilitleOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed call is lost as silently as a successful one.
            If (Not (Me.ff_sirketKilitleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketKilitleCompleted(Me, New ff_sirketKilitleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Integer array parameter is serialized as one wrapper element that holds one int
        ''' child per item, so ids {4, 9} become two children. vukKilidi travels as an XML boolean,
        ''' true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketleriKilitle", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketleriKilitle(ByVal sirketidleri() As Integer, ByVal vukKilitTarihi As String, ByVal vukKilidi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The whole Integer array takes one slot in the object array, not one slot per id.
            ' That single slot is what lets Invoke match it to the one array parameter, so the
            ' list must not be spread out here.
            Dim results() As Object = Me.Invoke("ff_sirketleriKilitle", New Object() {sirketidleri, vukKilitTarihi, vukKilidi, sNo, y, dil})
            ' The server's answer comes back as a string, and the same cast rule as the other
            ' string-returning calls applies.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_sirketleriKilitleAsync(ByVal sirketidleri() As Integer, ByVal vukKilitTarihi As String, ByVal vukKilidi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards to the full overload with Nothing as the user state.
            Me.ff_sirketleriKilitleAsync(sirketidleri, vukKilitTarihi, vukKilidi, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_sirketleriKilitleAsync(ByVal sirketidleri() As Integer, ByVal vukKilitTarihi As String, ByVal vukKilidi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_sirketleriKilitleOperationCompleted Is Nothing) Then
                ' Cached after the first use, so later calls skip building a delegate.
                Me.ff_sirketleriKilitleOperationCompleted = AddressOf Me.Onff_sirketleriKilitleOperationCompleted
            End If
            ' The argument order matches the synchronous method, with the array first and the user
            ' state passed separately.
            Me.InvokeAsync("ff_sirketleriKilitle", New Object() {sirketidleri, vukKilitTarihi, vukKilidi, sNo, y, dil}, Me.ff_sirketleriKilitleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketleriKilitleOperationCompleted(ByVal arg As Object)
            ' Check for subscribers before casting, so nothing is built when the event is unused.
            If (Not (Me.ff_sirketleriKilitleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketleriKilitleCompleted(Me, New ff_sirketleriKilitleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string comes first and the integer id second. The reply is base64 text that arrives
        ''' here already decoded into bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_duyuruOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_duyuruOku(ByVal modul As String, ByVal duyuruId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Example: a call with (m, 12, s, 7, d) puts 12 into the second child element.
            ' Argument order must follow the signature exactly.
            Dim results() As Object = Me.Invoke("ff_duyuruOku", New Object() {modul, duyuruId, sNo, y, dil})
            ' A reply with no value yields Nothing, so check the returned array before indexing
            ' into it.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Overload without a user state, so concurrent calls cannot be told apart in the handler.
        ''' </summary>
        Public Overloads Sub ff_duyuruOkuAsync(ByVal modul As String, ByVal duyuruId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_duyuruOkuAsync(modul, duyuruId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_duyuruOkuAsync(ByVal modul As String, ByVal duyuruId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_duyuruOkuOperationCompleted Is Nothing) Then
                ' The delegate is created once and is shared by all later ff_duyuruOkuAsync calls
                ' on this instance.
                Me.ff_duyuruOkuOperationCompleted = AddressOf Me.Onff_duyuruOkuOperationCompleted
            End If
            ' The call is queued through InvokeAsync and the result is reported by
            ' ff_duyuruOkuCompleted.
            Me.InvokeAsync("ff_duyuruOku", New Object() {modul, duyuruId, sNo, y, dil}, Me.ff_duyuruOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_duyuruOkuOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the decoded bytes are discarded.
            If (Not (Me.ff_duyuruOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_duyuruOkuCompleted(Me, New ff_duyuruOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six parameters, with two integers between the leading string and the trailing three.
        ''' Both integers are Integer, so a transposed pair still compiles and reaches the server
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_duyuruListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_duyuruListele(ByVal modul As String, ByVal sirketId As Integer, ByVal modulId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array order mirrors the parameter list: modul, sirketId, modulId, sNo, y, dil.
            Dim results() As Object = Me.Invoke("ff_duyuruListele", New Object() {modul, sirketId, modulId, sNo, y, dil})
            ' The base64 reply is decoded by the serializer. An empty reply element gives a
            ' zero-length array, while an absent one gives Nothing.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub ff_duyuruListeleAsync(ByVal modul As String, ByVal sirketId As Integer, ByVal modulId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_duyuruListeleAsync(modul, sirketId, modulId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_duyuruListeleAsync(ByVal modul As String, ByVal sirketId As Integer, ByVal modulId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_duyuruListeleOperationCompleted Is Nothing) Then
                ' Assigned only when the field is still Nothing, which keeps one delegate per
                ' instance.
                Me.ff_duyuruListeleOperationCompleted = AddressOf Me.Onff_duyuruListeleOperationCompleted
            End If
            ' Same six values in the same order as the synchronous call, followed by the cached
            ' callback.
            Me.InvokeAsync("ff_duyuruListele", New Object() {modul, sirketId, modulId, sNo, y, dil}, Me.ff_duyuruListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_duyuruListeleOperationCompleted(ByVal arg As Object)
            ' The typed event is raised only when it has subscribers.
            If (Not (Me.ff_duyuruListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_duyuruListeleCompleted(Me, New ff_duyuruListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' bytKayit is sent as base64 text, which grows the payload by a third: every 3 bytes
        ''' become 4 characters, so 300 bytes travel as 400 characters. The IslemTuru value is
        ''' written as an XML enumeration value, so client and service must agree on its serialized
        ''' names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_duyuruIslemYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_duyuruIslemYap(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The byte array takes one slot in the object array, and Invoke encodes it as a whole.
            Dim results() As Object = Me.Invoke("ff_duyuruIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil})
            ' A string reply, returned without interpretation.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_duyuruIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' No user state is passed, so the completed handler receives Nothing in UserState.
            Me.ff_duyuruIslemYapAsync(bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_duyuruIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_duyuruIslemYapOperationCompleted Is Nothing) Then
                ' The callback is built once and then cached for this operation.
                Me.ff_duyuruIslemYapOperationCompleted = AddressOf Me.Onff_duyuruIslemYapOperationCompleted
            End If
            ' The bytes are encoded when the request is sent, not at this call.
            Me.InvokeAsync("ff_duyuruIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil}, Me.ff_duyuruIslemYapOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_duyuruIslemYapOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when no handler listens.
            If (Not (Me.ff_duyuruIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_duyuruIslemYapCompleted(Me, New ff_duyuruIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two integer ids followed by the common trailing parameters, with a string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_duyuruOkundu", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_duyuruOkundu(ByVal kullaniciId As Integer, ByVal duyuruId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Argument order: kullaniciId, then duyuruId. Both are Integer, so passing them in the
            ' wrong order compiles and goes unnoticed.
            Dim results() As Object = Me.Invoke("ff_duyuruOkundu", New Object() {kullaniciId, duyuruId, sNo, y, dil})
            ' The reply string is returned as sent.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_duyuruOkunduAsync(ByVal kullaniciId As Integer, ByVal duyuruId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing user state.
            Me.ff_duyuruOkunduAsync(kullaniciId, duyuruId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_duyuruOkunduAsync(ByVal kullaniciId As Integer, ByVal duyuruId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_duyuruOkunduOperationCompleted Is Nothing) Then
                ' Lazy, one-time creation of the callback delegate.
                Me.ff_duyuruOkunduOperationCompleted = AddressOf Me.Onff_duyuruOkunduOperationCompleted
            End If
            ' Reports through ff_duyuruOkunduCompleted once the server replies or fails.
            Me.InvokeAsync("ff_duyuruOkundu", New Object() {kullaniciId, duyuruId, sNo, y, dil}, Me.ff_duyuruOkunduOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_duyuruOkunduOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler was attached before completion.
            If (Not (Me.ff_duyuruOkunduCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_duyuruOkunduCompleted(Me, New ff_duyuruOkunduCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as ff_duyuruOku: a string, an integer id, then the common parameters, with a
        ''' base64 reply decoded into bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_takvimOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_takvimOku(ByVal modul As String, ByVal takvimId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' takvimId sits in the second slot, matching the signature.
            Dim results() As Object = Me.Invoke("ff_takvimOku", New Object() {modul, takvimId, sNo, y, dil})
            ' Returns Nothing when the response holds no value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_takvimOkuAsync(ByVal modul As String, ByVal takvimId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Starts the call with no user state.
            Me.ff_takvimOkuAsync(modul, takvimId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_takvimOkuAsync(ByVal modul As String, ByVal takvimId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_takvimOkuOperationCompleted Is Nothing) Then
                ' The delegate is cached after the first async call.
                Me.ff_takvimOkuOperationCompleted = AddressOf Me.Onff_takvimOkuOperationCompleted
            End If
            ' The completion is posted back through the context captured by InvokeAsync.
            Me.InvokeAsync("ff_takvimOku", New Object() {modul, takvimId, sNo, y, dil}, Me.ff_takvimOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_takvimOkuOperationCompleted(ByVal arg As Object)
            ' Check for handlers, then wrap and raise.
            If (Not (Me.ff_takvimOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_takvimOkuCompleted(Me, New ff_takvimOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No id is sent, only modul and the common trailing parameters, and the reply comes back
        ''' as decoded bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_takvimListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_takvimListele(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values, in the same order as the signature.
            Dim results() As Object = Me.Invoke("ff_takvimListele", New Object() {modul, sNo, y, dil})
            ' The decoded byte array, or Nothing if the reply is empty of a value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_takvimListeleAsync(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_takvimListeleAsync(modul, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_takvimListeleAsync(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_takvimListeleOperationCompleted Is Nothing) Then
                ' Created once per instance.
                Me.ff_takvimListeleOperationCompleted = AddressOf Me.Onff_takvimListeleOperationCompleted
            End If
            ' The outcome arrives through ff_takvimListeleCompleted.
            Me.InvokeAsync("ff_takvimListele", New Object() {modul, sNo, y, dil}, Me.ff_takvimListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_takvimListeleOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers.
            If (Not (Me.ff_takvimListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_takvimListeleCompleted(Me, New ff_takvimListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract as ff_duyuruIslemYap: a byte payload sent as base64 plus an IslemTuru
        ''' value, with a string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_takvimIslemYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_takvimIslemYap(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The payload and the enum value fill the first two slots, followed by the common
            ' parameters.
            Dim results() As Object = Me.Invoke("ff_takvimIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil})
            ' The server's string is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_takvimIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passes no user state.
            Me.ff_takvimIslemYapAsync(bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_takvimIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_takvimIslemYapOperationCompleted Is Nothing) Then
                ' The callback is cached on first use.
                Me.ff_takvimIslemYapOperationCompleted = AddressOf Me.Onff_takvimIslemYapOperationCompleted
            End If
            ' Encoding and sending happen on the framework's asynchronous path.
            Me.InvokeAsync("ff_takvimIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil}, Me.ff_takvimIslemYapOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_takvimIslemYapOperationCompleted(ByVal arg As Object)
            ' The wrapped completion args are raised only for attached handlers.
            If (Not (Me.ff_takvimIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_takvimIslemYapCompleted(Me, New ff_takvimIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a byte payload without an IslemTuru value. dsTanim is base64-encoded on the wire,
        ''' so the request grows by a third over the raw size.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_takvimDuzenle", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_takvimDuzenle(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsTanim() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Four arguments, with the byte array occupying a single slot.
            Dim results() As Object = Me.Invoke("ff_takvimDuzenle", New Object() {dsTanim, sNo, y, dil})
            ' Returns the string reply as received.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_takvimDuzenleAsync(ByVal dsTanim() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Overload with a Nothing user state.
            Me.ff_takvimDuzenleAsync(dsTanim, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_takvimDuzenleAsync(ByVal dsTanim() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_takvimDuzenleOperationCompleted Is Nothing) Then
                ' The delegate is assigned once and reused afterwards.
                Me.ff_takvimDuzenleOperationCompleted = AddressOf Me.Onff_takvimDuzenleOperationCompleted
            End If
            ' Reports completion through ff_takvimDuzenleCompleted.
            Me.InvokeAsync("ff_takvimDuzenle", New Object() {dsTanim, sNo, y, dil}, Me.ff_takvimDuzenleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_takvimDuzenleOperationCompleted(ByVal arg As Object)
            ' Without handlers, the outcome is discarded.
            If (Not (Me.ff_takvimDuzenleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_takvimDuzenleCompleted(Me, New ff_takvimDuzenleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sirketIdleri is a single String here, unlike the Integer array of ff_sirketleriKilitle.
        ''' Any separator or list format inside it is passed through untouched and is left to caller
        ''' and server to agree on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketKullanicilariListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketKullanicilariListele(ByVal sirketIdleri As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The string travels as one element. The client neither splits nor validates it.
            Dim results() As Object = Me.Invoke("ff_sirketKullanicilariListele", New Object() {sirketIdleri, sNo, y, dil})
            ' The base64 reply decoded to bytes, or Nothing when absent.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_sirketKullanicilariListeleAsync(ByVal sirketIdleri As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Starts the call with no user state.
            Me.ff_sirketKullanicilariListeleAsync(sirketIdleri, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_sirketKullanicilariListeleAsync(ByVal sirketIdleri As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_sirketKullanicilariListeleOperationCompleted Is Nothing) Then
                ' Lazy one-time delegate creation.
                Me.ff_sirketKullanicilariListeleOperationCompleted = AddressOf Me.Onff_sirketKullanicilariListeleOperationCompleted
            End If
            ' The result comes back through ff_sirketKullanicilariListeleCompleted.
            Me.InvokeAsync("ff_sirketKullanicilariListele", New Object() {sirketIdleri, sNo, y, dil}, Me.ff_sirketKullanicilariListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketKullanicilariListeleOperationCompleted(ByVal arg As Object)
            ' The event is raised only when subscribed.
            If (Not (Me.ff_sirketKullanicilariListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketKullanicilariListeleCompleted(Me, New ff_sirketKullanicilariListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single integer id plus the common parameters and returns decoded bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_resmiTatilOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_resmiTatilOku(ByVal resmiTatilId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The id is in the first slot, ahead of sNo, y and dil.
            Dim results() As Object = Me.Invoke("ff_resmiTatilOku", New Object() {resmiTatilId, sNo, y, dil})
            ' Nothing when the reply carries no value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_resmiTatilOkuAsync(ByVal resmiTatilId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing user state.
            Me.ff_resmiTatilOkuAsync(resmiTatilId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_resmiTatilOkuAsync(ByVal resmiTatilId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_resmiTatilOkuOperationCompleted Is Nothing) Then
                ' Built once and cached.
                Me.ff_resmiTatilOkuOperationCompleted = AddressOf Me.Onff_resmiTatilOkuOperationCompleted
            End If
            ' Queued asynchronously, with completion reported through the event.
            Me.InvokeAsync("ff_resmiTatilOku", New Object() {resmiTatilId, sNo, y, dil}, Me.ff_resmiTatilOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_resmiTatilOkuOperationCompleted(ByVal arg As Object)
            ' Skipped silently without handlers.
            If (Not (Me.ff_resmiTatilOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_resmiTatilOkuCompleted(Me, New ff_resmiTatilOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the three common parameters and no selector, and returns decoded bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_resmiTatilListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_resmiTatilListele(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The shortest argument array in the class: sNo, y, dil.
            Dim results() As Object = Me.Invoke("ff_resmiTatilListele", New Object() {sNo, y, dil})
            ' The cast yields Nothing if the response has no value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_resmiTatilListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' No user state is passed.
            Me.ff_resmiTatilListeleAsync(sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_resmiTatilListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_resmiTatilListeleOperationCompleted Is Nothing) Then
                ' The callback is cached after its first creation.
                Me.ff_resmiTatilListeleOperationCompleted = AddressOf Me.Onff_resmiTatilListeleOperationCompleted
            End If
            ' The reply reaches callers only through ff_resmiTatilListeleCompleted.
            Me.InvokeAsync("ff_resmiTatilListele", New Object() {sNo, y, dil}, Me.ff_resmiTatilListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_resmiTatilListeleOperationCompleted(ByVal arg As Object)
            ' Dropped when no handler is attached.
            If (Not (Me.ff_resmiTatilListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_resmiTatilListeleCompleted(Me, New ff_resmiTatilListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same payload-and-enum contract as the other IslemYap methods. The byte array goes
        ''' out as base64 and a string comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_resmiTatilIslemYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_resmiTatilIslemYap(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The array order must match the signature: bytKayit, islemTuru, sNo, y, dil.
            Dim results() As Object = Me.Invoke("ff_resmiTatilIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil})
            ' The reply string is returned with no further processing, and it is Nothing when the
            ' response holds no value.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
