' Client-side SOAP calls to a remote web service, built on SoapHttpClientProtocol. Blocking
' functions pass their arguments by position to the base class's Invoke and cast the returned
' object array. Async subs start the same call through InvokeAsync and route completion through a
' lazily cached delegate field to a private handler. That handler wraps the
' InvokeCompletedEventArgs in an operation-specific event-args object and raises the matching
' Completed event only when a subscriber exists. Most replies are base64-encoded byte arrays that
' this class neither builds nor parses. Every argument list ends with sNo, y and dil after the
' operation-specific values.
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
        Public Overloads Sub ff_ceviriMesajiKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then kept in its field, so later
            ' calls of this operation reuse one callback pointing at the private handler below
            ' instead of allocating a new delegate each time.
            If (Me.ff_ceviriMesajiKaydetOperationCompleted Is Nothing) Then
                Me.ff_ceviriMesajiKaydetOperationCompleted = AddressOf Me.Onff_ceviriMesajiKaydetOperationCompleted
            End If
            ' The array order must match the service method's parameter order, because the SOAP
            ' serializer maps values by position, not by name. Swapping two entries of the same
            ' type would send them under each other's element without any error. userState comes
            ' back unchanged in the completion arguments.
            Me.InvokeAsync("ff_ceviriMesajiKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_ceviriMesajiKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ceviriMesajiKaydetOperationCompleted(ByVal arg As Object)
            ' VB keeps event subscribers in a hidden backing field named after the event plus
            ' "Event". That field is Nothing while nobody is subscribed, so with no subscriber the
            ' result, error or cancellation is dropped without notice.
            If (Not (Me.ff_ceviriMesajiKaydetCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, so the cast
                ' needs no type test. Its Results array carries the return value at index 0 and
                ' any output parameters after it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across as they are, so a failed or
                ' cancelled call still raises the event, and the subscriber learns of the failure
                ' only through Error.
                RaiseEvent ff_ceviriMesajiKaydetCompleted(Me, New ff_ceviriMesajiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ceviriOner", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ceviriOner(ByVal modul As String, ByVal tasarim As Boolean, ByVal servis As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Invoke blocks the calling thread until the response arrives. A SOAP fault or
            ' transport failure is thrown as an exception rather than returned. modul, tasarim and
            ' servis go ahead of the common trailing trio.
            Dim results() As Object = Me.Invoke("ff_ceviriOner", New Object() {modul, tasarim, servis, sNo, y, dil})
            ' Element 0 is the return value, already decoded from base64 into bytes. If the reply
            ' carries no payload, CType of Nothing yields Nothing, so callers should be ready for
            ' a Nothing array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_ceviriOnerAsync(ByVal modul As String, ByVal tasarim As Boolean, ByVal servis As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passes Nothing as userState, so this call's completion event carries no state with
            ' which to tell it apart from another pending call.
            Me.ff_ceviriOnerAsync(modul, tasarim, servis, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_ceviriOnerAsync(ByVal modul As String, ByVal tasarim As Boolean, ByVal servis As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback is cached on first use. After that, one delegate instance serves every
            ' pending ff_ceviriOner call made on this proxy instance.
            If (Me.ff_ceviriOnerOperationCompleted Is Nothing) Then
                Me.ff_ceviriOnerOperationCompleted = AddressOf Me.Onff_ceviriOnerOperationCompleted
            End If
            ' The values appear in the same six-element order as in the blocking ff_ceviriOner.
            ' The two forms must change together if the service signature changes.
            Me.InvokeAsync("ff_ceviriOner", New Object() {modul, tasarim, servis, sNo, y, dil}, Me.ff_ceviriOnerOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ceviriOnerOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the returned bytes are simply discarded.
            If (Not (Me.ff_ceviriOnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ceviriOnerCompleted(Me, New ff_ceviriOnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ceviriMesajlariniUret", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ceviriMesajlariniUret(ByVal modul As String, ByVal tasarim As Boolean, ByVal servis As Boolean, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByRef dtYeniler As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' dtYeniler is a ByRef parameter, so it is written into the request and also expected
            ' back in the response. The table therefore travels in both directions.
            Dim results() As Object = Me.Invoke("ff_ceviriMesajlariniUret", New Object() {modul, tasarim, servis, bytKayit, dtYeniler, sNo, y, dil})
            ' Output values follow the return value in the results array, so results(1) is the
            ' table the service sent back. The assignment replaces the caller's variable with that
            ' newly deserialized table; the object passed in is not modified.
            dtYeniler = CType(results(1),System.Data.DataTable)
            ' results(0) is the string return value. Both lines read the same array, so their
            ' order has no effect.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_ceviriMesajlariniUretAsync(ByVal modul As String, ByVal tasarim As Boolean, ByVal servis As Boolean, ByVal bytKayit() As Byte, ByVal dtYeniler As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' The async overloads take dtYeniler ByVal, so the caller's variable is never
            ' replaced. The table the service returns is reachable only through the Results
            ' carried by the completion event, at index 1.
            Me.ff_ceviriMesajlariniUretAsync(modul, tasarim, servis, bytKayit, dtYeniler, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_ceviriMesajlariniUretAsync(ByVal modul As String, ByVal tasarim As Boolean, ByVal servis As Boolean, ByVal bytKayit() As Byte, ByVal dtYeniler As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_ceviriMesajlariniUretOperationCompleted Is Nothing) Then
                Me.ff_ceviriMesajlariniUretOperationCompleted = AddressOf Me.Onff_ceviriMesajlariniUretOperationCompleted
            End If
            ' bytKayit is base64-encoded into the request and dtYeniler is serialized as sent.
            ' Eight values in the same order as the blocking call.
            Me.InvokeAsync("ff_ceviriMesajlariniUret", New Object() {modul, tasarim, servis, bytKayit, dtYeniler, sNo, y, dil}, Me.ff_ceviriMesajlariniUretOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ceviriMesajlariniUretOperationCompleted(ByVal arg As Object)
            ' Results here holds two entries, the string at index 0 and the returned table at
            ' index 1, both passed on unchanged inside the event arguments.
            If (Not (Me.ff_ceviriMesajlariniUretCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ceviriMesajlariniUretCompleted(Me, New ff_ceviriMesajlariniUretCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ulkeListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ulkeListele(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Only the three common arguments are sent. The whole answer comes back as a single
            ' opaque byte array that the caller must decode itself.
            Dim results() As Object = Me.Invoke("ff_ulkeListele", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_ulkeListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Delegates to the userState overload with Nothing.
            Me.ff_ulkeListeleAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_ulkeListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazily cached callback, as with the other operations of this class.
            If (Me.ff_ulkeListeleOperationCompleted Is Nothing) Then
                Me.ff_ulkeListeleOperationCompleted = AddressOf Me.Onff_ulkeListeleOperationCompleted
            End If
            ' A three-element argument array, matching the blocking ff_ulkeListele exactly.
            Me.InvokeAsync("ff_ulkeListele", New Object() {sNo, y, dil}, Me.ff_ulkeListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ulkeListeleOperationCompleted(ByVal arg As Object)
            ' Raises ff_ulkeListeleCompleted only if a handler is attached; otherwise the bytes
            ' are dropped.
            If (Not (Me.ff_ulkeListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ulkeListeleCompleted(Me, New ff_ulkeListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ulkeOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ulkeOku(ByVal ulkeId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' ulkeId precedes the common trio. No range check is made here, so zero or negative
            ' ids reach the service as they are, and the reply for that id arrives as bytes.
            Dim results() As Object = Me.Invoke("ff_ulkeOku", New Object() {ulkeId, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_ulkeOkuAsync(ByVal ulkeId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_ulkeOkuAsync(ulkeId, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_ulkeOkuAsync(ByVal ulkeId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' First use stores the handler delegate; later calls reuse it.
            If (Me.ff_ulkeOkuOperationCompleted Is Nothing) Then
                Me.ff_ulkeOkuOperationCompleted = AddressOf Me.Onff_ulkeOkuOperationCompleted
            End If
            ' ulkeId first, then sNo, y and dil, the same order as the blocking form.
            Me.InvokeAsync("ff_ulkeOku", New Object() {ulkeId, sNo, y, dil}, Me.ff_ulkeOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ulkeOkuOperationCompleted(ByVal arg As Object)
            ' Silent when unsubscribed. The event args receive the raw Results array, whose first
            ' entry is the byte array.
            If (Not (Me.ff_ulkeOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ulkeOkuCompleted(Me, New ff_ulkeOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ulkeKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ulkeKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' bytKayit is base64-encoded into the request without inspection. The reply is a plain
            ' string taken from results(0).
            Dim results() As Object = Me.Invoke("ff_ulkeKaydet", New Object() {bytKayit, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_ulkeKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_ulkeKaydetAsync(bytKayit, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_ulkeKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_ulkeKaydetOperationCompleted Is Nothing) Then
                Me.ff_ulkeKaydetOperationCompleted = AddressOf Me.Onff_ulkeKaydetOperationCompleted
            End If
            ' bytKayit must stay first in the array to match the service's first parameter
            ' element.
            Me.InvokeAsync("ff_ulkeKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_ulkeKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ulkeKaydetOperationCompleted(ByVal arg As Object)
            ' The string reply reaches subscribers only through the event args built from Results.
            If (Not (Me.ff_ulkeKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ulkeKaydetCompleted(Me, New ff_ulkeKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketYevmiyeTarihiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketYevmiyeTarihiOku(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sirketId precedes the common trio. The reply is returned as bytes, undecoded.
            Dim results() As Object = Me.Invoke("ff_sirketYevmiyeTarihiOku", New Object() {sirketId, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_sirketYevmiyeTarihiOkuAsync(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_sirketYevmiyeTarihiOkuAsync(sirketId, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_sirketYevmiyeTarihiOkuAsync(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_sirketYevmiyeTarihiOkuOperationCompleted Is Nothing) Then
                Me.ff_sirketYevmiyeTarihiOkuOperationCompleted = AddressOf Me.Onff_sirketYevmiyeTarihiOkuOperationCompleted
            End If
            ' Same four-value order as the blocking ff_sirketYevmiyeTarihiOku.
            Me.InvokeAsync("ff_sirketYevmiyeTarihiOku", New Object() {sirketId, sNo, y, dil}, Me.ff_sirketYevmiyeTarihiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketYevmiyeTarihiOkuOperationCompleted(ByVal arg As Object)
            ' Dropped when no handler is attached, including errors.
            If (Not (Me.ff_sirketYevmiyeTarihiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketYevmiyeTarihiOkuCompleted(Me, New ff_sirketYevmiyeTarihiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketYevmiyeTarihiDegistir", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketYevmiyeTarihiDegistir(ByVal sirketId As Integer, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' tarih travels as plain text. Any date format the service expects must already be
            ' applied by the caller, because nothing here parses or validates it. The reply is a
            ' string.
            Dim results() As Object = Me.Invoke("ff_sirketYevmiyeTarihiDegistir", New Object() {sirketId, tarih, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_sirketYevmiyeTarihiDegistirAsync(ByVal sirketId As Integer, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_sirketYevmiyeTarihiDegistirAsync(sirketId, tarih, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_sirketYevmiyeTarihiDegistirAsync(ByVal sirketId As Integer, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_sirketYevmiyeTarihiDegistirOperationCompleted Is Nothing) Then
                Me.ff_sirketYevmiyeTarihiDegistirOperationCompleted = AddressOf Me.Onff_sirketYevmiyeTarihiDegistirOperationCompleted
            End If
            ' sirketId, tarih, then the trio; a mismatch with the service's order would swap
            ' values without a type error only where types agree.
            Me.InvokeAsync("ff_sirketYevmiyeTarihiDegistir", New Object() {sirketId, tarih, sNo, y, dil}, Me.ff_sirketYevmiyeTarihiDegistirOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketYevmiyeTarihiDegistirOperationCompleted(ByVal arg As Object)
            ' Raises ff_sirketYevmiyeTarihiDegistirCompleted with the string reply in Results(0).
            If (Not (Me.ff_sirketYevmiyeTarihiDegistirCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketYevmiyeTarihiDegistirCompleted(Me, New ff_sirketYevmiyeTarihiDegistirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketIslemYap", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketIslemYap(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' islemTuru is written by the XML serializer according to the IslemTuru type and
            ' placed between bytKayit and sNo. bytKayit is sent base64-encoded.
            Dim results() As Object = Me.Invoke("ff_sirketIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_sirketIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_sirketIslemYapAsync(bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_sirketIslemYapAsync(ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_sirketIslemYapOperationCompleted Is Nothing) Then
                Me.ff_sirketIslemYapOperationCompleted = AddressOf Me.Onff_sirketIslemYapOperationCompleted
            End If
            ' Five values in the same order as the blocking ff_sirketIslemYap.
            Me.InvokeAsync("ff_sirketIslemYap", New Object() {bytKayit, islemTuru, sNo, y, dil}, Me.ff_sirketIslemYapOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketIslemYapOperationCompleted(ByVal arg As Object)
            ' Ignored when unsubscribed. Otherwise, the string reply and any error pass through to
            ' the event args.
            If (Not (Me.ff_sirketIslemYapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketIslemYapCompleted(Me, New ff_sirketIslemYapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_grupIciFirmaCariKartlariListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_grupIciFirmaCariKartlariListele(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Takes only the common trio and returns a byte array, with the same shape as
            ' ff_ulkeListele.
            Dim results() As Object = Me.Invoke("ff_grupIciFirmaCariKartlariListele", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_grupIciFirmaCariKartlariListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_grupIciFirmaCariKartlariListeleAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_grupIciFirmaCariKartlariListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_grupIciFirmaCariKartlariListeleOperationCompleted Is Nothing) Then
                Me.ff_grupIciFirmaCariKartlariListeleOperationCompleted = AddressOf Me.Onff_grupIciFirmaCariKartlariListeleOperationCompleted
            End If
            ' Three-element argument array, matching the blocking call.
            Me.InvokeAsync("ff_grupIciFirmaCariKartlariListele", New Object() {sNo, y, dil}, Me.ff_grupIciFirmaCariKartlariListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_grupIciFirmaCariKartlariListeleOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned bytes are discarded.
            If (Not (Me.ff_grupIciFirmaCariKartlariListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_grupIciFirmaCariKartlariListeleCompleted(Me, New ff_grupIciFirmaCariKartlariListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonCariKartlariListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonCariKartlariListele(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The same three arguments in and one byte array out. Decoding is left to the caller.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonCariKartlariListele", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_konsolidasyonCariKartlariListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_konsolidasyonCariKartlariListeleAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_konsolidasyonCariKartlariListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_konsolidasyonCariKartlariListeleOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonCariKartlariListeleOperationCompleted = AddressOf Me.Onff_konsolidasyonCariKartlariListeleOperationCompleted
            End If
            ' Same argument order as the blocking ff_konsolidasyonCariKartlariListele.
            Me.InvokeAsync("ff_konsolidasyonCariKartlariListele", New Object() {sNo, y, dil}, Me.ff_konsolidasyonCariKartlariListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonCariKartlariListeleOperationCompleted(ByVal arg As Object)
            ' Raises the Completed event only when a handler exists.
            If (Not (Me.ff_konsolidasyonCariKartlariListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_konsolidasyonCariKartlariListeleCompleted(Me, New ff_konsolidasyonCariKartlariListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ikPersonelEksikBilgileriRaporu", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ikPersonelEksikBilgileriRaporu(ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' yil and ay are two integers sent before the common trio. Nothing here checks their
            ' range, so a value such as ay = 13 goes to the service unchanged.
            Dim results() As Object = Me.Invoke("ff_ikPersonelEksikBilgileriRaporu", New Object() {yil, ay, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_ikPersonelEksikBilgileriRaporuAsync(ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_ikPersonelEksikBilgileriRaporuAsync(yil, ay, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_ikPersonelEksikBilgileriRaporuAsync(ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_ikPersonelEksikBilgileriRaporuOperationCompleted Is Nothing) Then
                Me.ff_ikPersonelEksikBilgileriRaporuOperationCompleted = AddressOf Me.Onff_ikPersonelEksikBilgileriRaporuOperationCompleted
            End If
            ' yil must stay ahead of ay; both are Integer, so swapping them would compile and send
            ' the wrong values.
            Me.InvokeAsync("ff_ikPersonelEksikBilgileriRaporu", New Object() {yil, ay, sNo, y, dil}, Me.ff_ikPersonelEksikBilgileriRaporuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ikPersonelEksikBilgileriRaporuOperationCompleted(ByVal arg As Object)
            ' Silent when unsubscribed. Otherwise, Results(0) holds the report bytes.
            If (Not (Me.ff_ikPersonelEksikBilgileriRaporuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_ikPersonelEksikBilgileriRaporuCompleted(Me, New ff_ikPersonelEksikBilgileriRaporuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullaniciEsitlemeOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullaniciEsitlemeOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Common trio only. The reply is an opaque byte array.
            Dim results() As Object = Me.Invoke("ff_kullaniciEsitlemeOku", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciEsitlemeOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_kullaniciEsitlemeOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciEsitlemeOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_kullaniciEsitlemeOkuOperationCompleted Is Nothing) Then
                Me.ff_kullaniciEsitlemeOkuOperationCompleted = AddressOf Me.Onff_kullaniciEsitlemeOkuOperationCompleted
            End If
            ' Three values in the same order as the blocking form.
            Me.InvokeAsync("ff_kullaniciEsitlemeOku", New Object() {sNo, y, dil}, Me.ff_kullaniciEsitlemeOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullaniciEsitlemeOkuOperationCompleted(ByVal arg As Object)
            ' Raises ff_kullaniciEsitlemeOkuCompleted only if someone is listening.
            If (Not (Me.ff_kullaniciEsitlemeOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullaniciEsitlemeOkuCompleted(Me, New ff_kullaniciEsitlemeOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullaniciGecerlilikKontrolu", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullaniciGecerlilikKontrolu(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As System.Data.DataSet
            ' Unlike the byte-array operations, this reply is a DataSet that the XML serializer
            ' rebuilds from the schema and data carried in the response.
            Dim results() As Object = Me.Invoke("ff_kullaniciGecerlilikKontrolu", New Object() {sNo, y, dil})
            ' The cast passes Nothing through if the response holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciGecerlilikKontroluAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards with a Nothing userState.
            Me.ff_kullaniciGecerlilikKontroluAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_kullaniciGecerlilikKontroluAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Callback cached on first use.
            If (Me.ff_kullaniciGecerlilikKontroluOperationCompleted Is Nothing) Then
                Me.ff_kullaniciGecerlilikKontroluOperationCompleted = AddressOf Me.Onff_kullaniciGecerlilikKontroluOperationCompleted
            End If
            ' Same three-value order as the blocking ff_kullaniciGecerlilikKontrolu.
            Me.InvokeAsync("ff_kullaniciGecerlilikKontrolu", New Object() {sNo, y, dil}, Me.ff_kullaniciGecerlilikKontroluOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kullaniciGecerlilikKontroluOperationCompleted(ByVal arg As Object)
            ' The DataSet reply reaches subscribers inside the event args via Results(0).
            If (Not (Me.ff_kullaniciGecerlilikKontroluCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kullaniciGecerlilikKontroluCompleted(Me, New ff_kullaniciGecerlilikKontroluCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kullanimKilavuzuListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kullanimKilavuzuListele(ByVal modul As String, ByVal formAdi As String, ByVal formTuru As Integer, ByVal maliyettipi As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four operation-specific values come before the common trio: two strings, then
            ' formTuru and maliyettipi as unchecked integers. Their order must mirror the service
            ' signature.
            Dim results() As Object = Me.Invoke("ff_kullanimKilavuzuListele", New Object() {modul, formAdi, formTuru, maliyettipi, sNo, y, dil})
            ' The result is cast straight to a byte array, with the same Nothing behaviour as the
            ' other byte-returning calls.
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
