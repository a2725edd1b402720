' Wraps a set of remote SOAP operations reached over HTTP, offering each one as a blocking
' function and as an event-based asynchronous pair. Each blocking function packs its arguments
' into an object array in signature order, passes it to the base class Invoke under the operation
' name, and casts the first reply element to the declared return type. Each async overload caches
' a completion delegate in a per-operation field, starts InvokeAsync, and a private handler then
' raises the matching Completed event with a typed arguments object. The classes at the end hold a
' finished call's results, and reading Result first rethrows any error or cancellation from that
' call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces in this attribute must match the
        ''' service's contract exactly. Literal use with Wrapped style sends each parameter as a
        ''' child element of one wrapper element named after the operation. If any of these values
        ''' is changed, the server either rejects the request or cannot match it to the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_evrakSablonSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_evrakSablonSil(ByVal silinenSablonId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Invoke blocks until the reply arrives and binds the array to the message parts by
            ' position, so the element order must follow the parameter list. A SOAP fault from the
            ' server surfaces here as a SoapException, and a transport failure surfaces as a
            ' WebException.
            Dim results() As Object = Me.Invoke("ff_evrakSablonSil", New Object() {silinenSablonId, sNo, y, dil})
            ' Element zero of the reply array is the operation's return value; if the server sends
            ' no value, the caller receives Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Such a call can still run, but it cannot be singled out
        ''' later by CancelAsync, and handlers cannot tell it apart from other calls.
        ''' </summary>
        Public Overloads Sub ff_evrakSablonSilAsync(ByVal silinenSablonId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_evrakSablonSilAsync(silinenSablonId, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the Completed event arguments, so a caller can match
        ''' each result to its request. The base class rejects a userState that is already tied to a
        ''' pending call.
        ''' </summary>
        Public Overloads Sub ff_evrakSablonSilAsync(ByVal silinenSablonId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is created on the first async call only and then reused, so later calls
            ' do not allocate a new one.
            If (Me.ff_evrakSablonSilOperationCompleted Is Nothing) Then
                Me.ff_evrakSablonSilOperationCompleted = AddressOf Me.Onff_evrakSablonSilOperationCompleted
            End If
            ' Returns at once. When the call finishes, the cached delegate runs through the
            ' asynchronous operation support that the event-based pattern uses, normally on the
            ' synchronization context of the calling thread, such as a UI thread.
            Me.InvokeAsync("ff_evrakSablonSil", New Object() {silinenSablonId, sNo, y, dil}, Me.ff_evrakSablonSilOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs that the base class built for this call, carrying
        ''' the reply array, any exception, the cancellation flag and the caller's userState.
        ''' </summary>
        Private Sub Onff_evrakSablonSilOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate so that no arguments object is built when nothing
            ' has subscribed. Without a subscriber, the result of the call is simply dropped.
            If (Not (Me.ff_evrakSablonSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array goes into the typed arguments unchanged. Any error is only
                ' rethrown when a handler reads Result, so a handler should check Error or
                ' Cancelled first.
                RaiseEvent ff_evrakSablonSilCompleted(Me, New ff_evrakSablonSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eleven arguments of mixed types travel in a fixed order. Swapping two parameters of the
        ''' same type, such as the two company ids or the two years, still compiles but sends the
        ''' values under the wrong element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketKopyalama", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketKopyalama(ByVal kaynakSirketId As Integer, ByVal hedefSirketId As Integer, ByVal kaynakYil As Integer, ByVal hedefYil As Integer, ByVal tanimlamalar As String, ByVal baglantilar As String, ByVal kartVeSiniflar As String, ByVal olmayanlariKopyala As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The array order here must match both the parameter list and the async overload
            ' below. A mismatch between them would make the blocking and async paths send
            ' different requests for the same arguments.
            Dim results() As Object = Me.Invoke("ff_sirketKopyalama", New Object() {kaynakSirketId, hedefSirketId, kaynakYil, hedefYil, tanimlamalar, baglantilar, kartVeSiniflar, olmayanlariKopyala, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_sirketKopyalamaAsync(ByVal kaynakSirketId As Integer, ByVal hedefSirketId As Integer, ByVal kaynakYil As Integer, ByVal hedefYil As Integer, ByVal tanimlamalar As String, ByVal baglantilar As String, ByVal kartVeSiniflar As String, ByVal olmayanlariKopyala As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_sirketKopyalamaAsync(kaynakSirketId, hedefSirketId, kaynakYil, hedefYil, tanimlamalar, baglantilar, kartVeSiniflar, olmayanlariKopyala, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the same eleven-element array as the blocking version, so both paths produce an
        ''' identical request body.
        ''' </summary>
        Public Overloads Sub ff_sirketKopyalamaAsync(ByVal kaynakSirketId As Integer, ByVal hedefSirketId As Integer, ByVal kaynakYil As Integer, ByVal hedefYil As Integer, ByVal tanimlamalar As String, ByVal baglantilar As String, ByVal kartVeSiniflar As String, ByVal olmayanlariKopyala As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_sirketKopyalamaOperationCompleted Is Nothing) Then
                Me.ff_sirketKopyalamaOperationCompleted = AddressOf Me.Onff_sirketKopyalamaOperationCompleted
            End If
            Me.InvokeAsync("ff_sirketKopyalama", New Object() {kaynakSirketId, hedefSirketId, kaynakYil, hedefYil, tanimlamalar, baglantilar, kartVeSiniflar, olmayanlariKopyala, sNo, y, dil}, Me.ff_sirketKopyalamaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ff_sirketKopyalamaCompleted, and only when at least one handler is attached.
        ''' </summary>
        Private Sub Onff_sirketKopyalamaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_sirketKopyalamaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_sirketKopyalamaCompleted(Me, New ff_sirketKopyalamaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one takes no dil argument and returns a Boolean
        ''' instead of a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_errorKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_errorKaydet(ByVal kullaniciadi As String, ByVal str As String, ByVal sNo As String, ByVal y As Integer) As Boolean
            Dim results() As Object = Me.Invoke("ff_errorKaydet", New Object() {kullaniciadi, str, sNo, y})
            ' Under Visual Basic conversion rules, a missing reply value becomes False rather than
            ' an error. A server that sends nothing therefore looks the same to the caller as one
            ' that answered False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ff_errorKaydetAsync(ByVal kullaniciadi As String, ByVal str As String, ByVal sNo As String, ByVal y As Integer)
            Me.ff_errorKaydetAsync(kullaniciadi, str, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching and InvokeAsync hand-off as the other operations, keyed by
        ''' the operation name ff_errorKaydet.
        ''' </summary>
        Public Overloads Sub ff_errorKaydetAsync(ByVal kullaniciadi As String, ByVal str As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_errorKaydetOperationCompleted Is Nothing) Then
                Me.ff_errorKaydetOperationCompleted = AddressOf Me.Onff_errorKaydetOperationCompleted
            End If
            Me.InvokeAsync("ff_errorKaydet", New Object() {kullaniciadi, str, sNo, y}, Me.ff_errorKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_errorKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_errorKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_errorKaydetCompleted(Me, New ff_errorKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is deserialized into a DataSet, which is rebuilt on the client from the schema
        ''' and data the server sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kasaBankaBakiyeOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kasaBankaBakiyeOku(ByVal kaynak As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ff_kasaBankaBakiyeOku", New Object() {kaynak, yil, ay, sNo, y})
            ' The caller receives the deserialized DataSet directly. If the reply element is
            ' absent, this returns Nothing, so callers should test for Nothing before reading its
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ff_kasaBankaBakiyeOkuAsync(ByVal kaynak As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer)
            Me.ff_kasaBankaBakiyeOkuAsync(kaynak, yil, ay, sNo, y, Nothing)
        End Sub
        
        Public Overloads Sub ff_kasaBankaBakiyeOkuAsync(ByVal kaynak As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_kasaBankaBakiyeOkuOperationCompleted Is Nothing) Then
                Me.ff_kasaBankaBakiyeOkuOperationCompleted = AddressOf Me.Onff_kasaBankaBakiyeOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_kasaBankaBakiyeOku", New Object() {kaynak, yil, ay, sNo, y}, Me.ff_kasaBankaBakiyeOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kasaBankaBakiyeOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_kasaBankaBakiyeOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kasaBankaBakiyeOkuCompleted(Me, New ff_kasaBankaBakiyeOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments as ff_kasaBankaBakiyeOku plus derinlik, which is placed fourth.
        ''' The array below must keep that position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kasaBankaBakiyeRapor", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kasaBankaBakiyeRapor(ByVal kaynak As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal derinlik As Integer, ByVal sNo As String, ByVal y As Integer) As System.Data.DataSet
            ' derinlik sits between ay and sNo. For example, kaynak 1, yil 2020, ay 3 and derinlik
            ' 2 become the array {1, 2020, 3, 2, sNo, y}.
            Dim results() As Object = Me.Invoke("ff_kasaBankaBakiyeRapor", New Object() {kaynak, yil, ay, derinlik, sNo, y})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ff_kasaBankaBakiyeRaporAsync(ByVal kaynak As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal derinlik As Integer, ByVal sNo As String, ByVal y As Integer)
            Me.ff_kasaBankaBakiyeRaporAsync(kaynak, yil, ay, derinlik, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the blocking report call, with the same six-element array in the same order.
        ''' </summary>
        Public Overloads Sub ff_kasaBankaBakiyeRaporAsync(ByVal kaynak As Integer, ByVal yil As Integer, ByVal ay As Integer, ByVal derinlik As Integer, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_kasaBankaBakiyeRaporOperationCompleted Is Nothing) Then
                Me.ff_kasaBankaBakiyeRaporOperationCompleted = AddressOf Me.Onff_kasaBankaBakiyeRaporOperationCompleted
            End If
            Me.InvokeAsync("ff_kasaBankaBakiyeRapor", New Object() {kaynak, yil, ay, derinlik, sNo, y}, Me.ff_kasaBankaBakiyeRaporOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kasaBankaBakiyeRaporOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_kasaBankaBakiyeRaporCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kasaBankaBakiyeRaporCompleted(Me, New ff_kasaBankaBakiyeRaporCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both DataTable arguments are serialized into the request as XML with their schema. XML
        ''' serialization of a DataTable fails when its TableName is empty, so both tables need a
        ''' name before the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kasaBankaBakiyeKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_kasaBankaBakiyeKaydet(ByVal yil As Integer, ByVal ay As Integer, ByVal tListe As System.Data.DataTable, ByVal tMail As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer) As String
            ' The tables are written out as they stand when Invoke runs. Changes made to them
            ' afterwards do not affect the request already sent.
            Dim results() As Object = Me.Invoke("ff_kasaBankaBakiyeKaydet", New Object() {yil, ay, tListe, tMail, sNo, y})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_kasaBankaBakiyeKaydetAsync(ByVal yil As Integer, ByVal ay As Integer, ByVal tListe As System.Data.DataTable, ByVal tMail As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer)
            Me.ff_kasaBankaBakiyeKaydetAsync(yil, ay, tListe, tMail, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataTables are serialized when the request is actually written. Changing them from
        ''' another thread before the call completes can change what is sent.
        ''' </summary>
        Public Overloads Sub ff_kasaBankaBakiyeKaydetAsync(ByVal yil As Integer, ByVal ay As Integer, ByVal tListe As System.Data.DataTable, ByVal tMail As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_kasaBankaBakiyeKaydetOperationCompleted Is Nothing) Then
                Me.ff_kasaBankaBakiyeKaydetOperationCompleted = AddressOf Me.Onff_kasaBankaBakiyeKaydetOperationCompleted
            End If
            Me.InvokeAsync("ff_kasaBankaBakiyeKaydet", New Object() {yil, ay, tListe, tMail, sNo, y}, Me.ff_kasaBankaBakiyeKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_kasaBankaBakiyeKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_kasaBankaBakiyeKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_kasaBankaBakiyeKaydetCompleted(Me, New ff_kasaBankaBakiyeKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One of the simpler operations: a module name plus the two values shared by every
        ''' operation here, answered with a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_versiyonGunluguOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_versiyonGunluguOku(ByVal moduladi As String, ByVal sNo As String, ByVal y As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ff_versiyonGunluguOku", New Object() {moduladi, sNo, y})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ff_versiyonGunluguOkuAsync(ByVal moduladi As String, ByVal sNo As String, ByVal y As Integer)
            Me.ff_versiyonGunluguOkuAsync(moduladi, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the completion delegate and starts the call, in the same way as every
        ''' other async overload in the class.
        ''' </summary>
        Public Overloads Sub ff_versiyonGunluguOkuAsync(ByVal moduladi As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_versiyonGunluguOkuOperationCompleted Is Nothing) Then
                Me.ff_versiyonGunluguOkuOperationCompleted = AddressOf Me.Onff_versiyonGunluguOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_versiyonGunluguOku", New Object() {moduladi, sNo, y}, Me.ff_versiyonGunluguOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_versiyonGunluguOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_versiyonGunluguOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_versiyonGunluguOkuCompleted(Me, New ff_versiyonGunluguOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return value arrives as base64 text inside the reply element, and the serializer
        ''' decodes it into a byte array. The meaning of those bytes is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonYapisiOranlariOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonYapisiOranlariOku(ByVal sirketid As String, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ff_konsolidasyonYapisiOranlariOku", New Object() {sirketid, tarih, sNo, y})
            ' Returns the decoded byte array, or Nothing if the server sent no element.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_konsolidasyonYapisiOranlariOkuAsync(ByVal sirketid As String, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer)
            Me.ff_konsolidasyonYapisiOranlariOkuAsync(sirketid, tarih, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' Here sirketid is a string, while the next two operations take it as an Integer, so
        ''' callers must pass a matching type to each.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonYapisiOranlariOkuAsync(ByVal sirketid As String, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_konsolidasyonYapisiOranlariOkuOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonYapisiOranlariOkuOperationCompleted = AddressOf Me.Onff_konsolidasyonYapisiOranlariOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_konsolidasyonYapisiOranlariOku", New Object() {sirketid, tarih, sNo, y}, Me.ff_konsolidasyonYapisiOranlariOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonYapisiOranlariOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonYapisiOranlariOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_konsolidasyonYapisiOranlariOkuCompleted(Me, New ff_konsolidasyonYapisiOranlariOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns base64-decoded bytes in the same way as ff_konsolidasyonYapisiOranlariOku, but
        ''' takes sirketid as an Integer and has no date argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonSirketleriOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonSirketleriOku(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ff_konsolidasyonSirketleriOku", New Object() {sirketid, sNo, y})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_konsolidasyonSirketleriOkuAsync(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer)
            Me.ff_konsolidasyonSirketleriOkuAsync(sirketid, sNo, y, Nothing)
        End Sub
        
        Public Overloads Sub ff_konsolidasyonSirketleriOkuAsync(ByVal sirketid As Integer, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_konsolidasyonSirketleriOkuOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonSirketleriOkuOperationCompleted = AddressOf Me.Onff_konsolidasyonSirketleriOkuOperationCompleted
            End If
            ' Uses the three-element array {sirketid, sNo, y}, the same order as the blocking
            ' call.
            Me.InvokeAsync("ff_konsolidasyonSirketleriOku", New Object() {sirketid, sNo, y}, Me.ff_konsolidasyonSirketleriOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_konsolidasyonSirketleriOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonSirketleriOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_konsolidasyonSirketleriOkuCompleted(Me, New ff_konsolidasyonSirketleriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an Integer company id plus a date passed as a string, and returns base64-decoded
        ''' bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_azinlikRaporuParametreleriniOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_azinlikRaporuParametreleriniOku(ByVal sirketid As Integer, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ff_azinlikRaporuParametreleriniOku", New Object() {sirketid, tarih, sNo, y})
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_azinlikRaporuParametreleriniOkuAsync(ByVal sirketid As Integer, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer)
            Me.ff_azinlikRaporuParametreleriniOkuAsync(sirketid, tarih, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' The date travels as a plain string, so any format rules are left to the server.
        ''' </summary>
        Public Overloads Sub ff_azinlikRaporuParametreleriniOkuAsync(ByVal sirketid As Integer, ByVal tarih As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_azinlikRaporuParametreleriniOkuOperationCompleted Is Nothing) Then
                Me.ff_azinlikRaporuParametreleriniOkuOperationCompleted = AddressOf Me.Onff_azinlikRaporuParametreleriniOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_azinlikRaporuParametreleriniOku", New Object() {sirketid, tarih, sNo, y}, Me.ff_azinlikRaporuParametreleriniOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_azinlikRaporuParametreleriniOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_azinlikRaporuParametreleriniOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_azinlikRaporuParametreleriniOkuCompleted(Me, New ff_azinlikRaporuParametreleriniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The byte array parameter is sent as base64. dtYeniIdlerVeUlar is ByRef: its current
        ''' contents go out with the request, and the variable is then replaced by the table the
        ''' server returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_konsolidasyonSirketleriKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_konsolidasyonSirketleriKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsKonsolidasyonSirketleri() As Byte, ByRef dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Both the outgoing byte array and the table go into the request array, so the server
            ' receives the table's current rows as well as replying with a new one.
            Dim results() As Object = Me.Invoke("ff_konsolidasyonSirketleriKaydet", New Object() {dsKonsolidasyonSirketleri, dtYeniIdlerVeUlar, sNo, y, dil})
            ' Out and ByRef values follow the return value in the reply array, which is why this
            ' table is taken from index one. If the server omits it, the caller's variable becomes
            ' Nothing.
            dtYeniIdlerVeUlar = CType(results(1),System.Data.DataTable)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Here the table is passed ByVal, so the caller's variable is not replaced. The server's
        ''' table is available only inside the results array handed to the completion event.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonSirketleriKaydetAsync(ByVal dsKonsolidasyonSirketleri() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_konsolidasyonSirketleriKaydetAsync(dsKonsolidasyonSirketleri, dtYeniIdlerVeUlar, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same five-element array as the blocking version; only the way the returned
        ''' table reaches the caller differs.
        ''' </summary>
        Public Overloads Sub ff_konsolidasyonSirketleriKaydetAsync(ByVal dsKonsolidasyonSirketleri() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_konsolidasyonSirketleriKaydetOperationCompleted Is Nothing) Then
                Me.ff_konsolidasyonSirketleriKaydetOperationCompleted = AddressOf Me.Onff_konsolidasyonSirketleriKaydetOperationCompleted
            End If
            Me.InvokeAsync("ff_konsolidasyonSirketleriKaydet", New Object() {dsKonsolidasyonSirketleri, dtYeniIdlerVeUlar, sNo, y, dil}, Me.ff_konsolidasyonSirketleriKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The reply array passed on to the event arguments still holds the returned table at index
        ''' one, next to the string at index zero.
        ''' </summary>
        Private Sub Onff_konsolidasyonSirketleriKaydetOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_konsolidasyonSirketleriKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_konsolidasyonSirketleriKaydetCompleted(Me, New ff_konsolidasyonSirketleriKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call registered under this userState. Its Completed event then
        ''' reports Cancelled, and reading Result on those arguments throws. A call started with a
        ''' Nothing userState cannot be targeted here.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for a URL whose host is localhost, compared without regard to case,
        ''' and whose port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string returns False before any parsing is done.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException on a string it cannot parse, and that
            ' exception is not caught here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Carries the outcome of one finished async call whose reply value is a string. Result guards
    ''' access so that a failed or cancelled call cannot be read as a success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ff_xsltKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw reply array taken from InvokeCompletedEventArgs. Element zero is the return
        ''' value, and any out values follow it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly can create instances. The exception,
        ''' cancellation flag and userState go to the base class, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled, before any result is read.
                Me.RaiseExceptionIfNecessary
                ' Reached only for a successful call; this returns element zero cast to String,
                ' which is Nothing when the server sent no value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as the string-result arguments above: it holds the reply array and exposes
    ''' element zero as a String through a guarded Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ff_xsltSilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array as passed, without checking its length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows the call's error or cancellation before the cast below is attempted.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a finished call whose reply value is base64 data already decoded into a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ff_sirketXsltLogoImzaOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' A failed or cancelled call throws here, so a Nothing result means only that the
                ' server sent no value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' String-result arguments, with the same guarded Result as the classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ff_sirketXsltLogoImzaKaydetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The error or cancellation check must come before indexing, because a failed call
                ' may leave the results array empty or missing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Byte-array result arguments, with the same structure as
    ''' ff_sirketXsltLogoImzaOkuCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ff_xsltTanimliSirketleriOkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' Rethrows the stored error or cancellation before the decoded bytes are handed
                ' out.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Byte-array result arguments; Result yields the decoded bytes from reply element zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ff_xsltOnizlemeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Byte()
            Get
                ' The same guard runs on every read of Result, so each read of a failed call
                ' throws again.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
End Namespace
