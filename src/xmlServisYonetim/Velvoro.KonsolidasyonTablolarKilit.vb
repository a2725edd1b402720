' Exposes remote SOAP operations as methods of a client proxy, each in a blocking form and an
' event-based asynchronous form. A blocking call hands its arguments, in parameter order, to the
' base class's Invoke. Invoke serializes them as a document/literal wrapped request described by
' the attribute on the calling method, waits for the reply, and returns an object array. The first
' slot of that array is the return value, and any later slots are ByRef parameters in order. An
' asynchronous call lazily caches one callback delegate per operation and passes it to
' InvokeAsync, and that callback turns the library's completion data into the operation's own
' event. The cached delegates and attached handlers are per-instance state shared by every call
' made through one proxy, and Option Strict Off permits late binding, though every result here is
' still converted with an explicit CType.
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
        
        ''' <summary>
        ''' The attribute fixes the SOAPAction header, the request and response namespaces, the
        ''' literal encoding and the wrapping element. Invoke locates this metadata by the
        ''' method-name string it is given, so the string passed to Invoke must keep matching this
        ''' method's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonMizanVerileriSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonMizanVerileriSil(ByVal konsolidasyonSirketId As Integer, ByVal sirketid As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The array must list the arguments in the same order as the parameter list, because
            ' the serializer maps them by position onto the child elements of the wrapper; here
            ' seven values go out in one request. A SOAP fault from the server is thrown from
            ' Invoke as a SoapException and an HTTP failure as a WebException, so the return line
            ' never runs on failure.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonMizanVerileriSil", New Object() {konsolidasyonSirketId, sirketid, yil, ay, sNo, y, dil})
            ' With no ByRef parameters the array has one entry, the reply value. If the reply
            ' carries no value, CType passes Nothing through and the caller receives Nothing
            ' rather than an exception.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same request without user state. The caller learns the outcome only through
        ''' the completion event, so a handler should be attached before this call.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonMizanVerileriSilAsync(ByVal konsolidasyonSirketId As Integer, ByVal sirketid As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwarding Nothing as userState leaves the completion data with no way to tell
            ' overlapping calls of this operation apart.
            Me.ff_konsolidasyonMizanVerileriSilAsync(konsolidasyonSirketId, sirketid, yil, ay, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is started. The result, any error and the cancellation
        ''' flag arrive later through the completion event, together with userState unchanged, which
        ''' the caller can also hand to the base class's CancelAsync.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonMizanVerileriSilAsync(ByVal konsolidasyonSirketId As Integer, ByVal sirketid As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback is created on first use and reused by every later call on this
            ' instance, so repeated calls allocate no new delegate.
            If (Me.ff_konsolidasyonMizanVerileriSilOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonMizanVerileriSilOperationCompleted = AddressOf Me.Onff_konsolidasyonMizanVerileriSilOperationCompleted
            End If
            ' The argument array must match the blocking call's order exactly, since both build
            ' the same request. InvokeAsync runs the callback through the synchronization context
            ' captured when the call starts, so on a UI thread the handlers run back on that
            ' thread.
            Me.InvokeAsync("ff_konsolidasyonMizanVerileriSil", New Object() {konsolidasyonSirketId, sirketid, yil, ay, sNo, y, dil}, Me.ff_konsolidasyonMizanVerileriSilOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the library callback to this operation's public event. The argument arrives from
        ''' InvokeAsync as an InvokeCompletedEventArgs, which the cast below relies on.
        ''' </summary>
        Private Sub Onff_konsolidasyonMizanVerileriSilOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field stays Nothing while no handler is attached, and in
            ' that case the outcome, including any error, is dropped without notice.
            If (Not (Me.ff_konsolidasyonMizanVerileriSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the same array shape as the blocking call's, so slot 0 is the
                ' reply value. Handlers should inspect Error and Cancelled before trusting any
                ' result.
                RaiseEvent ff_konsolidasyonMizanVerileriSilCompleted(Me, New ff_konsolidasyonMizanVerileriSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for a two-argument request whose reply element is declared as base64Binary.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonKarMasrafMerkeziOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonKarMasrafMerkeziOku(ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only sNo and y are sent, so the request body holds just those two child elements.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonKarMasrafMerkeziOku", New Object() {sNo, y})
            ' The serializer decodes the reply's base64 text into bytes. The proxy only casts the
            ' value and does not interpret what the bytes hold.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Parameterless-state shortcut: the completion event cannot distinguish overlapping calls
        ''' made this way.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonKarMasrafMerkeziOkuAsync(ByVal sNo As String, ByVal y As Integer)
            Me.ff_konsolidasyonKarMasrafMerkeziOkuAsync(sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the two-argument read; its byte result is available only from the
        ''' completion event.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonKarMasrafMerkeziOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' Same one-time delegate caching as the other operations, kept in a field of its own
            ' so each operation raises its own event.
            If (Me.ff_konsolidasyonKarMasrafMerkeziOkuOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonKarMasrafMerkeziOkuOperationCompleted = AddressOf Me.Onff_konsolidasyonKarMasrafMerkeziOkuOperationCompleted
            End If
            ' The two-element array mirrors the blocking call, so both forms send identical
            ' requests.
            Me.InvokeAsync("ff_konsolidasyonKarMasrafMerkeziOku", New Object() {sNo, y}, Me.ff_konsolidasyonKarMasrafMerkeziOkuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the library's completion data into this operation's typed event arguments.
        ''' </summary>
        Private Sub Onff_konsolidasyonKarMasrafMerkeziOkuOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the decoded bytes and any failure are discarded silently.
            If (Not (Me.ff_konsolidasyonKarMasrafMerkeziOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is handed over unchanged, so the bytes sit in its first slot,
                ' exactly as the blocking form would return them.
                RaiseEvent ff_konsolidasyonKarMasrafMerkeziOkuCompleted(Me, New ff_konsolidasyonKarMasrafMerkeziOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a byte array and a DataTable in one request. The table travels both ways because
        ''' the parameter is ByRef, making it an input and an output element of the wrapped message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonKarMasrafMerkeziKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonKarMasrafMerkeziKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsTanim() As Byte, ByRef dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Five values go out: the bytes as base64 text, the table serialized as XML, and three
            ' scalars.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonKarMasrafMerkeziKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil})
            ' Slot 1 holds the first ByRef parameter's reply value, so the caller's variable is
            ' pointed at a new table. Any other reference the caller kept still points to the old,
            ' unchanged table. Example: if results is {"x", table2}, the caller's variable ends up
            ' referencing table2 and the method returns "x".
            dtYeniIdlerVeUlar = CType(results(1),System.Data.DataTable)
            ' Slot 0 is the string return value, read after the table is assigned; the order of
            ' these two lines does not matter, since both read from the same array.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' In the asynchronous forms the table is ByVal, so the caller's variable is never
        ''' reassigned. The table sent back by the server is reachable only through the completion
        ''' event's results.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonKarMasrafMerkeziKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_konsolidasyonKarMasrafMerkeziKaydetAsync(dsTanim, dtYeniIdlerVeUlar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument list matches the blocking form except that the table is passed by value and
        ''' userState is added.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonKarMasrafMerkeziKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazily binds this operation's completion handler once per instance.
            If (Me.ff_konsolidasyonKarMasrafMerkeziKaydetOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonKarMasrafMerkeziKaydetOperationCompleted = AddressOf Me.Onff_konsolidasyonKarMasrafMerkeziKaydetOperationCompleted
            End If
            ' The table instance given here is serialized when the request is sent, so changes the
            ' caller makes to it afterwards may race with serialization.
            Me.InvokeAsync("ff_konsolidasyonKarMasrafMerkeziKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil}, Me.ff_konsolidasyonKarMasrafMerkeziKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion of the save request that carries the byte array and the table.
        ''' </summary>
        Private Sub Onff_konsolidasyonKarMasrafMerkeziKaydetOperationCompleted(ByVal arg As Object)
            ' No handler attached means the returned table and message are lost.
            If (Not (Me.ff_konsolidasyonKarMasrafMerkeziKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array carries both the string in slot 0 and the replacement table in
                ' slot 1, in the same positions as the blocking call.
                RaiseEvent ff_konsolidasyonKarMasrafMerkeziKaydetCompleted(Me, New ff_konsolidasyonKarMasrafMerkeziKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another two-argument read returning base64-decoded bytes, differing from the earlier one
        ''' only in SOAPAction and wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_bilancoTanimiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_bilancoTanimiOku(ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The request body carries just sNo and y.
            Dim results() As Object = Me.Invoke("ff_bilancoTanimiOku", New Object() {sNo, y})
            ' The cast assumes the reply element was declared as base64Binary; the bytes are
            ' passed to the caller as they are.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Shortcut that starts the read with no state object.
        ''' </summary>
        Public Overloads Sub ff_bilancoTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer)
            Me.ff_bilancoTanimiOkuAsync(sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking version; the bytes come back only through the completion event.
        ''' </summary>
        Public Overloads Sub ff_bilancoTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' One callback per instance, created on first asynchronous use.
            If (Me.ff_bilancoTanimiOkuOperationCompleted Is Nothing) Then
                Me.ff_bilancoTanimiOkuOperationCompleted = AddressOf Me.Onff_bilancoTanimiOkuOperationCompleted
            End If
            ' Arguments are sent in the same order as in the blocking form.
            Me.InvokeAsync("ff_bilancoTanimiOku", New Object() {sNo, y}, Me.ff_bilancoTanimiOkuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the library completion into the typed event for this read.
        ''' </summary>
        Private Sub Onff_bilancoTanimiOkuOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed.
            If (Not (Me.ff_bilancoTanimiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The user state from the start call is echoed back here, letting handlers match
                ' replies to requests.
                RaiseEvent ff_bilancoTanimiOkuCompleted(Me, New ff_bilancoTanimiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request and reply shape as the earlier save: bytes and a table in, a string and a
        ''' replacement table out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_bilancoTanimiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_bilancoTanimiKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsTanim() As Byte, ByRef dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The table is included in the outgoing array because ByRef makes it part of the
            ' request as well as the reply.
            Dim results() As Object = Me.Invoke("ff_bilancoTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil})
            ' The caller's variable is replaced with the server's table from slot 1.
            dtYeniIdlerVeUlar = CType(results(1),System.Data.DataTable)
            ' The string reply comes from slot 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' State-free shortcut for the save; no table is handed back to the caller's variable in
        ''' this form.
        ''' </summary>
        Public Overloads Sub ff_bilancoTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_bilancoTanimiKaydetAsync(dsTanim, dtYeniIdlerVeUlar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The table is ByVal here, so any replacement table appears only in the event's results.
        ''' </summary>
        Public Overloads Sub ff_bilancoTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Caches the completion delegate on first use.
            If (Me.ff_bilancoTanimiKaydetOperationCompleted Is Nothing) Then
                Me.ff_bilancoTanimiKaydetOperationCompleted = AddressOf Me.Onff_bilancoTanimiKaydetOperationCompleted
            End If
            ' The five-element array must stay in step with the blocking form's parameter order.
            Me.InvokeAsync("ff_bilancoTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil}, Me.ff_bilancoTanimiKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays completion of this save to its own event.
        ''' </summary>
        Private Sub Onff_bilancoTanimiKaydetOperationCompleted(ByVal arg As Object)
            ' An unobserved completion, including a failure, passes without effect.
            If (Not (Me.ff_bilancoTanimiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array keeps the string at index 0 and the table at index 1.
                RaiseEvent ff_bilancoTanimiKaydetCompleted(Me, New ff_bilancoTanimiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Read operation with two inputs and a base64Binary reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gelirTablosuTanimiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gelirTablosuTanimiOku(ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends sNo and y only.
            Dim results() As Object = Me.Invoke("ff_gelirTablosuTanimiOku", New Object() {sNo, y})
            ' Returns the decoded bytes without examining them.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the read with no state object.
        ''' </summary>
        Public Overloads Sub ff_gelirTablosuTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer)
            Me.ff_gelirTablosuTanimiOkuAsync(sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous read; the reply bytes reach the caller through the completion event.
        ''' </summary>
        Public Overloads Sub ff_gelirTablosuTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' First asynchronous call on the instance creates the callback; later ones reuse it.
            If (Me.ff_gelirTablosuTanimiOkuOperationCompleted Is Nothing) Then
                Me.ff_gelirTablosuTanimiOkuOperationCompleted = AddressOf Me.Onff_gelirTablosuTanimiOkuOperationCompleted
            End If
            ' Request arguments match the blocking method's.
            Me.InvokeAsync("ff_gelirTablosuTanimiOku", New Object() {sNo, y}, Me.ff_gelirTablosuTanimiOkuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the library completion onto this operation's event.
        ''' </summary>
        Private Sub Onff_gelirTablosuTanimiOkuOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.ff_gelirTablosuTanimiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled come straight from the library, so handlers see exactly what
                ' the transport reported.
                RaiseEvent ff_gelirTablosuTanimiOkuCompleted(Me, New ff_gelirTablosuTanimiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Save operation with the shared bytes-and-table shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gelirTablosuTanimiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gelirTablosuTanimiKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsTanim() As Byte, ByRef dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The outgoing table is serialized into the request because of its ByRef declaration.
            Dim results() As Object = Me.Invoke("ff_gelirTablosuTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil})
            ' Reassigns the caller's table variable from slot 1.
            dtYeniIdlerVeUlar = CType(results(1),System.Data.DataTable)
            ' Returns the string reply from slot 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' No-state shortcut for the asynchronous save.
        ''' </summary>
        Public Overloads Sub ff_gelirTablosuTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_gelirTablosuTanimiKaydetAsync(dsTanim, dtYeniIdlerVeUlar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' By-value table: the caller's variable keeps pointing at the table it sent.
        ''' </summary>
        Public Overloads Sub ff_gelirTablosuTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Creates the callback once per instance.
            If (Me.ff_gelirTablosuTanimiKaydetOperationCompleted Is Nothing) Then
                Me.ff_gelirTablosuTanimiKaydetOperationCompleted = AddressOf Me.Onff_gelirTablosuTanimiKaydetOperationCompleted
            End If
            ' The five-argument order mirrors the synchronous call.
            Me.InvokeAsync("ff_gelirTablosuTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil}, Me.ff_gelirTablosuTanimiKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this save's completion event from the library callback.
        ''' </summary>
        Private Sub Onff_gelirTablosuTanimiKaydetOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when nothing listens.
            If (Not (Me.ff_gelirTablosuTanimiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Both return slots are passed on, unchanged, inside the event arguments.
                RaiseEvent ff_gelirTablosuTanimiKaydetCompleted(Me, New ff_gelirTablosuTanimiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument read whose reply is decoded from base64 into bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_dipnotTanimiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_dipnotTanimiOku(ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only sNo and y are serialized.
            Dim results() As Object = Me.Invoke("ff_dipnotTanimiOku", New Object() {sNo, y})
            ' The bytes are returned as the serializer decoded them.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Starts the read without state.
        ''' </summary>
        Public Overloads Sub ff_dipnotTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer)
            Me.ff_dipnotTanimiOkuAsync(sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking read; outcome reported by event only.
        ''' </summary>
        Public Overloads Sub ff_dipnotTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' Lazily creates and caches the delegate.
            If (Me.ff_dipnotTanimiOkuOperationCompleted Is Nothing) Then
                Me.ff_dipnotTanimiOkuOperationCompleted = AddressOf Me.Onff_dipnotTanimiOkuOperationCompleted
            End If
            ' Same two arguments in the same order as the blocking call.
            Me.InvokeAsync("ff_dipnotTanimiOku", New Object() {sNo, y}, Me.ff_dipnotTanimiOkuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Connects the library callback to this read's event.
        ''' </summary>
        Private Sub Onff_dipnotTanimiOkuOperationCompleted(ByVal arg As Object)
            ' Silently ignores completion without a handler.
            If (Not (Me.ff_dipnotTanimiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the results array with the bytes in slot 0.
                RaiseEvent ff_dipnotTanimiOkuCompleted(Me, New ff_dipnotTanimiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Bytes-and-table save, with the table returned by reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_dipnotTanimiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_dipnotTanimiKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsTanim() As Byte, ByRef dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The ByRef table is serialized outbound as well as read back.
            Dim results() As Object = Me.Invoke("ff_dipnotTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil})
            ' Overwrites the caller's variable with the reply table.
            dtYeniIdlerVeUlar = CType(results(1),System.Data.DataTable)
            ' Returns the reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the save with no state object.
        ''' </summary>
        Public Overloads Sub ff_dipnotTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_dipnotTanimiKaydetAsync(dsTanim, dtYeniIdlerVeUlar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The table parameter is by value in this form.
        ''' </summary>
        Public Overloads Sub ff_dipnotTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Creates the delegate on first asynchronous use.
            If (Me.ff_dipnotTanimiKaydetOperationCompleted Is Nothing) Then
                Me.ff_dipnotTanimiKaydetOperationCompleted = AddressOf Me.Onff_dipnotTanimiKaydetOperationCompleted
            End If
            ' Five arguments, ordered as in the blocking version.
            Me.InvokeAsync("ff_dipnotTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil}, Me.ff_dipnotTanimiKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this save's event when the call finishes.
        ''' </summary>
        Private Sub Onff_dipnotTanimiKaydetOperationCompleted(ByVal arg As Object)
            ' Completion without a subscriber goes unnoticed.
            If (Not (Me.ff_dipnotTanimiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' String and table both travel inside the event's results.
                RaiseEvent ff_dipnotTanimiKaydetCompleted(Me, New ff_dipnotTanimiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Read with two inputs and a base64Binary reply, following the earlier read operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sabitKiymetHareketTablosuTanimiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sabitKiymetHareketTablosuTanimiOku(ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends sNo and y.
            Dim results() As Object = Me.Invoke("ff_sabitKiymetHareketTablosuTanimiOku", New Object() {sNo, y})
            ' Returns the decoded reply bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' No-state shortcut.
        ''' </summary>
        Public Overloads Sub ff_sabitKiymetHareketTablosuTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer)
            Me.ff_sabitKiymetHareketTablosuTanimiOkuAsync(sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the read; the bytes arrive via the completion event.
        ''' </summary>
        Public Overloads Sub ff_sabitKiymetHareketTablosuTanimiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' Caches the callback per instance.
            If (Me.ff_sabitKiymetHareketTablosuTanimiOkuOperationCompleted Is Nothing) Then
                Me.ff_sabitKiymetHareketTablosuTanimiOkuOperationCompleted = AddressOf Me.Onff_sabitKiymetHareketTablosuTanimiOkuOperationCompleted
            End If
            ' Argument order mirrors the blocking call.
            Me.InvokeAsync("ff_sabitKiymetHareketTablosuTanimiOku", New Object() {sNo, y}, Me.ff_sabitKiymetHareketTablosuTanimiOkuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the library callback to this operation's event.
        ''' </summary>
        Private Sub Onff_sabitKiymetHareketTablosuTanimiOkuOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.ff_sabitKiymetHareketTablosuTanimiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result array is forwarded unchanged with error, cancellation and state.
                RaiseEvent ff_sabitKiymetHareketTablosuTanimiOkuCompleted(Me, New ff_sabitKiymetHareketTablosuTanimiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Save with bytes in, a string and a replacement table out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sabitKiymetHareketTablosuTanimiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sabitKiymetHareketTablosuTanimiKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsTanim() As Byte, ByRef dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' ByRef puts the table into the request as well as the reply.
            Dim results() As Object = Me.Invoke("ff_sabitKiymetHareketTablosuTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil})
            ' Replaces the caller's table reference with the returned one.
            dtYeniIdlerVeUlar = CType(results(1),System.Data.DataTable)
            ' Returns the string result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the save without user state.
        ''' </summary>
        Public Overloads Sub ff_sabitKiymetHareketTablosuTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_sabitKiymetHareketTablosuTanimiKaydetAsync(dsTanim, dtYeniIdlerVeUlar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous save; the table is not passed back through the parameter.
        ''' </summary>
        Public Overloads Sub ff_sabitKiymetHareketTablosuTanimiKaydetAsync(ByVal dsTanim() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Creates the completion delegate once.
            If (Me.ff_sabitKiymetHareketTablosuTanimiKaydetOperationCompleted Is Nothing) Then
                Me.ff_sabitKiymetHareketTablosuTanimiKaydetOperationCompleted = AddressOf Me.Onff_sabitKiymetHareketTablosuTanimiKaydetOperationCompleted
            End If
            ' Sends the five values in the blocking form's order.
            Me.InvokeAsync("ff_sabitKiymetHareketTablosuTanimiKaydet", New Object() {dsTanim, dtYeniIdlerVeUlar, sNo, y, dil}, Me.ff_sabitKiymetHareketTablosuTanimiKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this save's completion event.
        ''' </summary>
        Private Sub Onff_sabitKiymetHareketTablosuTanimiKaydetOperationCompleted(ByVal arg As Object)
            ' Nothing happens if no handler is attached.
            If (Not (Me.ff_sabitKiymetHareketTablosuTanimiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results array holding the string and the table.
                RaiseEvent ff_sabitKiymetHareketTablosuTanimiKaydetCompleted(Me, New ff_sabitKiymetHareketTablosuTanimiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a String, a Boolean and three more values. The Boolean is written as the XML text
        ''' true or false, and kilitTarihi goes out as the given text with no parsing or formatting
        ''' here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_vukKilitle", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_vukKilitle(ByVal kilitTarihi As String, ByVal vukKilidi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The Boolean is boxed into the object array along with the other values and
            ' serialized in second position.
            Dim results() As Object = Me.Invoke("ff_vukKilitle", New Object() {kilitTarihi, vukKilidi, sNo, y, dil})
            ' Only a string comes back; there is no ByRef output.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' State-free shortcut for the asynchronous form.
        ''' </summary>
        Public Overloads Sub ff_vukKilitleAsync(ByVal kilitTarihi As String, ByVal vukKilidi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_vukKilitleAsync(kilitTarihi, vukKilidi, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form; the string reply is delivered by the completion event.
        ''' </summary>
        Public Overloads Sub ff_vukKilitleAsync(ByVal kilitTarihi As String, ByVal vukKilidi As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Delegate created once per proxy instance.
            If (Me.ff_vukKilitleOperationCompleted Is Nothing) Then
                Me.ff_vukKilitleOperationCompleted = AddressOf Me.Onff_vukKilitleOperationCompleted
            End If
            ' Same five arguments in the same order as the blocking call.
            Me.InvokeAsync("ff_vukKilitle", New Object() {kilitTarihi, vukKilidi, sNo, y, dil}, Me.ff_vukKilitleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps completion onto this operation's event.
        ''' </summary>
        Private Sub Onff_vukKilitleOperationCompleted(ByVal arg As Object)
            ' Unobserved completions are discarded.
            If (Not (Me.ff_vukKilitleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string reply sits in slot 0 of the forwarded results.
                RaiseEvent ff_vukKilitleCompleted(Me, New ff_vukKilitleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three inputs and a string reply, with no binary or table data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_vukKilitOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_vukKilitOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Sends sNo, y and dil in that order.
            Dim results() As Object = Me.Invoke("ff_vukKilitOku", New Object() {sNo, y, dil})
            ' Returns the reply text, or Nothing when the reply carries no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state.
        ''' </summary>
        Public Overloads Sub ff_vukKilitOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_vukKilitOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form; the reply arrives via this operation's completion callback.
        ''' </summary>
        Public Overloads Sub ff_vukKilitOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Caches the callback on first use.
            If (Me.ff_vukKilitOkuOperationCompleted Is Nothing) Then
                Me.ff_vukKilitOkuOperationCompleted = AddressOf Me.Onff_vukKilitOkuOperationCompleted
            End If
            ' The three-element array must stay in the blocking method's order.
            Me.InvokeAsync("ff_vukKilitOku", New Object() {sNo, y, dil}, Me.ff_vukKilitOkuOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
