' Client-side SOAP proxy methods that send calls over HTTP to a remote web service. The operations
' list, read and write several kinds of records, save and download files, and read message texts.
' Most operations have a blocking function that packs its arguments into an object array, calls
' the inherited Invoke and casts the first result. Each operation also has a pair of Async
' overloads built on InvokeAsync, which use per-operation delegate fields filled on first use and
' a private completion handler that raises the matching Completed event. Record data travels as
' byte arrays encoded as base64 in the XML, and the write calls return a string from the service.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim

    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Shorter overload that forwards Nothing as the user state, so a Completed handler cannot
        ''' use UserState to tell apart several pending calls to this operation.
        ''' </summary>
        Public Overloads Sub ff_uyariServisiCalismaDurumuAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_uyariServisiCalismaDurumuAsync(id, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the request without blocking the caller; the outcome is delivered only through
        ''' the ff_uyariServisiCalismaDurumuCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub ff_uyariServisiCalismaDurumuAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in the field,
            ' so later calls reuse the same delegate instead of creating a new one each time.
            If (Me.ff_uyariServisiCalismaDurumuOperationCompleted Is Nothing) Then
                Me.ff_uyariServisiCalismaDurumuOperationCompleted = AddressOf Me.Onff_uyariServisiCalismaDurumuOperationCompleted
            End If
            ' InvokeAsync finds the operation's SOAP metadata by this name string, so it must
            ' match the service operation name exactly, and the array must follow the parameter
            ' order id, sNo, y, dil because values are bound by position; userState is handed back
            ' unchanged in the event args.
            Me.InvokeAsync("ff_uyariServisiCalismaDurumu", New Object() {id, sNo, y, dil}, Me.ff_uyariServisiCalismaDurumuOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once per finished call, whether it succeeded, failed or was cancelled; InvokeAsync
        ''' posts it through the synchronization context captured when the call started, so a call
        ''' begun on a UI thread completes on that thread.
        ''' </summary>
        Private Sub Onff_uyariServisiCalismaDurumuOperationCompleted(ByVal arg As Object)
            ' When nobody has subscribed, no event args are built and the response, including any
            ' error it carries, is dropped without notice.
            If (Not (Me.ff_uyariServisiCalismaDurumuCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs to this callback, so the
                ' direct cast holds for calls started by the methods above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' event args type, which subscribers read the response from.
                RaiseEvent ff_uyariServisiCalismaDurumuCompleted(Me, New ff_uyariServisiCalismaDurumuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Document/literal wrapped binding: the parameters are written as child elements of one
        ''' wrapper element named after the operation, in declared order, under the request
        ''' namespace given in the attribute, and the reply is read from a matching wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_naceKoduListele", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_naceKoduListele(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport error;
            ' sNo, y and dil must stay in this order to line up with the declared parameters.
            Dim results() As Object = Me.Invoke("ff_naceKoduListele", New Object() {sNo, y, dil})
            ' Element 0 of the results holds the return value, already decoded from base64 text to
            ' bytes; if the reply carries no value, the cast yields Nothing rather than throwing.
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Forwards with Nothing as the user state, so results from overlapping list requests reach
        ''' handlers without any tag to separate them.
        ''' </summary>
        Public Overloads Sub ff_naceKoduListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_naceKoduListeleAsync(sNo, y, dil, Nothing)
        End Sub

        Public Overloads Sub ff_naceKoduListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Same lazy caching as the other operations: the field stays Nothing until the first
            ' asynchronous list request assigns the handler below.
            If (Me.ff_naceKoduListeleOperationCompleted Is Nothing) Then
                Me.ff_naceKoduListeleOperationCompleted = AddressOf Me.Onff_naceKoduListeleOperationCompleted
            End If
            ' The array order sNo, y, dil must match ff_naceKoduListele, because InvokeAsync
            ' serializes it against that method's parameter metadata.
            Me.InvokeAsync("ff_naceKoduListele", New Object() {sNo, y, dil}, Me.ff_naceKoduListeleOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Builds ff_naceKoduListeleCompletedEventArgs only when a handler is attached; otherwise
        ''' the downloaded bytes are discarded.
        ''' </summary>
        Private Sub Onff_naceKoduListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_naceKoduListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_naceKoduListeleCompleted(Me, New ff_naceKoduListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reads one record selected by naceKoduId and uses the same wrapped literal mapping and
        ''' namespaces as the list call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_naceKoduOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_naceKoduOku(ByVal naceKoduId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' naceKoduId goes first in the array to match the declared parameter order; the
            ' returned bytes are passed through without any interpretation by this proxy.
            Dim results() As Object = Me.Invoke("ff_naceKoduOku", New Object() {naceKoduId, sNo, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_naceKoduOkuAsync(ByVal naceKoduId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_naceKoduOkuAsync(naceKoduId, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Asynchronous form of the single-record read, where userState is the only way to link a
        ''' completion back to the naceKoduId that was requested.
        ''' </summary>
        Public Overloads Sub ff_naceKoduOkuAsync(ByVal naceKoduId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_naceKoduOkuOperationCompleted Is Nothing) Then
                Me.ff_naceKoduOkuOperationCompleted = AddressOf Me.Onff_naceKoduOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_naceKoduOku", New Object() {naceKoduId, sNo, y, dil}, Me.ff_naceKoduOkuOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises ff_naceKoduOkuCompleted with the raw results array, so handlers receive the same
        ''' byte payload the blocking call would return.
        ''' </summary>
        Private Sub Onff_naceKoduOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_naceKoduOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_naceKoduOkuCompleted(Me, New ff_naceKoduOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Write operation: bytKayit is sent as base64 text and islemTuru as the XML name of its
        ''' enumeration member, so both sides must agree on those member names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_naceKoduIslemYap", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_naceKoduIslemYap(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The five values are serialized in this order, so islemTuru must stay second, after
            ' bytKayit.
            Dim results() As Object = Me.Invoke("ff_naceKoduIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil})
            ' The service's string reply is returned as is; this proxy does not check it for
            ' success or failure.
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ff_naceKoduIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_naceKoduIslemYapAsync(bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Same argument layout as ff_naceKoduIslemYap, so the record bytes and operation type
        ''' travel identically on the asynchronous path.
        ''' </summary>
        Public Overloads Sub ff_naceKoduIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_naceKoduIslemYapOperationCompleted Is Nothing) Then
                Me.ff_naceKoduIslemYapOperationCompleted = AddressOf Me.Onff_naceKoduIslemYapOperationCompleted
            End If
            Me.InvokeAsync("ff_naceKoduIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil}, Me.ff_naceKoduIslemYapOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Delivers the string reply through ff_naceKoduIslemYapCompleted, or the error, if the
        ''' write failed on the wire.
        ''' </summary>
        Private Sub Onff_naceKoduIslemYapOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_naceKoduIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_naceKoduIslemYapCompleted(Me, New ff_naceKoduIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reads the record tied to sirketId and returns it as a byte array decoded from base64.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_musavirBilgileriniOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_musavirBilgileriniOku(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sirketId leads the argument array, followed by the same sNo, y, dil values the other
            ' reads send.
            Dim results() As Object = Me.Invoke("ff_musavirBilgileriniOku", New Object() {sirketId, sNo, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_musavirBilgileriniOkuAsync(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_musavirBilgileriniOkuAsync(sirketId, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking variant of the read keyed by sirketId, with the delegate field set up once
        ''' and reused.
        ''' </summary>
        Public Overloads Sub ff_musavirBilgileriniOkuAsync(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_musavirBilgileriniOkuOperationCompleted Is Nothing) Then
                Me.ff_musavirBilgileriniOkuOperationCompleted = AddressOf Me.Onff_musavirBilgileriniOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_musavirBilgileriniOku", New Object() {sirketId, sNo, y, dil}, Me.ff_musavirBilgileriniOkuOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Passes the read result to ff_musavirBilgileriniOkuCompleted subscribers, or drops it
        ''' when none are attached.
        ''' </summary>
        Private Sub Onff_musavirBilgileriniOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_musavirBilgileriniOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_musavirBilgileriniOkuCompleted(Me, New ff_musavirBilgileriniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the other write calls, this one takes only the record bytes and the operation
        ''' type, so the request body carries no sNo, y or dil elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_musavirIslemYap", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_musavirIslemYap(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru) As String
            ' Two-element array: bytKayit then islemTuru, in the order the wrapper element
            ' expects.
            Dim results() As Object = Me.Invoke("ff_musavirIslemYap", New Object() {bytKayit, islemTuru})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ff_musavirIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru)
            ' Forwards with Nothing as the user state to the three-argument overload.
            Me.ff_musavirIslemYapAsync(bytKayit, islemTuru, Nothing)
        End Sub

        Public Overloads Sub ff_musavirIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal userState As Object)
            If (Me.ff_musavirIslemYapOperationCompleted Is Nothing) Then
                Me.ff_musavirIslemYapOperationCompleted = AddressOf Me.Onff_musavirIslemYapOperationCompleted
            End If
            ' Sends the same two values as the blocking call, so both paths build identical
            ' request bodies.
            Me.InvokeAsync("ff_musavirIslemYap", New Object() {bytKayit, islemTuru}, Me.ff_musavirIslemYapOperationCompleted, userState)
        End Sub

        Private Sub Onff_musavirIslemYapOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_musavirIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_musavirIslemYapCompleted(Me, New ff_musavirIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' List call filtered by two identifiers, sirketId and kullaniciId, which must stay in this
        ''' order because values are bound by position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_maliMuhurListele", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_maliMuhurListele(ByVal sirketId As Integer, ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values serialized in declared order; if sirketId and kullaniciId were swapped,
            ' both are integers, so the request would still be sent but with the filters
            ' exchanged.
            Dim results() As Object = Me.Invoke("ff_maliMuhurListele", New Object() {sirketId, kullaniciId, sNo, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_maliMuhurListeleAsync(ByVal sirketId As Integer, ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_maliMuhurListeleAsync(sirketId, kullaniciId, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Asynchronous list keyed by the same two identifiers; use userState to match a completion
        ''' to its sirketId and kullaniciId pair.
        ''' </summary>
        Public Overloads Sub ff_maliMuhurListeleAsync(ByVal sirketId As Integer, ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_maliMuhurListeleOperationCompleted Is Nothing) Then
                Me.ff_maliMuhurListeleOperationCompleted = AddressOf Me.Onff_maliMuhurListeleOperationCompleted
            End If
            Me.InvokeAsync("ff_maliMuhurListele", New Object() {sirketId, kullaniciId, sNo, y, dil}, Me.ff_maliMuhurListeleOperationCompleted, userState)
        End Sub

        Private Sub Onff_maliMuhurListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_maliMuhurListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_maliMuhurListeleCompleted(Me, New ff_maliMuhurListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reads one record selected by kartId, returning a base64-decoded byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_maliMuhurBilgileriniOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_maliMuhurBilgileriniOku(ByVal kartId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' kartId is first, then sNo, y, dil, matching the parameter list.
            Dim results() As Object = Me.Invoke("ff_maliMuhurBilgileriniOku", New Object() {kartId, sNo, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_maliMuhurBilgileriniOkuAsync(ByVal kartId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_maliMuhurBilgileriniOkuAsync(kartId, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking read keyed by kartId, sharing the lazy delegate pattern of the other
        ''' operations.
        ''' </summary>
        Public Overloads Sub ff_maliMuhurBilgileriniOkuAsync(ByVal kartId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_maliMuhurBilgileriniOkuOperationCompleted Is Nothing) Then
                Me.ff_maliMuhurBilgileriniOkuOperationCompleted = AddressOf Me.Onff_maliMuhurBilgileriniOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_maliMuhurBilgileriniOku", New Object() {kartId, sNo, y, dil}, Me.ff_maliMuhurBilgileriniOkuOperationCompleted, userState)
        End Sub

        Private Sub Onff_maliMuhurBilgileriniOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_maliMuhurBilgileriniOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_maliMuhurBilgileriniOkuCompleted(Me, New ff_maliMuhurBilgileriniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Write call with the same argument shape as ff_naceKoduIslemYap: record bytes, enum
        ''' operation type, then sNo, y, dil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_maliMuhurIslemYap", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_maliMuhurIslemYap(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Returns the first result as the service's string reply, unchecked.
            Dim results() As Object = Me.Invoke("ff_maliMuhurIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ff_maliMuhurIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_maliMuhurIslemYapAsync(bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' The asynchronous form sends the same five values; handlers get the string reply from
        ''' ff_maliMuhurIslemYapCompleted.
        ''' </summary>
        Public Overloads Sub ff_maliMuhurIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_maliMuhurIslemYapOperationCompleted Is Nothing) Then
                Me.ff_maliMuhurIslemYapOperationCompleted = AddressOf Me.Onff_maliMuhurIslemYapOperationCompleted
            End If
            Me.InvokeAsync("ff_maliMuhurIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil}, Me.ff_maliMuhurIslemYapOperationCompleted, userState)
        End Sub

        Private Sub Onff_maliMuhurIslemYapOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_maliMuhurIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_maliMuhurIslemYapCompleted(Me, New ff_maliMuhurIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Uploads a whole file in one request: image is held in memory and sent as base64 text, so
        ''' about four characters are sent per three bytes; for example, a 3,000,000 byte file
        ''' becomes about 4,000,000 characters of request text before any other elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_kaynakDosyaKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_kaynakDosyaKaydet(ByVal dosyaAdi As String, ByVal tip As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal image() As Byte, ByVal indirilecekDizin As String, ByVal zipliDosyaMi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Eight values in order: dosyaAdi, tip, image, indirilecekDizin, zipliDosyaMi, sNo, y,
            ' dil; tip is sent as an unsigned byte and zipliDosyaMi as an XML boolean.
            Dim results() As Object = Me.Invoke("ff_kaynakDosyaKaydet", New Object() {dosyaAdi, tip, image, indirilecekDizin, zipliDosyaMi, sNo, y, dil})
            ' The string reply from the save is returned unparsed.
            Return CType(results(0), String)
        End Function

        Public Overloads Sub ff_kaynakDosyaKaydetAsync(ByVal dosyaAdi As String, ByVal tip As Byte, ByVal image() As Byte, ByVal indirilecekDizin As String, ByVal zipliDosyaMi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kaynakDosyaKaydetAsync(dosyaAdi, tip, image, indirilecekDizin, zipliDosyaMi, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking upload; the caller's byte array is referenced by the argument array until
        ''' the request is serialized, so it should not be changed while the call is pending.
        ''' </summary>
        Public Overloads Sub ff_kaynakDosyaKaydetAsync(ByVal dosyaAdi As String, ByVal tip As Byte, ByVal image() As Byte, ByVal indirilecekDizin As String, ByVal zipliDosyaMi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_kaynakDosyaKaydetOperationCompleted Is Nothing) Then
                Me.ff_kaynakDosyaKaydetOperationCompleted = AddressOf Me.Onff_kaynakDosyaKaydetOperationCompleted
            End If
            Me.InvokeAsync("ff_kaynakDosyaKaydet", New Object() {dosyaAdi, tip, image, indirilecekDizin, zipliDosyaMi, sNo, y, dil}, Me.ff_kaynakDosyaKaydetOperationCompleted, userState)
        End Sub

        Private Sub Onff_kaynakDosyaKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_kaynakDosyaKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kaynakDosyaKaydetCompleted(Me, New ff_kaynakDosyaKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Downloads file content selected by dosyaTipi and returns the bytes decoded from the
        ''' base64 reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_kaynakDosyaIndir", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_kaynakDosyaIndir(ByVal dosyaTipi As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' dosyaTipi goes first as an unsigned byte, followed by sNo, y, dil.
            Dim results() As Object = Me.Invoke("ff_kaynakDosyaIndir", New Object() {dosyaTipi, sNo, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_kaynakDosyaIndirAsync(ByVal dosyaTipi As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kaynakDosyaIndirAsync(dosyaTipi, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Asynchronous download; the whole file arrives in memory before
        ''' ff_kaynakDosyaIndirCompleted is raised.
        ''' </summary>
        Public Overloads Sub ff_kaynakDosyaIndirAsync(ByVal dosyaTipi As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_kaynakDosyaIndirOperationCompleted Is Nothing) Then
                Me.ff_kaynakDosyaIndirOperationCompleted = AddressOf Me.Onff_kaynakDosyaIndirOperationCompleted
            End If
            Me.InvokeAsync("ff_kaynakDosyaIndir", New Object() {dosyaTipi, sNo, y, dil}, Me.ff_kaynakDosyaIndirOperationCompleted, userState)
        End Sub

        Private Sub Onff_kaynakDosyaIndirOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_kaynakDosyaIndirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kaynakDosyaIndirCompleted(Me, New ff_kaynakDosyaIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This operation identifies the caller with user, userid and pwd instead of sNo, and all
        ''' six values are placed in the request body in the declared order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_modulMesajlariOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_modulMesajlariOku(ByVal modulAdi As String, ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order is modulAdi, user, userid, pwd, y, dil; user and pwd are both strings, so
            ' swapping them would still build a request.
            Dim results() As Object = Me.Invoke("ff_modulMesajlariOku", New Object() {modulAdi, user, userid, pwd, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_modulMesajlariOkuAsync(ByVal modulAdi As String, ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_modulMesajlariOkuAsync(modulAdi, user, userid, pwd, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking form with the same six values; the completion handler reports the decoded
        ''' byte array or the error.
        ''' </summary>
        Public Overloads Sub ff_modulMesajlariOkuAsync(ByVal modulAdi As String, ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_modulMesajlariOkuOperationCompleted Is Nothing) Then
                Me.ff_modulMesajlariOkuOperationCompleted = AddressOf Me.Onff_modulMesajlariOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_modulMesajlariOku", New Object() {modulAdi, user, userid, pwd, y, dil}, Me.ff_modulMesajlariOkuOperationCompleted, userState)
        End Sub

        Private Sub Onff_modulMesajlariOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_modulMesajlariOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_modulMesajlariOkuCompleted(Me, New ff_modulMesajlariOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Lists message texts with only sNo, y and dil as inputs, returning one byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_ceviriMesajlariListele", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_ceviriMesajlariListele(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ff_ceviriMesajlariListele", New Object() {sNo, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_ceviriMesajlariListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_ceviriMesajlariListeleAsync(sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Asynchronous list of message texts; the delegate field is filled on first use and reused
        ''' after that.
        ''' </summary>
        Public Overloads Sub ff_ceviriMesajlariListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_ceviriMesajlariListeleOperationCompleted Is Nothing) Then
                Me.ff_ceviriMesajlariListeleOperationCompleted = AddressOf Me.Onff_ceviriMesajlariListeleOperationCompleted
            End If
            Me.InvokeAsync("ff_ceviriMesajlariListele", New Object() {sNo, y, dil}, Me.ff_ceviriMesajlariListeleOperationCompleted, userState)
        End Sub

        Private Sub Onff_ceviriMesajlariListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_ceviriMesajlariListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ceviriMesajlariListeleCompleted(Me, New ff_ceviriMesajlariListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Reads one message by mesajId, with tip sent as an unsigned byte to select among variants
        ''' of that message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_ceviriMesajiOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_ceviriMesajiOku(ByVal mesajId As Integer, ByVal tip As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' mesajId, then tip, then sNo, y, dil, matching the declared parameter order.
            Dim results() As Object = Me.Invoke("ff_ceviriMesajiOku", New Object() {mesajId, tip, sNo, y, dil})
            Return CType(results(0), Byte())
        End Function

        Public Overloads Sub ff_ceviriMesajiOkuAsync(ByVal mesajId As Integer, ByVal tip As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_ceviriMesajiOkuAsync(mesajId, tip, sNo, y, dil, Nothing)
        End Sub

        ''' <summary>
        ''' Non-blocking read of a single message; the caller tags requests with userState when
        ''' several are pending.
        ''' </summary>
        Public Overloads Sub ff_ceviriMesajiOkuAsync(ByVal mesajId As Integer, ByVal tip As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_ceviriMesajiOkuOperationCompleted Is Nothing) Then
                Me.ff_ceviriMesajiOkuOperationCompleted = AddressOf Me.Onff_ceviriMesajiOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_ceviriMesajiOku", New Object() {mesajId, tip, sNo, y, dil}, Me.ff_ceviriMesajiOkuOperationCompleted, userState)
        End Sub

        Private Sub Onff_ceviriMesajiOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_ceviriMesajiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ceviriMesajiOkuCompleted(Me, New ff_ceviriMesajiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Saves a message record sent as base64 bytes; unlike the other write calls, no operation
        ''' type is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_ceviriMesajiKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_ceviriMesajiKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Four values in order: bytKayit, sNo, y, dil; the first result is returned as the
            ' service's string reply.
            Dim results() As Object = Me.Invoke("ff_ceviriMesajiKaydet", New Object() {bytKayit, sNo, y, dil})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as the user state to the overload that also takes userState.
        ''' </summary>
        Public Overloads Sub ff_ceviriMesajiKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_ceviriMesajiKaydetAsync(bytKayit, sNo, y, dil, Nothing)
        End Sub

    End Class

End Namespace
