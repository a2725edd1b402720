' Client-side proxy that calls SOAP operations on one web service endpoint through the
' SoapHttpClientProtocol base class, which serializes the arguments and deserializes the replies.
' Every operation follows the same path. A synchronous function packs its arguments into an object
' array and calls Invoke, which builds a wrapped, literal XML request from the method's
' SoapDocumentMethod attribute and returns the reply values as an array. An Async pair starts the
' same request through InvokeAsync and stores one callback delegate per operation on first use.
' That callback turns the base class's InvokeCompletedEventArgs into an event specific to the
' operation. Byte arrays travel as base64Binary elements, so binary payloads are exchanged as
' opaque bytes that callers encode and decode themselves.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an asynchronous ff_tmsBelgeDonemiTanimiSil call finishes. InvokeAsync posts it
        ''' through the synchronization context captured when the call started, so subscribers that
        ''' began the call on a UI thread are called back on that thread.
        ''' </summary>
        Private Sub Onff_tmsBelgeDonemiTanimiSilOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. Checking
            ' it first avoids building event args that nobody would receive; in that case the
            ' finished call's outcome is simply dropped.
            If (Not (Me.ff_tmsBelgeDonemiTanimiSilCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the callback state, so this
                ' cast holds. It carries the reply array, any exception from the request, the
                ' cancellation flag and the caller's userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array unchanged. A failure or
                ' cancellation arrives in the Error and Cancelled arguments instead of being
                ' thrown here, so handlers must check those before using the result.
                RaiseEvent ff_tmsBelgeDonemiTanimiSilCompleted(Me, New ff_tmsBelgeDonemiTanimiSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction header value and the namespace of the request and
        ''' response wrapper elements. With Wrapped style, each argument becomes a child element
        ''' named after its parameter, inside one element named after the operation. Literal use
        ''' means no SOAP-encoding type annotations are written.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeDonemleriniSirketKontrolListesiniOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeDonemleriniSirketKontrolListesiniOku(ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke looks up this method's metadata by the name string, so the string must match
            ' the function name exactly. Serialization is positional, so the array must list the
            ' arguments in signature order. The call blocks until the reply arrives.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeDonemleriniSirketKontrolListesiniOku", New Object() {donem, sNo, y, dil})
            ' Element 0 of the reply array holds the return value. The serializer has already
            ' decoded the base64Binary element into a byte array, so the cast only changes the
            ' static type.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Convenience overload without userState. Passing Nothing means CancelAsync(userState)
        ''' cannot single this call out later, and the completion args carry Nothing as UserState.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuAsync(ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuAsync(donem, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking. The method returns once the request is queued,
        ''' and the outcome arrives only through the matching Completed event.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuAsync(ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in a field. Later calls reuse
            ' that one instance instead of allocating a new delegate per request.
            If (Me.ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuOperationCompleted = AddressOf Me.Onff_tmsBelgeDonemleriniSirketKontrolListesiniOkuOperationCompleted
            End If
            ' The name and argument order must mirror the synchronous function, because
            ' InvokeAsync resolves the same method metadata by this string. The stored delegate is
            ' what the base class calls back when the reply or failure arrives.
            Me.InvokeAsync("ff_tmsBelgeDonemleriniSirketKontrolListesiniOku", New Object() {donem, sNo, y, dil}, Me.ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the ff_tmsBelgeDonemleriniSirketKontrolListesiniOku outcome to subscribers,
        ''' passing the byte-array reply through in the typed args.
        ''' </summary>
        Private Sub Onff_tmsBelgeDonemleriniSirketKontrolListesiniOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuCompleted(Me, New ff_tmsBelgeDonemleriniSirketKontrolListesiniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here a byte array is sent to the server. Its XmlElement attribute marks it as
        ''' base64Binary, so the serializer writes it as one base64 text element rather than one
        ''' element per byte.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeDonemleriniSirketKontrolListesiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeDonemleriniSirketKontrolListesiKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsListeByte() As Byte, ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As Integer
            ' dsListeByte leads the array because it is the first parameter. Reordering the
            ' signature without reordering this array would send values under the wrong element
            ' names and types.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeDonemleriniSirketKontrolListesiKaydet", New Object() {dsListeByte, donem, sNo, y, dil})
            ' The integer reply is boxed inside the object array, and CType unboxes it to return a
            ' plain Integer.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Passes every argument through unchanged and adds Nothing as userState, so both overloads
        ''' share one code path.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetAsync(ByVal dsListeByte() As Byte, ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetAsync(dsListeByte, donem, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetAsync(ByVal dsListeByte() As Byte, ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' A Nothing field means no asynchronous
            ' ff_tmsBelgeDonemleriniSirketKontrolListesiKaydet call has started yet on this proxy
            ' instance. After the first call, the delegate stays for the proxy's lifetime.
            If (Me.ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetOperationCompleted = AddressOf Me.Onff_tmsBelgeDonemleriniSirketKontrolListesiKaydetOperationCompleted
            End If
            ' Each call is a separate request, even with identical arguments. A non-Nothing
            ' userState tags the call so that a handler can match the completion event to the call
            ' that started it.
            Me.InvokeAsync("ff_tmsBelgeDonemleriniSirketKontrolListesiKaydet", New Object() {dsListeByte, donem, sNo, y, dil}, Me.ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the save operation's outcome: the Integer reply is in Results(0) of the args, or
        ''' the failure is in Error.
        ''' </summary>
        Private Sub Onff_tmsBelgeDonemleriniSirketKontrolListesiKaydetOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed request's Integer reply is discarded, and so is
            ' any error.
            If (Not (Me.ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetCompleted(Me, New ff_tmsBelgeDonemleriniSirketKontrolListesiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four arguments as ff_tmsBelgeDonemleriniSirketKontrolListesiniOku but is
        ''' a distinct SOAP action. The two requests differ on the wire only in their action URI and
        ''' wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeDonemleriniSirketKontrolleriniYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeDonemleriniSirketKontrolleriniYap(ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Uses the argument layout donem, sNo, y, dil. A fault returned by the server surfaces
            ' here as a SoapException thrown from Invoke, so the return below is skipped on
            ' failure.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeDonemleriniSirketKontrolleriniYap", New Object() {donem, sNo, y, dil})
            ' Returns the decoded bytes directly. The proxy applies no schema to the payload, so
            ' interpreting it is left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, so it cannot be cancelled individually.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolleriniYapAsync(ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_tmsBelgeDonemleriniSirketKontrolleriniYapAsync(donem, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolleriniYapAsync(ByVal donem As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy creation of the shared callback delegate, done once per proxy instance for this
            ' operation.
            If (Me.ff_tmsBelgeDonemleriniSirketKontrolleriniYapOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeDonemleriniSirketKontrolleriniYapOperationCompleted = AddressOf Me.Onff_tmsBelgeDonemleriniSirketKontrolleriniYapOperationCompleted
            End If
            ' The argument array matches the synchronous function's order, so both paths send
            ' identical XML for the same inputs.
            Me.InvokeAsync("ff_tmsBelgeDonemleriniSirketKontrolleriniYap", New Object() {donem, sNo, y, dil}, Me.ff_tmsBelgeDonemleriniSirketKontrolleriniYapOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeDonemleriniSirketKontrolleriniYapOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.ff_tmsBelgeDonemleriniSirketKontrolleriniYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base class args into the operation's own event args type so
                ' subscribers get a typed view of the byte-array reply.
                RaiseEvent ff_tmsBelgeDonemleriniSirketKontrolleriniYapCompleted(Me, New ff_tmsBelgeDonemleriniSirketKontrolleriniYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other byte-array senders, this action takes no donem argument. Its wrapper
        ''' element holds only dsListeByte, sNo, y and dil, and its reply is a plain string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAt", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAt(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsListeByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The four-element array must stay aligned with that shorter parameter list. Copying
            ' the five-element layout used by the save action would shift every value by one.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAt", New Object() {dsListeByte, sNo, y, dil})
            ' The string reply is returned exactly as the server sent it. Its content and format
            ' are decided by the service, not checked here.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtAsync(ByVal dsListeByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtAsync(dsListeByte, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtAsync(ByVal dsListeByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' First use stores the callback; later calls reuse it.
            If (Me.ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtOperationCompleted = AddressOf Me.Onff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtOperationCompleted
            End If
            ' The byte array and the other three values are queued in signature order; the request
            ' is written and sent after this method returns.
            Me.InvokeAsync("ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAt", New Object() {dsListeByte, sNo, y, dil}, Me.ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtOperationCompleted(ByVal arg As Object)
            ' No subscriber means the string reply and any error are dropped.
            If (Not (Me.ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the string reply through to handlers inside the typed args.
                RaiseEvent ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtCompleted(Me, New ff_tmsBelgeDonemleriniSirketKontrolleriniEpostaAtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument read that sends only sNo, y and dil. Like the other reads, it returns a
        ''' base64Binary payload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeArsivIcinTanimOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeArsivIcinTanimOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the shared trio goes into the array, so the wrapper element has exactly three
            ' children.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeArsivIcinTanimOku", New Object() {sNo, y, dil})
            ' Element 0 is the decoded byte array returned by the service.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_tmsBelgeArsivIcinTanimOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_tmsBelgeArsivIcinTanimOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeArsivIcinTanimOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy delegate creation, as for the other operations.
            If (Me.ff_tmsBelgeArsivIcinTanimOkuOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeArsivIcinTanimOkuOperationCompleted = AddressOf Me.Onff_tmsBelgeArsivIcinTanimOkuOperationCompleted
            End If
            ' Same three values and order as the synchronous call.
            Me.InvokeAsync("ff_tmsBelgeArsivIcinTanimOku", New Object() {sNo, y, dil}, Me.ff_tmsBelgeArsivIcinTanimOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeArsivIcinTanimOkuOperationCompleted(ByVal arg As Object)
            ' Skips the event when nothing is subscribed.
            If (Not (Me.ff_tmsBelgeArsivIcinTanimOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeArsivIcinTanimOkuCompleted(Me, New ff_tmsBelgeArsivIcinTanimOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another three-argument read. Its request differs from ff_tmsBelgeArsivIcinTanimOku only
        ''' in the action URI and wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_topluRaporSirketleriOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_topluRaporSirketleriOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks until the reply arrives or the Timeout inherited from the base class expires;
            ' a timeout surfaces as a WebException.
            Dim results() As Object = Me.Invoke("ff_topluRaporSirketleriOku", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_topluRaporSirketleriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_topluRaporSirketleriOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_topluRaporSirketleriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Creates the callback delegate once per proxy instance.
            If (Me.ff_topluRaporSirketleriOkuOperationCompleted Is Nothing) Then
                Me.ff_topluRaporSirketleriOkuOperationCompleted = AddressOf Me.Onff_topluRaporSirketleriOkuOperationCompleted
            End If
            ' Queues the request and returns immediately.
            Me.InvokeAsync("ff_topluRaporSirketleriOku", New Object() {sNo, y, dil}, Me.ff_topluRaporSirketleriOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_topluRaporSirketleriOkuOperationCompleted(ByVal arg As Object)
            ' The result is discarded when no handler is attached.
            If (Not (Me.ff_topluRaporSirketleriOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_topluRaporSirketleriOkuCompleted(Me, New ff_topluRaporSirketleriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The longest read: yil, sirketIdleri, belgeTipiId and ay come before the shared sNo, y,
        ''' dil trio. sirketIdleri travels as one string element rather than an array, so the caller
        ''' must encode any list inside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeArsiviOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeArsiviOku(ByVal yil As Integer, ByVal sirketIdleri As String, ByVal belgeTipiId As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Seven values in signature order, each written as a child element named after its
            ' parameter.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeArsiviOku", New Object() {yil, sirketIdleri, belgeTipiId, ay, sNo, y, dil})
            ' Returns the decoded bytes from element 0 of the reply.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_tmsBelgeArsiviOkuAsync(ByVal yil As Integer, ByVal sirketIdleri As String, ByVal belgeTipiId As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards all seven arguments with Nothing as userState.
            Me.ff_tmsBelgeArsiviOkuAsync(yil, sirketIdleri, belgeTipiId, ay, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeArsiviOkuAsync(ByVal yil As Integer, ByVal sirketIdleri As String, ByVal belgeTipiId As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy callback creation, shared by every asynchronous ff_tmsBelgeArsiviOku call on
            ' this instance.
            If (Me.ff_tmsBelgeArsiviOkuOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeArsiviOkuOperationCompleted = AddressOf Me.Onff_tmsBelgeArsiviOkuOperationCompleted
            End If
            ' The array matches the synchronous call exactly; a mismatch between the two would
            ' make the async path send different XML.
            Me.InvokeAsync("ff_tmsBelgeArsiviOku", New Object() {yil, sirketIdleri, belgeTipiId, ay, sNo, y, dil}, Me.ff_tmsBelgeArsiviOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeArsiviOkuOperationCompleted(ByVal arg As Object)
            ' Skips raising the event without subscribers.
            If (Not (Me.ff_tmsBelgeArsiviOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeArsiviOkuCompleted(Me, New ff_tmsBelgeArsiviOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' idler is a single string element. The proxy passes whatever identifier list it holds
        ''' through unparsed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeIndir", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeIndir(ByVal idler As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values in signature order: idler first, then the shared trio.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeIndir", New Object() {idler, sNo, y, dil})
            ' The payload comes back as bytes for the caller to decode.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_tmsBelgeIndirAsync(ByVal idler As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_tmsBelgeIndirAsync(idler, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeIndirAsync(ByVal idler As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' First asynchronous call stores the callback delegate.
            If (Me.ff_tmsBelgeIndirOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeIndirOperationCompleted = AddressOf Me.Onff_tmsBelgeIndirOperationCompleted
            End If
            ' Queues the request with the same argument layout as the synchronous call.
            Me.InvokeAsync("ff_tmsBelgeIndir", New Object() {idler, sNo, y, dil}, Me.ff_tmsBelgeIndirOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeIndirOperationCompleted(ByVal arg As Object)
            ' Drops the reply when no handler is attached.
            If (Not (Me.ff_tmsBelgeIndirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeIndirCompleted(Me, New ff_tmsBelgeIndirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends nine values. The base64Binary dsBelgeByte sits in the middle of the signature,
        ''' after aciklama and before sNo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeKaydet(ByVal sirketid As Integer, ByVal BelgeId As Integer, ByVal ay As Integer, ByVal kaydeden As Integer, ByVal aciklama As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsBelgeByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The positional array must mirror that order exactly: four integers, a string, the
            ' byte array, then sNo, y and dil.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeKaydet", New Object() {sirketid, BelgeId, ay, kaydeden, aciklama, dsBelgeByte, sNo, y, dil})
            ' The string reply is returned as received.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_tmsBelgeKaydetAsync(ByVal sirketid As Integer, ByVal BelgeId As Integer, ByVal ay As Integer, ByVal kaydeden As Integer, ByVal aciklama As String, ByVal dsBelgeByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards all nine arguments with Nothing as userState.
            Me.ff_tmsBelgeKaydetAsync(sirketid, BelgeId, ay, kaydeden, aciklama, dsBelgeByte, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeKaydetAsync(ByVal sirketid As Integer, ByVal BelgeId As Integer, ByVal ay As Integer, ByVal kaydeden As Integer, ByVal aciklama As String, ByVal dsBelgeByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy delegate creation for this operation.
            If (Me.ff_tmsBelgeKaydetOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeKaydetOperationCompleted = AddressOf Me.Onff_tmsBelgeKaydetOperationCompleted
            End If
            ' Same nine-value order as the synchronous function.
            Me.InvokeAsync("ff_tmsBelgeKaydet", New Object() {sirketid, BelgeId, ay, kaydeden, aciklama, dsBelgeByte, sNo, y, dil}, Me.ff_tmsBelgeKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeKaydetOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the reply and any error are discarded.
            If (Not (Me.ff_tmsBelgeKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeKaydetCompleted(Me, New ff_tmsBelgeKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one integer BelgeId plus the shared trio and returns a string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeSil(ByVal BelgeId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' BelgeId leads the array, matching the signature.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeSil", New Object() {BelgeId, sNo, y, dil})
            ' Returns the string as the server sent it.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_tmsBelgeSilAsync(ByVal BelgeId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_tmsBelgeSilAsync(BelgeId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeSilAsync(ByVal BelgeId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Creates the callback delegate on first use.
            If (Me.ff_tmsBelgeSilOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeSilOperationCompleted = AddressOf Me.Onff_tmsBelgeSilOperationCompleted
            End If
            ' Queues the request and returns without waiting.
            Me.InvokeAsync("ff_tmsBelgeSil", New Object() {BelgeId, sNo, y, dil}, Me.ff_tmsBelgeSilOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeSilOperationCompleted(ByVal arg As Object)
            ' Skips the event when there is no subscriber.
            If (Not (Me.ff_tmsBelgeSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeSilCompleted(Me, New ff_tmsBelgeSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument read returning bytes, with the same request shape as the other trio-only
        ''' reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_uyariServisleriCalismaBilgileriOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_uyariServisleriCalismaBilgileriOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Blocks until the reply arrives or the call throws.
            Dim results() As Object = Me.Invoke("ff_uyariServisleriCalismaBilgileriOku", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_uyariServisleriCalismaBilgileriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_uyariServisleriCalismaBilgileriOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_uyariServisleriCalismaBilgileriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy delegate creation.
            If (Me.ff_uyariServisleriCalismaBilgileriOkuOperationCompleted Is Nothing) Then
                Me.ff_uyariServisleriCalismaBilgileriOkuOperationCompleted = AddressOf Me.Onff_uyariServisleriCalismaBilgileriOkuOperationCompleted
            End If
            ' Same three-value layout as the synchronous call.
            Me.InvokeAsync("ff_uyariServisleriCalismaBilgileriOku", New Object() {sNo, y, dil}, Me.ff_uyariServisleriCalismaBilgileriOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_uyariServisleriCalismaBilgileriOkuOperationCompleted(ByVal arg As Object)
            ' Drops the reply when no handler is attached.
            If (Not (Me.ff_uyariServisleriCalismaBilgileriOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_uyariServisleriCalismaBilgileriOkuCompleted(Me, New ff_uyariServisleriCalismaBilgileriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an integer id and a Boolean durum, which the serializer writes as an xs:boolean
        ''' element, and returns a string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_uyariServisiDurumuUpdateEt", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_uyariServisiDurumuUpdateEt(ByVal id As Integer, ByVal durum As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' id and durum precede the shared trio, in signature order.
            Dim results() As Object = Me.Invoke("ff_uyariServisiDurumuUpdateEt", New Object() {id, durum, sNo, y, dil})
            ' The string reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_uyariServisiDurumuUpdateEtAsync(ByVal id As Integer, ByVal durum As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with Nothing as userState.
            Me.ff_uyariServisiDurumuUpdateEtAsync(id, durum, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_uyariServisiDurumuUpdateEtAsync(ByVal id As Integer, ByVal durum As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Stores the callback delegate on first use.
            If (Me.ff_uyariServisiDurumuUpdateEtOperationCompleted Is Nothing) Then
                Me.ff_uyariServisiDurumuUpdateEtOperationCompleted = AddressOf Me.Onff_uyariServisiDurumuUpdateEtOperationCompleted
            End If
            ' Queues the five values in the same order as the synchronous function.
            Me.InvokeAsync("ff_uyariServisiDurumuUpdateEt", New Object() {id, durum, sNo, y, dil}, Me.ff_uyariServisiDurumuUpdateEtOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_uyariServisiDurumuUpdateEtOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed.
            If (Not (Me.ff_uyariServisiDurumuUpdateEtCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_uyariServisiDurumuUpdateEtCompleted(Me, New ff_uyariServisiDurumuUpdateEtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean decoded from the reply's xs:boolean element. The request carries id
        ''' and the shared sNo, y, dil trio.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_uyariServisiCalismaDurumu", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_uyariServisiCalismaDurumu(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As Boolean
            ' Blocks the calling thread until the reply arrives. A server fault is thrown as a
            ' SoapException, and an expired Timeout is thrown as a WebException.
            Dim results() As Object = Me.Invoke("ff_uyariServisiCalismaDurumu", New Object() {id, sNo, y, dil})
            ' CType unboxes the Boolean stored in element 0 of the reply array.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
