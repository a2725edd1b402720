' Client proxy methods that call operations of a SOAP web service over HTTP, each exposed as a
' blocking function plus a pair of asynchronous overloads. The blocking form passes its arguments,
' in signature order, to the inherited Invoke and casts element 0 of the returned array to the
' declared result type, which is a byte array, a String or a DataSet. The asynchronous forms
' create a completion delegate for each operation on first use and keep it in a field. They hand
' the same argument array to InvokeAsync, and when the call ends that delegate wraps the
' framework's InvokeCompletedEventArgs in an operation-specific argument object and raises the
' matching Completed event. Every operation shown ends with the same trailing sNo, y and dil
' values, which are passed through unchanged.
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
        
        ''' <summary>
        ''' Forwards to the eight-argument overload with userState set to Nothing. The completion
        ''' event then carries a null UserState, so two overlapping list requests started this way
        ''' cannot be told apart in the handler or cancelled individually through CancelAsync.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuListeleAsync(ByVal modul As String, ByVal formAdi As String, ByVal formTuru As Integer, ByVal maliyettipi As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuListeleAsync(modul, formAdi, formTuru, maliyettipi, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuListeleAsync(ByVal modul As String, ByVal formAdi As String, ByVal formTuru As Integer, ByVal maliyettipi As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and stored in
            ' the field. Later calls reuse that one instance instead of allocating a new delegate
            ' each time, and the Nothing check is what limits the assignment to once.
            If (Me.ff_kullanimKilavuzuListeleOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuListeleOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuListeleOperationCompleted
            End If
            ' InvokeAsync returns at once and the request proceeds in the background. The seven
            ' values must stay in the parameter order of the proxy method that carries this
            ' operation name, because the base class matches array positions to that method's
            ' parameters when it builds the wrapped message. userState is returned untouched in
            ' the completion arguments.
            Me.InvokeAsync("ff_kullanimKilavuzuListele", New Object() {modul, formAdi, formTuru, maliyettipi, sNo, y, dil}, Me.ff_kullanimKilavuzuListeleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the asynchronous call finishes. Under the event-based
        ''' async pattern this runs on the synchronization context captured when InvokeAsync
        ''' started, so a UI caller receives the event on its own thread.
        ''' </summary>
        Private Sub Onff_kullanimKilavuzuListeleOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached. With no handler
            ' attached, the argument object is never built and the result is discarded.
            If (Not (Me.ff_kullanimKilavuzuListeleCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs the base class hands to this callback. It
                ' holds the raw result array, any exception, the cancelled flag and the caller's
                ' userState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A failed or
                ' cancelled call still reaches handlers through this same event, with Error or
                ' Cancelled set, rather than by an exception thrown to the code that started the
                ' call.
                RaiseEvent ff_kullanimKilavuzuListeleCompleted(Me, New ff_kullanimKilavuzuListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI, the request and response namespaces, and the wrapped literal style
        ''' together fix the SOAP message shape for this call, so editing any of them changes what
        ''' goes over the wire. The base64Binary return mapping makes the serializer decode base64
        ''' text from the response element into the byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuOku(ByVal modul As String, ByVal baslikId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke blocks until the response arrives and throws, for example a SoapException on
            ' a SOAP fault, instead of returning. On success, results holds the return value at
            ' index 0 followed by any out parameters, and this operation has none.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuOku", New Object() {modul, baslikId, sNo, y, dil})
            ' CType of Nothing yields Nothing, so if results(0) was left empty by deserialization,
            ' the caller gets Nothing rather than an exception.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Passes a Nothing userState. Use the six-argument overload when reads for several
        ''' baslikId values may be outstanding at once and each completion has to be matched to its
        ''' request.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuOkuAsync(ByVal modul As String, ByVal baslikId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuOkuAsync(modul, baslikId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuOkuAsync(ByVal modul As String, ByVal baslikId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Same once-only delegate caching as the other asynchronous overloads, kept in this
            ' operation's own field so its completions never reach another operation's handler.
            If (Me.ff_kullanimKilavuzuOkuOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuOkuOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuOkuOperationCompleted
            End If
            ' The five values go out in the same order as in the synchronous
            ' ff_kullanimKilavuzuOku above, which is the method whose parameter layout the base
            ' class uses for this operation name.
            Me.InvokeAsync("ff_kullanimKilavuzuOku", New Object() {modul, baslikId, sNo, y, dil}, Me.ff_kullanimKilavuzuOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullanimKilavuzuOkuOperationCompleted(ByVal arg As Object)
            ' Each operation has its own event and its own event argument class. A handler
            ' attached here sees only ff_kullanimKilavuzuOku completions, even though all
            ' operations share this proxy instance.
            If (Not (Me.ff_kullanimKilavuzuOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed argument object is built from the same four values for every
                ' operation, so only its class differs from one Completed event to another.
                RaiseEvent ff_kullanimKilavuzuOkuCompleted(Me, New ff_kullanimKilavuzuOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire contract as the other byte-array reads: the response body holds one base64
        ''' element that is decoded into a byte array. The meaning of those bytes is set by the
        ''' service, since this proxy only transports them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuFormlariOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuFormlariOku(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values are sent, modul, sNo, y and dil, with no identifier. This differs from
            ' ff_kullanimKilavuzuOku, which inserts baslikId between modul and sNo.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuFormlariOku", New Object() {modul, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so the completion cannot be correlated by state or
        ''' cancelled by state.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuFormlariOkuAsync(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuFormlariOkuAsync(modul, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuFormlariOkuAsync(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is created on first use only, so attaching or detaching handlers later
            ' does not require recreating it. The event is looked up each time the callback runs.
            If (Me.ff_kullanimKilavuzuFormlariOkuOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuFormlariOkuOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuFormlariOkuOperationCompleted
            End If
            ' The array order modul, sNo, y, dil mirrors the synchronous signature exactly.
            ' Inserting a value here without matching the synchronous method's parameter list
            ' would shift every later value into the wrong element.
            Me.InvokeAsync("ff_kullanimKilavuzuFormlariOku", New Object() {modul, sNo, y, dil}, Me.ff_kullanimKilavuzuFormlariOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullanimKilavuzuFormlariOkuOperationCompleted(ByVal arg As Object)
            ' Skips building the event arguments entirely when no handler is attached to
            ' ff_kullanimKilavuzuFormlariOkuCompleted.
            If (Not (Me.ff_kullanimKilavuzuFormlariOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullanimKilavuzuFormlariOkuCompleted(Me, New ff_kullanimKilavuzuFormlariOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the neighbouring reads, this operation is keyed by baslikId alone and takes no
        ''' modul value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuDetayOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuDetayOku(ByVal baslikId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' For example, calling with baslikId 12 sends the array {12, sNo, y, dil} and returns
            ' whatever byte array the single result element decodes to.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuDetayOku", New Object() {baslikId, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Convenience overload that supplies Nothing as userState and otherwise forwards every
        ''' argument unchanged.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuDetayOkuAsync(ByVal baslikId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuDetayOkuAsync(baslikId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuDetayOkuAsync(ByVal baslikId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy creation of this operation's completion delegate, repeated per operation so
            ' that each InvokeAsync call is routed to its own OperationCompleted handler.
            If (Me.ff_kullanimKilavuzuDetayOkuOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuDetayOkuOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuDetayOkuOperationCompleted
            End If
            ' The same four-value array as the synchronous form. The request is queued and this
            ' method returns before any response exists.
            Me.InvokeAsync("ff_kullanimKilavuzuDetayOku", New Object() {baslikId, sNo, y, dil}, Me.ff_kullanimKilavuzuDetayOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullanimKilavuzuDetayOkuOperationCompleted(ByVal arg As Object)
            ' Raises ff_kullanimKilavuzuDetayOkuCompleted only when someone is listening, with the
            ' outcome packed into its dedicated argument class.
            If (Not (Me.ff_kullanimKilavuzuDetayOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullanimKilavuzuDetayOkuCompleted(Me, New ff_kullanimKilavuzuDetayOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four parameters as ff_kullanimKilavuzuFormlariOku but is bound to a
        ''' different SOAP action, so the service decides which result comes back purely from the
        ''' action and operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuRtfOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuRtfOku(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Element 0 of the result array is the decoded byte payload. Any SOAP fault has
            ' already surfaced as an exception thrown from Invoke.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuRtfOku", New Object() {modul, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing. Overlapping calls started through this overload are
        ''' indistinguishable in the completion handler.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuRtfOkuAsync(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuRtfOkuAsync(modul, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuRtfOkuAsync(ByVal modul As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' First asynchronous call stores the delegate. From then on the field is non-Nothing
            ' and the assignment is skipped.
            If (Me.ff_kullanimKilavuzuRtfOkuOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuRtfOkuOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuRtfOkuOperationCompleted
            End If
            ' Operation name and argument order must agree with the synchronous
            ' ff_kullanimKilavuzuRtfOku for the base class to serialize the request correctly.
            Me.InvokeAsync("ff_kullanimKilavuzuRtfOku", New Object() {modul, sNo, y, dil}, Me.ff_kullanimKilavuzuRtfOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullanimKilavuzuRtfOkuOperationCompleted(ByVal arg As Object)
            ' The handler check avoids building unused argument objects. Outcome fields are copied
            ' straight from the framework's arguments.
            If (Not (Me.ff_kullanimKilavuzuRtfOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullanimKilavuzuRtfOkuCompleted(Me, New ff_kullanimKilavuzuRtfOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String rather than bytes. silinecekIdler goes out as one string, so any list
        ''' of ids must already be formatted into it by the caller, because the proxy neither splits
        ''' nor checks it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuBaslikSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuBaslikSil(ByVal silinecekIdler As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' An empty silinecekIdler is sent as an empty string exactly like any other value.
            ' Whatever the service does with it comes back in the returned string or as a fault.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuBaslikSil", New Object() {silinecekIdler, sNo, y, dil})
            ' The returned String is taken from element 0 as it is, and a Nothing result passes
            ' through as Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing to the five-argument overload.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuBaslikSilAsync(ByVal silinecekIdler As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuBaslikSilAsync(silinecekIdler, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuBaslikSilAsync(ByVal silinecekIdler As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Once-only delegate setup, identical in shape to the other operations but bound to
            ' its own completion method.
            If (Me.ff_kullanimKilavuzuBaslikSilOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuBaslikSilOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuBaslikSilOperationCompleted
            End If
            ' Queues the request with the four values in signature order. The resulting string
            ' reaches handlers through the Completed event's argument object.
            Me.InvokeAsync("ff_kullanimKilavuzuBaslikSil", New Object() {silinecekIdler, sNo, y, dil}, Me.ff_kullanimKilavuzuBaslikSilOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullanimKilavuzuBaslikSilOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached, so a fire-and-forget call
            ' through this overload drops the returned string.
            If (Not (Me.ff_kullanimKilavuzuBaslikSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullanimKilavuzuBaslikSilCompleted(Me, New ff_kullanimKilavuzuBaslikSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The bytKayit parameter carries the base64Binary mapping, so the array is base64-encoded
        ''' into its request element instead of being sent as a list of numbers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuSiralamayiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuSiralamayiKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The byte payload comes first in the array and is followed by the usual sNo, y and
            ' dil trio. The reply is a single String in element 0.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuSiralamayiKaydet", New Object() {bytKayit, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing and the same byte array reference.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuSiralamayiKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuSiralamayiKaydetAsync(bytKayit, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuSiralamayiKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Caches the completion delegate on the first asynchronous save and reuses it for
            ' later saves.
            If (Me.ff_kullanimKilavuzuSiralamayiKaydetOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuSiralamayiKaydetOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuSiralamayiKaydetOperationCompleted
            End If
            ' Passes the caller's byte array reference into the argument array alongside the other
            ' three values and returns immediately.
            Me.InvokeAsync("ff_kullanimKilavuzuSiralamayiKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_kullanimKilavuzuSiralamayiKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullanimKilavuzuSiralamayiKaydetOperationCompleted(ByVal arg As Object)
            ' Delivers the service's string reply, or the error, through
            ' ff_kullanimKilavuzuSiralamayiKaydetCompleted when a handler is attached.
            If (Not (Me.ff_kullanimKilavuzuSiralamayiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullanimKilavuzuSiralamayiKaydetCompleted(Me, New ff_kullanimKilavuzuSiralamayiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a byte payload plus an IslemTuru value. That value is serialized according to the
        ''' IslemTuru type's own XML mapping and sits between the payload and sNo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTurum As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Traced order: bytKayit at index 0, islemTurum at 1, then sNo, y and dil at 2 to 4.
            ' The reply string is taken from index 0 of the results.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuKaydet", New Object() {bytKayit, islemTurum, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState. Otherwise identical to the six-argument overload.
        ''' </summary>
        Public Overloads Sub ff_kullanimKilavuzuKaydetAsync(ByVal bytKayit() As Byte, ByVal islemTurum As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kullanimKilavuzuKaydetAsync(bytKayit, islemTurum, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kullanimKilavuzuKaydetAsync(ByVal bytKayit() As Byte, ByVal islemTurum As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Creates the completion delegate on first use and keeps it in this operation's field.
            If (Me.ff_kullanimKilavuzuKaydetOperationCompleted Is Nothing) Then
                Me.ff_kullanimKilavuzuKaydetOperationCompleted = AddressOf Me.Onff_kullanimKilavuzuKaydetOperationCompleted
            End If
            ' Same five-value layout as the synchronous ff_kullanimKilavuzuKaydet, queued without
            ' waiting for the reply.
            Me.InvokeAsync("ff_kullanimKilavuzuKaydet", New Object() {bytKayit, islemTurum, sNo, y, dil}, Me.ff_kullanimKilavuzuKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullanimKilavuzuKaydetOperationCompleted(ByVal arg As Object)
            ' Wraps the outcome in ff_kullanimKilavuzuKaydetCompletedEventArgs and raises the
            ' event only when it has subscribers.
            If (Not (Me.ff_kullanimKilavuzuKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullanimKilavuzuKaydetCompleted(Me, New ff_kullanimKilavuzuKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' yil, ay and durum are sent as plain integers with no range check in the proxy. An ay of
        ''' 13, for example, reaches the service as it is, and any rejection comes back as a fault
        ''' thrown from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketEdefterDurumListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketEdefterDurumListele(ByVal yil As Integer, ByVal ay As Integer, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six values in signature order, and the byte result is read from element 0.
            Dim results() As Object = Me.Invoke("ff_sirketEdefterDurumListele", New Object() {yil, ay, durum, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Convenience overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub ff_sirketEdefterDurumListeleAsync(ByVal yil As Integer, ByVal ay As Integer, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_sirketEdefterDurumListeleAsync(yil, ay, durum, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_sirketEdefterDurumListeleAsync(ByVal yil As Integer, ByVal ay As Integer, ByVal durum As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazily binds Onff_sirketEdefterDurumListeleOperationCompleted once, then reuses that
            ' delegate.
            If (Me.ff_sirketEdefterDurumListeleOperationCompleted Is Nothing) Then
                Me.ff_sirketEdefterDurumListeleOperationCompleted = AddressOf Me.Onff_sirketEdefterDurumListeleOperationCompleted
            End If
            ' Queues the same six-value request. Completion arrives through
            ' ff_sirketEdefterDurumListeleCompleted.
            Me.InvokeAsync("ff_sirketEdefterDurumListele", New Object() {yil, ay, durum, sNo, y, dil}, Me.ff_sirketEdefterDurumListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketEdefterDurumListeleOperationCompleted(ByVal arg As Object)
            ' Raises the completion event only when handlers exist.
            If (Not (Me.ff_sirketEdefterDurumListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketEdefterDurumListeleCompleted(Me, New ff_sirketEdefterDurumListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only yil besides the common trailing values and returns a base64-decoded byte
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketEdefterAnalizi", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketEdefterAnalizi(ByVal yil As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values go out in signature order, and the reply is cast to a byte array from
            ' element 0.
            Dim results() As Object = Me.Invoke("ff_sirketEdefterAnalizi", New Object() {yil, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ff_sirketEdefterAnaliziAsync(ByVal yil As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_sirketEdefterAnaliziAsync(yil, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_sirketEdefterAnaliziAsync(ByVal yil As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' First call creates and stores the completion delegate, and later calls skip this.
            If (Me.ff_sirketEdefterAnaliziOperationCompleted Is Nothing) Then
                Me.ff_sirketEdefterAnaliziOperationCompleted = AddressOf Me.Onff_sirketEdefterAnaliziOperationCompleted
            End If
            ' Sends yil, sNo, y and dil asynchronously under the operation name
            ' ff_sirketEdefterAnalizi.
            Me.InvokeAsync("ff_sirketEdefterAnalizi", New Object() {yil, sNo, y, dil}, Me.ff_sirketEdefterAnaliziOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketEdefterAnaliziOperationCompleted(ByVal arg As Object)
            ' Raises ff_sirketEdefterAnaliziCompleted with copied outcome fields when there is at
            ' least one handler.
            If (Not (Me.ff_sirketEdefterAnaliziCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketEdefterAnaliziCompleted(Me, New ff_sirketEdefterAnaliziCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that returns a System.Data.DataSet. The XML serializer rebuilds
        ''' its tables from the schema and data in the response, so each call yields a new DataSet
        ''' unrelated to earlier results.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevTanimi", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevTanimi(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As System.Data.DataSet
            ' id, sNo, y and dil are sent in that order. A fault or transport error throws here
            ' instead of returning an empty DataSet.
            Dim results() As Object = Me.Invoke("ff_gorevTanimi", New Object() {id, sNo, y, dil})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ff_gorevTanimiAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_gorevTanimiAsync(id, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_gorevTanimiAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Stores the completion delegate once for all later ff_gorevTanimi asynchronous calls.
            If (Me.ff_gorevTanimiOperationCompleted Is Nothing) Then
                Me.ff_gorevTanimiOperationCompleted = AddressOf Me.Onff_gorevTanimiOperationCompleted
            End If
            ' Queues the request, and the DataSet arrives inside the completion event's argument
            ' object.
            Me.InvokeAsync("ff_gorevTanimi", New Object() {id, sNo, y, dil}, Me.ff_gorevTanimiOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gorevTanimiOperationCompleted(ByVal arg As Object)
            ' Raises ff_gorevTanimiCompleted only when a handler is attached.
            If (Not (Me.ff_gorevTanimiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gorevTanimiCompleted(Me, New ff_gorevTanimiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve parameters: nine operation-specific values followed by sNo, y and dil. Every
        ''' String, including crontime and parametreler, is sent verbatim, since the proxy neither
        ''' parses nor validates any of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevTanimiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevTanimiKaydet(ByVal id As Integer, ByVal ad As String, ByVal grupadi As String, ByVal aciklama As String, ByVal url As String, ByVal debugurl As String, ByVal crontime As String, ByVal parametreler As String, ByVal hatabildirimeposta As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Position matters here: id is index 0 and dil is index 11. Adding a parameter means
            ' changing this array, the asynchronous array and both signatures together, or later
            ' values shift into the wrong parameters.
            Dim results() As Object = Me.Invoke("ff_gorevTanimiKaydet", New Object() {id, ad, grupadi, aciklama, url, debugurl, crontime, parametreler, hatabildirimeposta, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve values with userState Nothing.
        ''' </summary>
        Public Overloads Sub ff_gorevTanimiKaydetAsync(ByVal id As Integer, ByVal ad As String, ByVal grupadi As String, ByVal aciklama As String, ByVal url As String, ByVal debugurl As String, ByVal crontime As String, ByVal parametreler As String, ByVal hatabildirimeposta As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_gorevTanimiKaydetAsync(id, ad, grupadi, aciklama, url, debugurl, crontime, parametreler, hatabildirimeposta, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_gorevTanimiKaydetAsync(ByVal id As Integer, ByVal ad As String, ByVal grupadi As String, ByVal aciklama As String, ByVal url As String, ByVal debugurl As String, ByVal crontime As String, ByVal parametreler As String, ByVal hatabildirimeposta As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' First asynchronous save creates the delegate and stores it in this operation's
            ' field.
            If (Me.ff_gorevTanimiKaydetOperationCompleted Is Nothing) Then
                Me.ff_gorevTanimiKaydetOperationCompleted = AddressOf Me.Onff_gorevTanimiKaydetOperationCompleted
            End If
            ' The twelve-value array must match the synchronous ff_gorevTanimiKaydet order element
            ' for element.
            Me.InvokeAsync("ff_gorevTanimiKaydet", New Object() {id, ad, grupadi, aciklama, url, debugurl, crontime, parametreler, hatabildirimeposta, sNo, y, dil}, Me.ff_gorevTanimiKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gorevTanimiKaydetOperationCompleted(ByVal arg As Object)
            ' Raises ff_gorevTanimiKaydetCompleted with the reply string or error when there are
            ' subscribers.
            If (Not (Me.ff_gorevTanimiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gorevTanimiKaydetCompleted(Me, New ff_gorevTanimiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' aktif is a Boolean and is written as XML boolean text, true or false, next to id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevAktifPasif", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevAktifPasif(ByVal id As Integer, ByVal aktif As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' For example, id 7 with aktif True sends {7, True, sNo, y, dil}, and the service's
            ' reply string comes back in element 0.
            Dim results() As Object = Me.Invoke("ff_gorevAktifPasif", New Object() {id, aktif, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ff_gorevAktifPasifAsync(ByVal id As Integer, ByVal aktif As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_gorevAktifPasifAsync(id, aktif, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_gorevAktifPasifAsync(ByVal id As Integer, ByVal aktif As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Once-only creation of this operation's completion delegate.
            If (Me.ff_gorevAktifPasifOperationCompleted Is Nothing) Then
                Me.ff_gorevAktifPasifOperationCompleted = AddressOf Me.Onff_gorevAktifPasifOperationCompleted
            End If
            ' Queues the five-value request. The reply is delivered later through
            ' ff_gorevAktifPasifCompleted.
            Me.InvokeAsync("ff_gorevAktifPasif", New Object() {id, aktif, sNo, y, dil}, Me.ff_gorevAktifPasifOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gorevAktifPasifOperationCompleted(ByVal arg As Object)
            ' Builds the typed arguments and raises the event only when a handler is attached.
            If (Not (Me.ff_gorevAktifPasifCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_gorevAktifPasifCompleted(Me, New ff_gorevAktifPasifCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' hatazamani is a Date and is written as an XML dateTime. Its Kind decides whether an
        ''' offset or Z suffix appears, so local, UTC and unspecified values with the same clock
        ''' time serialize differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevHata", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevHata(ByVal id As Integer, ByVal hatazamani As Date, ByVal hatamesaji As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Six values in signature order. The string reply is in element 0, and a fault throws
            ' instead of returning.
            Dim results() As Object = Me.Invoke("ff_gorevHata", New Object() {id, hatazamani, hatamesaji, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ff_gorevHataAsync(ByVal id As Integer, ByVal hatazamani As Date, ByVal hatamesaji As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_gorevHataAsync(id, hatazamani, hatamesaji, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_gorevHataAsync(ByVal id As Integer, ByVal hatazamani As Date, ByVal hatamesaji As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Follows the same pattern as the other operations: the first call stores AddressOf
            ' Onff_gorevHataOperationCompleted in the field, and later calls reuse it.
            If (Me.ff_gorevHataOperationCompleted Is Nothing) Then
                Me.ff_gorevHataOperationCompleted = AddressOf Me.Onff_gorevHataOperationCompleted
            End If
            ' Queues the six-value request, hatazamani included, with the stored delegate as the
            ' completion callback and userState passed along unchanged.
            Me.InvokeAsync("ff_gorevHata", New Object() {id, hatazamani, hatamesaji, sNo, y, dil}, Me.ff_gorevHataOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
