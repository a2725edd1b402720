Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Shared shape of every On...OperationCompleted handler in this class: it is the callback
        ''' InvokeAsync runs when the call ends, and it turns the framework's generic result into
        ''' the typed event arguments for that one operation.
        ''' </summary>
        Private Sub Onff_gorevHataOperationCompleted(ByVal arg As Object)
            ' With no subscriber on the Completed event, the result is dropped without error.
            ' Subscribe before starting the async call, or the outcome, including any error, is
            ' lost.
            If (Not (Me.ff_gorevHataCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always passes InvokeCompletedEventArgs here.
                ' Results is the same object array the synchronous Invoke returns.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged. Handlers must check
                ' Error before reading any result, since Results carries no usable value when the
                ' call failed.
                RaiseEvent ff_gorevHataCompleted(Me, New ff_gorevHataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI and namespaces must match the service contract exactly. Wrapped/Literal
        ''' sends the parameters as child elements named after the .NET parameters, so renaming a
        ''' parameter changes the request body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevCalisti", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevCalisti(ByVal id As Integer, ByVal soncalisma As Date, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Invoke finds this method by its name through reflection to read the SOAP attributes.
            ' The string must equal the .NET method name, and the array order must match the
            ' parameter list.
            Dim results() As Object = Me.Invoke("ff_gorevCalisti", New Object() {id, soncalisma, sNo, y, dil})
            ' A SOAP fault surfaces as an exception from Invoke, so this line runs only on
            ' success. A missing return element yields Nothing rather than an error.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The overload without userState passes Nothing, so completions of overlapping calls
        ''' started this way cannot be told apart in the handler.
        ''' </summary>
        Public Overloads Sub ff_gorevCalistiAsync(ByVal id As Integer, ByVal soncalisma As Date, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Delegating to the six-argument overload keeps the delegate setup and the InvokeAsync
            ' call in one place. soncalisma is written as xs:dateTime: a Date of Kind Utc ends in
            ' Z, a Local one carries the machine's offset and an Unspecified one carries no
            ' offset, so the Kind the caller sets decides how the server reads the moment.
            Me.ff_gorevCalistiAsync(id, soncalisma, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed arguments. A non-Nothing value already
        ''' used by a pending call on this instance is rejected, so use a distinct object per
        ''' concurrent call.
        ''' </summary>
        Public Overloads Sub ff_gorevCalistiAsync(ByVal id As Integer, ByVal soncalisma As Date, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused for every later call to this
            ' operation, so all completions of it go through one handler.
            If (Me.ff_gorevCalistiOperationCompleted Is Nothing) Then
                ' AddressOf yields a SendOrPostCallback bound to this instance. InvokeAsync
                ' receives this field, so the completion handler always belongs to the proxy
                ' object that started the call.
                Me.ff_gorevCalistiOperationCompleted = AddressOf Me.Onff_gorevCalistiOperationCompleted
            End If
            ' Returns at once. The completion is posted to the synchronization context captured
            ' here, so a call started on the Windows Forms UI thread raises its Completed event on
            ' that thread.
            Me.InvokeAsync("ff_gorevCalisti", New Object() {id, soncalisma, sNo, y, dil}, Me.ff_gorevCalistiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs for ff_gorevCalisti. The server's String sits at
        ''' index 0 of Results, the same slot the synchronous method casts.
        ''' </summary>
        Private Sub Onff_gorevCalistiOperationCompleted(ByVal arg As Object)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so this test
            ' mainly avoids building event arguments nobody will read. It reads the hidden backing
            ' field that the event declaration creates.
            If (Not (Me.ff_gorevCalistiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When no synchronization context was captured, as in a console program or a
                ' service, this RaiseEvent runs on a worker thread. Handlers that touch UI
                ' controls from such a call must marshal back themselves.
                RaiseEvent ff_gorevCalistiCompleted(Me, New ff_gorevCalistiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the settings and rate operations, this one returns only a String. Any status or
        ''' message text is whatever the server puts in it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevTanimiSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevTanimiSil(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Invoke blocks the calling thread until the response arrives or the proxy's Timeout
            ' runs out. A transport failure surfaces as a WebException and a server fault as a
            ' SoapException, so neither reaches the Return line.
            Dim results() As Object = Me.Invoke("ff_gorevTanimiSil", New Object() {id, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Callers that need to match completions to requests, or to cancel one particular call,
        ''' should use the overload that takes userState instead.
        ''' </summary>
        Public Overloads Sub ff_gorevTanimiSilAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_gorevTanimiSilAsync(id, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' A pending call started with a non-Nothing userState can be stopped with
        ''' CancelAsync(userState) from the base class. The Completed event then reports Cancelled
        ''' as True, and Results holds no usable value.
        ''' </summary>
        Public Overloads Sub ff_gorevTanimiSilAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_gorevTanimiSilOperationCompleted Is Nothing) Then
                Me.ff_gorevTanimiSilOperationCompleted = AddressOf Me.Onff_gorevTanimiSilOperationCompleted
            End If
            ' The argument array is built in the same order as in the synchronous
            ' ff_gorevTanimiSil, because both calls are matched against the one method description
            ' taken from that function's attributes.
            Me.InvokeAsync("ff_gorevTanimiSil", New Object() {id, sNo, y, dil}, Me.ff_gorevTanimiSilOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished ff_gorevTanimiSil call, whether the call succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onff_gorevTanimiSilOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_gorevTanimiSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole. Index 0 holds the String reply only when Error is
                ' Nothing and Cancelled is False.
                RaiseEvent ff_gorevTanimiSilCompleted(Me, New ff_gorevTanimiSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument is sent as the SOAPAction header. A server that dispatches
        ''' on that header needs it to match, even when the body element names are right.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevYoneticisiAyarlariniKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevYoneticisiAyarlariniKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteAyar() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The base64Binary data type makes the serializer write byteAyar as base64 text, which
            ' is about a third larger than the raw bytes. For example, 3,000 bytes go out as 4,000
            ' characters, so large payloads count more heavily against any request size limit on
            ' the server.
            Dim results() As Object = Me.Invoke("ff_gorevYoneticisiAyarlariniKaydet", New Object() {byteAyar, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_gorevYoneticisiAyarlariniKaydetAsync(ByVal byteAyar() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Only the userState differs from the full overload, and it is always Nothing here.
            Me.ff_gorevYoneticisiAyarlariniKaydetAsync(byteAyar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The proxy checks neither the length nor the content of byteAyar. Whatever bytes the
        ''' caller holds are encoded and sent as they are.
        ''' </summary>
        Public Overloads Sub ff_gorevYoneticisiAyarlariniKaydetAsync(ByVal byteAyar() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_gorevYoneticisiAyarlariniKaydetOperationCompleted Is Nothing) Then
                Me.ff_gorevYoneticisiAyarlariniKaydetOperationCompleted = AddressOf Me.Onff_gorevYoneticisiAyarlariniKaydetOperationCompleted
            End If
            ' The byte array goes in first, matching the order of the synchronous function, and is
            ' followed by the three trailing values shared by most operations here.
            Me.InvokeAsync("ff_gorevYoneticisiAyarlariniKaydet", New Object() {byteAyar, sNo, y, dil}, Me.ff_gorevYoneticisiAyarlariniKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gorevYoneticisiAyarlariniKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_gorevYoneticisiAyarlariniKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For this operation Results(0) is a String. Unlike the read operations below, the
                ' reply carries no bytes.
                RaiseEvent ff_gorevYoneticisiAyarlariniKaydetCompleted(Me, New ff_gorevYoneticisiAyarlariniKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the base64Binary data type is applied to the return value through the As
        ''' &lt;...&gt; syntax. The response element is therefore decoded from base64 back into
        ''' bytes before Invoke returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_gorevYoneticisiAyarlariniOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_gorevYoneticisiAyarlariniOku(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' id is sent as an xs:int with no range check. Zero or negative values reach the
            ' server unchanged.
            Dim results() As Object = Me.Invoke("ff_gorevYoneticisiAyarlariniOku", New Object() {id, sNo, y, dil})
            ' The Byte() return is also base64 on the wire. The payload format is set by the
            ' server and is not interpreted by this proxy.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_gorevYoneticisiAyarlariniOkuAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Starts the read without a userState. Overlapping reads started this way all come
            ' back through one handler and cannot be told apart by their state.
            Me.ff_gorevYoneticisiAyarlariniOkuAsync(id, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_gorevYoneticisiAyarlariniOkuAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_gorevYoneticisiAyarlariniOkuOperationCompleted Is Nothing) Then
                Me.ff_gorevYoneticisiAyarlariniOkuOperationCompleted = AddressOf Me.Onff_gorevYoneticisiAyarlariniOkuOperationCompleted
            End If
            ' The four values go in the same order as in the synchronous read. A reordering here
            ' would send id under the wrong element name without any compile error.
            Me.InvokeAsync("ff_gorevYoneticisiAyarlariniOku", New Object() {id, sNo, y, dil}, Me.ff_gorevYoneticisiAyarlariniOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_gorevYoneticisiAyarlariniOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_gorevYoneticisiAyarlariniOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives decoded bytes in Results(0). It should cope with both
                ' Nothing and a zero-length array, because the proxy does not inspect the content.
                RaiseEvent ff_gorevYoneticisiAyarlariniOkuCompleted(Me, New ff_gorevYoneticisiAyarlariniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two bounds are Strings rather than Date, so the proxy does no date formatting or
        ''' validation. The caller's exact text, culture and format go to the server as given, and
        ''' only the server decides how to parse them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kurListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kurListele(ByVal kurGrubu As Integer, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six items in contract order. The two bounds share the String type, so swapping them
            ' would still compile but would send each value under the other's element name.
            Dim results() As Object = Me.Invoke("ff_kurListele", New Object() {kurGrubu, baslangicTarihi, bitisTarihi, sNo, y, dil})
            ' The result stays raw bytes here. Turning them into rows or any other structure is
            ' left to the caller.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_kurListeleAsync(ByVal kurGrubu As Integer, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kurListeleAsync(kurGrubu, baslangicTarihi, bitisTarihi, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' kurGrubu leads the argument list, followed by the two text bounds, the same layout as
        ''' ff_kurKopyala below.
        ''' </summary>
        Public Overloads Sub ff_kurListeleAsync(ByVal kurGrubu As Integer, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_kurListeleOperationCompleted Is Nothing) Then
                Me.ff_kurListeleOperationCompleted = AddressOf Me.Onff_kurListeleOperationCompleted
            End If
            ' The array is built from the same six values in the same order as the synchronous
            ' call, so both paths produce the same request body.
            Me.InvokeAsync("ff_kurListele", New Object() {kurGrubu, baslangicTarihi, bitisTarihi, sNo, y, dil}, Me.ff_kurListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kurListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_kurListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success Results(0) holds the decoded bytes, exactly as the synchronous
                ' ff_kurListele would return them.
                RaiseEvent ff_kurListeleCompleted(Me, New ff_kurListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation returns a String reply, while its inputs match ff_kurListele in type and
        ''' position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kurKopyala", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kurKopyala(ByVal kurGrubu As Integer, ByVal referansTarih As String, ByVal kopyalanacakTarih As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' referansTarih and kopyalanacakTarih are both Strings, so the compiler cannot catch a
            ' swap. Keep this array and the parameter list in step whenever either changes.
            Dim results() As Object = Me.Invoke("ff_kurKopyala", New Object() {kurGrubu, referansTarih, kopyalanacakTarih, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_kurKopyalaAsync(ByVal kurGrubu As Integer, ByVal referansTarih As String, ByVal kopyalanacakTarih As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_kurKopyalaAsync(kurGrubu, referansTarih, kopyalanacakTarih, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_kurKopyalaAsync(ByVal kurGrubu As Integer, ByVal referansTarih As String, ByVal kopyalanacakTarih As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_kurKopyalaOperationCompleted Is Nothing) Then
                Me.ff_kurKopyalaOperationCompleted = AddressOf Me.Onff_kurKopyalaOperationCompleted
            End If
            ' A change to the parameter list has to be repeated in the synchronous function, in
            ' both async overloads and in both argument arrays. The wire format is fixed by
            ' whichever array is sent.
            Me.InvokeAsync("ff_kurKopyala", New Object() {kurGrubu, referansTarih, kopyalanacakTarih, sNo, y, dil}, Me.ff_kurKopyalaOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kurKopyalaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_kurKopyalaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) is the String reply when the call succeeded.
                RaiseEvent ff_kurKopyalaCompleted(Me, New ff_kurKopyalaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ff_xsltListesiOku takes only sNo, y and dil, which appear together in most operations
        ''' here, so its request body carries just those three elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_xsltListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_xsltListesiOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Three items in the same order as the parameters. Nothing else is sent.
            Dim results() As Object = Me.Invoke("ff_xsltListesiOku", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_xsltListesiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_xsltListesiOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_xsltListesiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_xsltListesiOkuOperationCompleted Is Nothing) Then
                Me.ff_xsltListesiOkuOperationCompleted = AddressOf Me.Onff_xsltListesiOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_xsltListesiOku", New Object() {sNo, y, dil}, Me.ff_xsltListesiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_xsltListesiOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_xsltListesiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_xsltListesiOkuCompleted(Me, New ff_xsltListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' xsltId is the only value that distinguishes one ff_xsltOku request from another sent
        ''' with the same trailing values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_xsltOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_xsltOku(ByVal xsltId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ff_xsltOku", New Object() {xsltId, sNo, y, dil})
            ' The bytes are returned as decoded. What they hold is decided by the server.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_xsltOkuAsync(ByVal xsltId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_xsltOkuAsync(xsltId, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as every other async overload in this class. The field is
        ''' assigned only on the first call and reused afterwards.
        ''' </summary>
        Public Overloads Sub ff_xsltOkuAsync(ByVal xsltId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_xsltOkuOperationCompleted Is Nothing) Then
                Me.ff_xsltOkuOperationCompleted = AddressOf Me.Onff_xsltOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_xsltOku", New Object() {xsltId, sNo, y, dil}, Me.ff_xsltOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_xsltOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_xsltOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) carries the decoded bytes for a successful ff_xsltOku call.
                RaiseEvent ff_xsltOkuCompleted(Me, New ff_xsltOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one sends no dil, so the request has three child
        ''' elements. Adding a parameter would also require the service contract to change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonCevirimKurlariOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonCevirimKurlariOku(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sirketid goes out as an xs:int, ahead of sNo and y.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonCevirimKurlariOku", New Object() {sirketid, sNo, y})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_konsolidasyonCevirimKurlariOkuAsync(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer)
            Me.ff_konsolidasyonCevirimKurlariOkuAsync(sirketid, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three-value argument list must stay in step with the synchronous version above,
        ''' since both calls share one method description.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonCevirimKurlariOkuAsync(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_konsolidasyonCevirimKurlariOkuOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonCevirimKurlariOkuOperationCompleted = AddressOf Me.Onff_konsolidasyonCevirimKurlariOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_konsolidasyonCevirimKurlariOku", New Object() {sirketid, sNo, y}, Me.ff_konsolidasyonCevirimKurlariOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonCevirimKurlariOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonCevirimKurlariOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success Results(0) holds the decoded bytes returned by the server.
                RaiseEvent ff_konsolidasyonCevirimKurlariOkuCompleted(Me, New ff_konsolidasyonCevirimKurlariOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dtYeniIdlerVeUlar is both sent and received. DataTable goes through its own XML
        ''' serialization support, so the table's contents travel in the request as well as coming
        ''' back in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonCevirimKurlariKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonCevirimKurlariKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsKonsolidasyonKurlari() As Byte, ByRef dtYeniIdlerVeUlar As DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' In the result array, index 0 holds the return value and index 1 holds the out value
            ' of dtYeniIdlerVeUlar. The server's response order fixes this layout.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonCevirimKurlariKaydet", New Object() {dsKonsolidasyonKurlari, dtYeniIdlerVeUlar, sNo, y, dil})
            ' The caller's table variable is overwritten with a new instance, so references kept
            ' to the old table will not see the returned rows.
            dtYeniIdlerVeUlar = CType(results(1),DataTable)
            ' By this point the caller's table has already been replaced, even if the returned
            ' String reports a problem, because the proxy never inspects that String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The async overloads take the table ByVal, so the caller's variable is never replaced.
        ''' The table still goes in the request at the same position as in the sync call.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonCevirimKurlariKaydetAsync(ByVal dsKonsolidasyonKurlari() As Byte, ByVal dtYeniIdlerVeUlar As DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' The table passed in is sent but never written back. The table returned by the server
            ' can only be read from the Completed arguments.
            Me.ff_konsolidasyonCevirimKurlariKaydetAsync(dsKonsolidasyonKurlari, dtYeniIdlerVeUlar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Whatever table the caller passes is serialized in its current state at the position
        ''' shown, exactly as in the synchronous call.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonCevirimKurlariKaydetAsync(ByVal dsKonsolidasyonKurlari() As Byte, ByVal dtYeniIdlerVeUlar As DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_konsolidasyonCevirimKurlariKaydetOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonCevirimKurlariKaydetOperationCompleted = AddressOf Me.Onff_konsolidasyonCevirimKurlariKaydetOperationCompleted
            End If
            ' The table is sent as the second item, matching the contract's parameter order, even
            ' though it is also an output.
            Me.InvokeAsync("ff_konsolidasyonCevirimKurlariKaydet", New Object() {dsKonsolidasyonKurlari, dtYeniIdlerVeUlar, sNo, y, dil}, Me.ff_konsolidasyonCevirimKurlariKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonCevirimKurlariKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonCevirimKurlariKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For this operation Results holds two items: the String reply at index 0 and the
                ' returned DataTable at index 1. An async caller gets the new table only from
                ' these event arguments.
                RaiseEvent ff_konsolidasyonCevirimKurlariKaydetCompleted(Me, New ff_konsolidasyonCevirimKurlariKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' tarih is a single String formatted by the caller, and no dil is sent, so the request has
        ''' three elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonCevirimKurlariOrtalamaBul", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonCevirimKurlariOrtalamaBul(ByVal tarih As String, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ff_konsolidasyonCevirimKurlariOrtalamaBul", New Object() {tarih, sNo, y})
            ' The reply comes back as raw decoded bytes. Any averaging or formatting lives on the
            ' server.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_konsolidasyonCevirimKurlariOrtalamaBulAsync(ByVal tarih As String, ByVal sNo As String, ByVal y As Integer)
            Me.ff_konsolidasyonCevirimKurlariOrtalamaBulAsync(tarih, sNo, y, Nothing)
        End Sub
        
        Public Overloads Sub ff_konsolidasyonCevirimKurlariOrtalamaBulAsync(ByVal tarih As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_konsolidasyonCevirimKurlariOrtalamaBulOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonCevirimKurlariOrtalamaBulOperationCompleted = AddressOf Me.Onff_konsolidasyonCevirimKurlariOrtalamaBulOperationCompleted
            End If
            ' Same three values in the same order as the synchronous
            ' ff_konsolidasyonCevirimKurlariOrtalamaBul.
            Me.InvokeAsync("ff_konsolidasyonCevirimKurlariOrtalamaBul", New Object() {tarih, sNo, y}, Me.ff_konsolidasyonCevirimKurlariOrtalamaBulOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonCevirimKurlariOrtalamaBulOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonCevirimKurlariOrtalamaBulCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_konsolidasyonCevirimKurlariOrtalamaBulCompleted(Me, New ff_konsolidasyonCevirimKurlariOrtalamaBulCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Integer ids come first and the base64 payload third. The serializer writes the
        ''' elements in exactly this order, so the list must match the contract's order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonMizanVerisiAl", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonMizanVerisiAl(ByVal konsolidasyonsirketid As Integer, ByVal sirketid As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsMizanByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' dsMizanByte is base64-encoded on the wire, so it grows by about a third. For
            ' example, 9,000 bytes become 12,000 characters of request body.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonMizanVerisiAl", New Object() {konsolidasyonsirketid, sirketid, dsMizanByte, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_konsolidasyonMizanVerisiAlAsync(ByVal konsolidasyonsirketid As Integer, ByVal sirketid As Integer, ByVal dsMizanByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_konsolidasyonMizanVerisiAlAsync(konsolidasyonsirketid, sirketid, dsMizanByte, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_konsolidasyonMizanVerisiAlAsync(ByVal konsolidasyonsirketid As Integer, ByVal sirketid As Integer, ByVal dsMizanByte() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_konsolidasyonMizanVerisiAlOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonMizanVerisiAlOperationCompleted = AddressOf Me.Onff_konsolidasyonMizanVerisiAlOperationCompleted
            End If
            ' The byte array is passed by reference into the argument array. The proxy makes no
            ' defensive copy of it before the request is sent.
            Me.InvokeAsync("ff_konsolidasyonMizanVerisiAl", New Object() {konsolidasyonsirketid, sirketid, dsMizanByte, sNo, y, dil}, Me.ff_konsolidasyonMizanVerisiAlOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonMizanVerisiAlOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonMizanVerisiAlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) holds the String reply once the call has succeeded.
                RaiseEvent ff_konsolidasyonMizanVerisiAlCompleted(Me, New ff_konsolidasyonMizanVerisiAlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sirketid is a String in this operation, while ff_konsolidasyonCevirimKurlariOku and
        ''' ff_konsolidasyonMizanVerisiAl take an Integer of the same name. Callers holding a
        ''' numeric id must turn it into text themselves, and the format of that text is up to them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonMizanVerileriListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonMizanVerileriListesiOku(ByVal sirketid As String, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' yil and ay are sent as given, with no range check in the proxy. Any validation of
            ' month or year happens on the server.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonMizanVerileriListesiOku", New Object() {sirketid, yil, ay, sNo, y})
            ' The decoded bytes are returned as they are. An empty result and a missing result
            ' reach the caller differently, as a zero-length array or as Nothing.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_konsolidasyonMizanVerileriListesiOkuAsync(ByVal sirketid As String, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer)
            ' As elsewhere, this overload passes Nothing as userState, so its completions carry no
            ' state of their own.
            Me.ff_konsolidasyonMizanVerileriListesiOkuAsync(sirketid, yil, ay, sNo, y, Nothing)
        End Sub
        
        Public Overloads Sub ff_konsolidasyonMizanVerileriListesiOkuAsync(ByVal sirketid As String, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_konsolidasyonMizanVerileriListesiOkuOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonMizanVerileriListesiOkuOperationCompleted = AddressOf Me.Onff_konsolidasyonMizanVerileriListesiOkuOperationCompleted
            End If
            ' Five values go out, with no dil, in the same order as the synchronous call. yil and
            ' ay are adjacent Integers, so a swap here would compile and go unnoticed.
            Me.InvokeAsync("ff_konsolidasyonMizanVerileriListesiOku", New Object() {sirketid, yil, ay, sNo, y}, Me.ff_konsolidasyonMizanVerileriListesiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonMizanVerileriListesiOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonMizanVerileriListesiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) holds the decoded bytes on success. As with every handler here, Error
                ' must be checked first.
                RaiseEvent ff_konsolidasyonMizanVerileriListesiOkuCompleted(Me, New ff_konsolidasyonMizanVerileriListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
