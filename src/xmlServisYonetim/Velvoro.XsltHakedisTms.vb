' Exposes a set of remote SOAP operations as ordinary methods on a partial client class built on
' SoapHttpClientProtocol, with each operation appearing in up to four forms: a blocking function,
' two Async overloads, and a private completion handler. The blocking function packs its arguments
' into an object array in signature order, passes that array to Invoke with the operation name,
' and casts the first element of the result to String or Byte(). The Async overloads pass the same
' array to InvokeAsync together with a cached callback delegate. When the call finishes, the
' framework calls the matching private handler, which wraps the results, error, cancellation flag
' and user state and raises the matching Completed event. Each operation touches only its own
' delegate field and event, and every parameter list ends with sNo, y and dil in that order.
Option Strict On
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
        ''' Declares the SOAP action and a document/literal, wrapped binding. The request body is
        ''' one element named ff_sirketXsltLogoImzaKaydet in the given namespace, with one child
        ''' element per parameter, named exactly as the parameter, so renaming a parameter renames
        ''' what the server receives. The two Byte() parameters are marked base64Binary and are
        ''' therefore sent as base64 text: every 3 bytes become 4 characters, so a 300-byte logo
        ''' travels as 400 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_sirketXsltLogoImzaKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_sirketXsltLogoImzaKaydet(ByVal sirketid As Integer, ByVal efaturaxsltid As Integer, ByVal earsivxsltid As Integer, ByVal earsivinternetxsltid As Integer, ByVal eirsaliyexsltid As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal logo() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imza() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' match the method name exactly. It then maps the array onto the parameters by
            ' position, so the order must follow the signature, with sirketid first and dil last.
            ' A SOAP fault is thrown to the caller as a SoapException, and a transport failure as
            ' a WebException.
            Dim results() As Object = Me.Invoke("ff_sirketXsltLogoImzaKaydet", New Object() {sirketid, efaturaxsltid, earsivxsltid, earsivinternetxsltid, eirsaliyexsltid, logo, imza, sNo, y, dil})
            ' The wrapped response carries a single return value, which arrives as the first array
            ' element. Option Strict forces the explicit cast, and a response without a value
            ' yields Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call without a caller-chosen state object by forwarding Nothing as userState.
        ''' </summary>
        Public Overloads Sub ff_sirketXsltLogoImzaKaydetAsync(ByVal sirketid As Integer, ByVal efaturaxsltid As Integer, ByVal earsivxsltid As Integer, ByVal earsivinternetxsltid As Integer, ByVal eirsaliyexsltid As Integer, ByVal logo() As Byte, ByVal imza() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' The framework tracks outstanding calls by their state object. Calling this overload
            ' again while an earlier Nothing-state call is still pending is therefore rejected, so
            ' concurrent calls need the overload that takes a distinct userState.
            Me.ff_sirketXsltLogoImzaKaydetAsync(sirketid, efaturaxsltid, earsivxsltid, earsivinternetxsltid, eirsaliyexsltid, logo, imza, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the result reaches the caller only through the
        ''' ff_sirketXsltLogoImzaKaydetCompleted event. userState is handed back unchanged in the
        ''' event arguments so a handler can tell concurrent calls apart, and it is also the key
        ''' CancelAsync uses to cancel one of them.
        ''' </summary>
        Public Overloads Sub ff_sirketXsltLogoImzaKaydetAsync(ByVal sirketid As Integer, ByVal efaturaxsltid As Integer, ByVal earsivxsltid As Integer, ByVal earsivinternetxsltid As Integer, ByVal eirsaliyexsltid As Integer, ByVal logo() As Byte, ByVal imza() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so every later
            ' call on this client instance reuses the same delegate.
            If (Me.ff_sirketXsltLogoImzaKaydetOperationCompleted Is Nothing) Then
                Me.ff_sirketXsltLogoImzaKaydetOperationCompleted = AddressOf Me.Onff_sirketXsltLogoImzaKaydetOperationCompleted
            End If
            ' This uses the same operation name and positional array as the blocking call, but
            ' failures are not thrown here; they arrive later in the event arguments' Error
            ' property. The completion is posted to the synchronization context that was current
            ' when this line ran, so a call started on a UI thread raises its event on that
            ' thread.
            Me.InvokeAsync("ff_sirketXsltLogoImzaKaydet", New Object() {sirketid, efaturaxsltid, earsivxsltid, earsivinternetxsltid, eirsaliyexsltid, logo, imza, sNo, y, dil}, Me.ff_sirketXsltLogoImzaKaydetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion object and turns it into the typed event. It runs
        ''' once for each call that finishes, fails or is cancelled.
        ''' </summary>
        Private Sub Onff_sirketXsltLogoImzaKaydetOperationCompleted(ByVal arg As Object)
            ' ff_sirketXsltLogoImzaKaydetCompletedEvent is the event's backing delegate. When no
            ' handler is attached, the outcome, including any error, is dropped silently.
            If (Not (Me.ff_sirketXsltLogoImzaKaydetCompletedEvent) Is Nothing) Then
                ' The framework passes an InvokeCompletedEventArgs as a plain Object, so Option
                ' Strict requires this explicit narrowing cast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside Results, so a handler has to check them
                ' before treating the first result as the returned string.
                RaiseEvent ff_sirketXsltLogoImzaKaydetCompleted(Me, New ff_sirketXsltLogoImzaKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the three trailing values that every operation in this class ends with. The
        ''' return value is declared base64Binary, so the server's base64 text is decoded back into
        ''' a byte array before it reaches the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_xsltTanimliSirketleriOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_xsltTanimliSirketleriOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array holds exactly sNo, y and dil in signature order. For example, a call with
            ' y set to 3 sends three child elements, and the middle one carries the text 3.
            Dim results() As Object = Me.Invoke("ff_xsltTanimliSirketleriOku", New Object() {sNo, y, dil})
            ' The bytes are returned as received and this client does not interpret them, so the
            ' caller decides how to read their content. A reply without a value yields Nothing,
            ' not a zero-length array.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_xsltTanimliSirketleriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards Nothing as the state object, so only one such call can be outstanding at a
            ' time.
            Me.ff_xsltTanimliSirketleriOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is held by the framework until completion and then appears only in the
        ''' arguments of ff_xsltTanimliSirketleriOkuCompleted.
        ''' </summary>
        Public Overloads Sub ff_xsltTanimliSirketleriOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Checking the field before assigning it keeps one delegate per operation for the
            ' lifetime of the client instance.
            If (Me.ff_xsltTanimliSirketleriOkuOperationCompleted Is Nothing) Then
                Me.ff_xsltTanimliSirketleriOkuOperationCompleted = AddressOf Me.Onff_xsltTanimliSirketleriOkuOperationCompleted
            End If
            ' Each operation has its own completion field and handler. A finished
            ' ff_xsltTanimliSirketleriOku call therefore raises only
            ' ff_xsltTanimliSirketleriOkuCompleted and never another operation's event.
            Me.InvokeAsync("ff_xsltTanimliSirketleriOku", New Object() {sNo, y, dil}, Me.ff_xsltTanimliSirketleriOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_xsltTanimliSirketleriOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_xsltTanimliSirketleriOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-argument object is built only when a handler exists, because the check
                ' above runs first.
                RaiseEvent ff_xsltTanimliSirketleriOkuCompleted(Me, New ff_xsltTanimliSirketleriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The four Boolean flags travel as separate xsd:boolean elements, written as true or false
        ''' text, after sirketId. The reply is decoded from base64 into Byte().
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_xsltOnizleme", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_xsltOnizleme(ByVal sirketId As Integer, ByVal eFatura As Boolean, ByVal eArsiv As Boolean, ByVal eArsivInternet As Boolean, ByVal eIrsaliye As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' As an example, ff_xsltOnizleme(7, True, False, False, False, s, 1, d) builds the
            ' array {7, True, False, False, False, s, 1, d}, and each value becomes a child
            ' element named after its parameter, in that order.
            Dim results() As Object = Me.Invoke("ff_xsltOnizleme", New Object() {sirketId, eFatura, eArsiv, eArsivInternet, eIrsaliye, sNo, y, dil})
            ' A reply without a value comes back as Nothing, so callers that index into the bytes
            ' need to test for it first.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_xsltOnizlemeAsync(ByVal sirketId As Integer, ByVal eFatura As Boolean, ByVal eArsiv As Boolean, ByVal eArsivInternet As Boolean, ByVal eIrsaliye As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_xsltOnizlemeAsync(sirketId, eFatura, eArsiv, eArsivInternet, eIrsaliye, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The flags are boxed into the object array exactly as in the blocking call. The async
        ''' path finds the same SOAP metadata through the same name string, so both paths must keep
        ''' the operation name in step.
        ''' </summary>
        Public Overloads Sub ff_xsltOnizlemeAsync(ByVal sirketId As Integer, ByVal eFatura As Boolean, ByVal eArsiv As Boolean, ByVal eArsivInternet As Boolean, ByVal eIrsaliye As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is created lazily, just as for the other operations.
            If (Me.ff_xsltOnizlemeOperationCompleted Is Nothing) Then
                Me.ff_xsltOnizlemeOperationCompleted = AddressOf Me.Onff_xsltOnizlemeOperationCompleted
            End If
            Me.InvokeAsync("ff_xsltOnizleme", New Object() {sirketId, eFatura, eArsiv, eArsivInternet, eIrsaliye, sNo, y, dil}, Me.ff_xsltOnizlemeOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_xsltOnizlemeOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, nothing is raised and the preview bytes are discarded.
            If (Not (Me.ff_xsltOnizlemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed through whole; the event-argument type receives it
                ' together with the error, the cancellation flag and the state.
                RaiseEvent ff_xsltOnizlemeCompleted(Me, New ff_xsltOnizlemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads by a single integer id plus the three trailing values. Integer parameters are sent
        ''' as xsd:int text, so zero and negative values pass through unchanged; the client adds no
        ''' range check.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_xsltDosyasiOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_xsltDosyasiOku(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array has four elements: id first, then sNo, y and dil.
            Dim results() As Object = Me.Invoke("ff_xsltDosyasiOku", New Object() {id, sNo, y, dil})
            ' Returns the decoded bytes, or Nothing when the reply carries no value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_xsltDosyasiOkuAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_xsltDosyasiOkuAsync(id, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object is returned in ff_xsltDosyasiOkuCompleted so a caller reading several
        ''' ids at once can match each reply to its id.
        ''' </summary>
        Public Overloads Sub ff_xsltDosyasiOkuAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for this operation.
            If (Me.ff_xsltDosyasiOkuOperationCompleted Is Nothing) Then
                Me.ff_xsltDosyasiOkuOperationCompleted = AddressOf Me.Onff_xsltDosyasiOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_xsltDosyasiOku", New Object() {id, sNo, y, dil}, Me.ff_xsltDosyasiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_xsltDosyasiOkuOperationCompleted(ByVal arg As Object)
            ' Testing the event's backing field directly is how VB code tells whether any handler
            ' is attached before raising the event.
            If (Not (Me.ff_xsltDosyasiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_xsltDosyasiOkuCompleted(Me, New ff_xsltDosyasiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' baslangicTarihi and bitisTarihi are plain String parameters, so the client sends
        ''' whatever text it is given without parsing it as a date. The format is agreed between the
        ''' caller and the server only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_hakedisListesiOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hakedisListesiOku(ByVal sirketId As Integer, ByVal karmasrafMerkeziId As Integer, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Seven values in signature order. Swapping the two date strings would not be caught
            ' at compile time, because both are String.
            Dim results() As Object = Me.Invoke("ff_hakedisListesiOku", New Object() {sirketId, karmasrafMerkeziId, baslangicTarihi, bitisTarihi, sNo, y, dil})
            ' The list comes back as raw bytes; an absent value yields Nothing.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_hakedisListesiOkuAsync(ByVal sirketId As Integer, ByVal karmasrafMerkeziId As Integer, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards Nothing as the state object.
            Me.ff_hakedisListesiOkuAsync(sirketId, karmasrafMerkeziId, baslangicTarihi, bitisTarihi, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The dates are forwarded untouched, exactly as in the blocking call, so both paths send
        ''' identical requests for identical arguments.
        ''' </summary>
        Public Overloads Sub ff_hakedisListesiOkuAsync(ByVal sirketId As Integer, ByVal karmasrafMerkeziId As Integer, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hakedisListesiOkuOperationCompleted Is Nothing) Then
                Me.ff_hakedisListesiOkuOperationCompleted = AddressOf Me.Onff_hakedisListesiOkuOperationCompleted
            End If
            ' The array must mirror the one built by the blocking call, position for position,
            ' because both use the same metadata.
            Me.InvokeAsync("ff_hakedisListesiOku", New Object() {sirketId, karmasrafMerkeziId, baslangicTarihi, bitisTarihi, sNo, y, dil}, Me.ff_hakedisListesiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hakedisListesiOkuOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result of a completed list request is discarded.
            If (Not (Me.ff_hakedisListesiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hakedisListesiOkuCompleted(Me, New ff_hakedisListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads one record identified by the pair sirketId and hakedisId. ff_hakedisSil and
        ''' ff_hakedisTahsilatDetayOku share the same parameter types, so calling the wrong one of
        ''' the three still compiles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_hakedisOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hakedisOku(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' sirketId comes first and hakedisId second; exchanging them is also not caught by the
            ' compiler.
            Dim results() As Object = Me.Invoke("ff_hakedisOku", New Object() {sirketId, hakedisId, sNo, y, dil})
            ' The record arrives as decoded bytes, or as Nothing when the reply has no value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_hakedisOkuAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_hakedisOkuAsync(sirketId, hakedisId, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here comes back in ff_hakedisOkuCompleted, which is the only way to
        ''' match replies when several records are requested at once.
        ''' </summary>
        Public Overloads Sub ff_hakedisOkuAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hakedisOkuOperationCompleted Is Nothing) Then
                Me.ff_hakedisOkuOperationCompleted = AddressOf Me.Onff_hakedisOkuOperationCompleted
            End If
            ' The operation name and array order match the blocking ff_hakedisOku call exactly.
            Me.InvokeAsync("ff_hakedisOku", New Object() {sirketId, hakedisId, sNo, y, dil}, Me.ff_hakedisOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hakedisOkuOperationCompleted(ByVal arg As Object)
            ' An unhandled completion is discarded, and so is any error it carried.
            If (Not (Me.ff_hakedisOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hakedisOkuCompleted(Me, New ff_hakedisOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The record travels as bytKayit, an opaque byte array sent as base64, and the server
        ''' answers with a String. The client neither builds nor checks these bytes, and a
        ''' zero-length array is sent as an empty element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_hakedisKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hakedisKaydet(ByVal sirketId As Integer, ByVal hakedisId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' bytKayit sits third in the array, between hakedisId and sNo, matching the signature.
            ' Moving it would pair later values with the wrong parameters.
            Dim results() As Object = Me.Invoke("ff_hakedisKaydet", New Object() {sirketId, hakedisId, bytKayit, sNo, y, dil})
            ' The server's answer is returned as text, so any outcome it reports appears only in
            ' this string. Only SOAP faults and transport failures surface as exceptions.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_hakedisKaydetAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_hakedisKaydetAsync(sirketId, hakedisId, bytKayit, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same byte array reference is placed in the request array used by InvokeAsync.
        ''' </summary>
        Public Overloads Sub ff_hakedisKaydetAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hakedisKaydetOperationCompleted Is Nothing) Then
                Me.ff_hakedisKaydetOperationCompleted = AddressOf Me.Onff_hakedisKaydetOperationCompleted
            End If
            Me.InvokeAsync("ff_hakedisKaydet", New Object() {sirketId, hakedisId, bytKayit, sNo, y, dil}, Me.ff_hakedisKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hakedisKaydetOperationCompleted(ByVal arg As Object)
            ' The string reply reaches a caller of the async path only through this event, so
            ' without a handler the save result cannot be read.
            If (Not (Me.ff_hakedisKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hakedisKaydetCompleted(Me, New ff_hakedisKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Any outcome the server reports in its String reply comes back as a normal return value.
        ''' Only SOAP faults and transport failures become exceptions, so a caller learns such
        ''' outcomes only by reading the string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_hakedisSil", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hakedisSil(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' As an example, ff_hakedisSil(3, 42, s, 1, d) sends sirketId 3 and hakedisId 42,
            ' followed by the three trailing values.
            Dim results() As Object = Me.Invoke("ff_hakedisSil", New Object() {sirketId, hakedisId, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_hakedisSilAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_hakedisSilAsync(sirketId, hakedisId, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares its parameter types with ff_hakedisOkuAsync, so the operation name string here is
        ''' what sends the request to the correct server method.
        ''' </summary>
        Public Overloads Sub ff_hakedisSilAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hakedisSilOperationCompleted Is Nothing) Then
                Me.ff_hakedisSilOperationCompleted = AddressOf Me.Onff_hakedisSilOperationCompleted
            End If
            ' The completion delegate passed here is the one the check above stores for this
            ' operation only.
            Me.InvokeAsync("ff_hakedisSil", New Object() {sirketId, hakedisId, sNo, y, dil}, Me.ff_hakedisSilOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hakedisSilOperationCompleted(ByVal arg As Object)
            ' Without a handler, the string reply to the asynchronous delete is dropped.
            If (Not (Me.ff_hakedisSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hakedisSilCompleted(Me, New ff_hakedisSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same sirketId and hakedisId pair as ff_hakedisOku, but requests a different
        ''' operation and returns its own byte payload.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_hakedisTahsilatDetayOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hakedisTahsilatDetayOku(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The array carries five values; the SOAP action in the attribute above is what tells
            ' the two reads apart on the server.
            Dim results() As Object = Me.Invoke("ff_hakedisTahsilatDetayOku", New Object() {sirketId, hakedisId, sNo, y, dil})
            ' Decoded bytes, or Nothing when the reply has no value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_hakedisTahsilatDetayOkuAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_hakedisTahsilatDetayOkuAsync(sirketId, hakedisId, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState lets a handler match each detail reply to the hakedisId that was
        ''' requested.
        ''' </summary>
        Public Overloads Sub ff_hakedisTahsilatDetayOkuAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hakedisTahsilatDetayOkuOperationCompleted Is Nothing) Then
                Me.ff_hakedisTahsilatDetayOkuOperationCompleted = AddressOf Me.Onff_hakedisTahsilatDetayOkuOperationCompleted
            End If
            ' Same name string and array as the blocking call.
            Me.InvokeAsync("ff_hakedisTahsilatDetayOku", New Object() {sirketId, hakedisId, sNo, y, dil}, Me.ff_hakedisTahsilatDetayOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hakedisTahsilatDetayOkuOperationCompleted(ByVal arg As Object)
            ' Unhandled completions are discarded.
            If (Not (Me.ff_hakedisTahsilatDetayOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hakedisTahsilatDetayOkuCompleted(Me, New ff_hakedisTahsilatDetayOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as ff_hakedisKaydet: two integer keys, a base64 byte payload and a String
        ''' reply, but a separate SOAP action and server method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_hakedisTahsilatDetayKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_hakedisTahsilatDetayKaydet(ByVal sirketId As Integer, ByVal hakedisId As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' bytKayit is third in the array, and the order matches the signature.
            Dim results() As Object = Me.Invoke("ff_hakedisTahsilatDetayKaydet", New Object() {sirketId, hakedisId, bytKayit, sNo, y, dil})
            ' The server's text answer is the only report of how the save went.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_hakedisTahsilatDetayKaydetAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_hakedisTahsilatDetayKaydetAsync(sirketId, hakedisId, bytKayit, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The payload is sent as base64 text, so the request grows by a third over the size of
        ''' bytKayit.
        ''' </summary>
        Public Overloads Sub ff_hakedisTahsilatDetayKaydetAsync(ByVal sirketId As Integer, ByVal hakedisId As Integer, ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_hakedisTahsilatDetayKaydetOperationCompleted Is Nothing) Then
                Me.ff_hakedisTahsilatDetayKaydetOperationCompleted = AddressOf Me.Onff_hakedisTahsilatDetayKaydetOperationCompleted
            End If
            ' The name string must stay "ff_hakedisTahsilatDetayKaydet"; pointing it at
            ' ff_hakedisKaydet would still compile and serialize, because the parameters match.
            Me.InvokeAsync("ff_hakedisTahsilatDetayKaydet", New Object() {sirketId, hakedisId, bytKayit, sNo, y, dil}, Me.ff_hakedisTahsilatDetayKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_hakedisTahsilatDetayKaydetOperationCompleted(ByVal arg As Object)
            ' Without a handler, the save result is dropped.
            If (Not (Me.ff_hakedisTahsilatDetayKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_hakedisTahsilatDetayKaydetCompleted(Me, New ff_hakedisTahsilatDetayKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' vergiTcKimlikNo is sent as text, so leading zeros and length are preserved exactly as
        ''' given. tcKimlikSorgula travels as a separate Boolean element, and the answer comes back
        ''' as decoded bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_vergiTcKimlikNoDogrula", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_vergiTcKimlikNoDogrula(ByVal sirketId As Integer, ByVal vergiTcKimlikNo As String, ByVal tcKimlikSorgula As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Six values in signature order, with the text number second and the flag third.
            Dim results() As Object = Me.Invoke("ff_vergiTcKimlikNoDogrula", New Object() {sirketId, vergiTcKimlikNo, tcKimlikSorgula, sNo, y, dil})
            ' Returns the decoded reply bytes, or Nothing when the reply has no value.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub ff_vergiTcKimlikNoDogrulaAsync(ByVal sirketId As Integer, ByVal vergiTcKimlikNo As String, ByVal tcKimlikSorgula As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_vergiTcKimlikNoDogrulaAsync(sirketId, vergiTcKimlikNo, tcKimlikSorgula, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState lets concurrent checks of different numbers be told apart in
        ''' ff_vergiTcKimlikNoDogrulaCompleted.
        ''' </summary>
        Public Overloads Sub ff_vergiTcKimlikNoDogrulaAsync(ByVal sirketId As Integer, ByVal vergiTcKimlikNo As String, ByVal tcKimlikSorgula As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_vergiTcKimlikNoDogrulaOperationCompleted Is Nothing) Then
                Me.ff_vergiTcKimlikNoDogrulaOperationCompleted = AddressOf Me.Onff_vergiTcKimlikNoDogrulaOperationCompleted
            End If
            ' Same name string and array as the blocking call.
            Me.InvokeAsync("ff_vergiTcKimlikNoDogrula", New Object() {sirketId, vergiTcKimlikNo, tcKimlikSorgula, sNo, y, dil}, Me.ff_vergiTcKimlikNoDogrulaOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_vergiTcKimlikNoDogrulaOperationCompleted(ByVal arg As Object)
            ' Unhandled results are dropped.
            If (Not (Me.ff_vergiTcKimlikNoDogrulaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_vergiTcKimlikNoDogrulaCompleted(Me, New ff_vergiTcKimlikNoDogrulaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two integer keys, donemadi as text, ay as an Integer and bitistarihi as text. The
        ''' client places no bound on ay and does not parse bitistarihi, so both reach the server
        ''' exactly as passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_tmsBelgeDonemleriKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeDonemleriKaydet(ByVal id As Integer, ByVal belgeid As Integer, ByVal donemadi As String, ByVal ay As Integer, ByVal bitistarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Eight values. Because ay and y are both Integer and sit four places apart, the order
            ' of the array is the only thing keeping them in the right elements.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeDonemleriKaydet", New Object() {id, belgeid, donemadi, ay, bitistarihi, sNo, y, dil})
            ' The server's text answer is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ff_tmsBelgeDonemleriKaydetAsync(ByVal id As Integer, ByVal belgeid As Integer, ByVal donemadi As String, ByVal ay As Integer, ByVal bitistarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_tmsBelgeDonemleriKaydetAsync(id, belgeid, donemadi, ay, bitistarihi, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState is returned with the save result so several period saves can run at once.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemleriKaydetAsync(ByVal id As Integer, ByVal belgeid As Integer, ByVal donemadi As String, ByVal ay As Integer, ByVal bitistarihi As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_tmsBelgeDonemleriKaydetOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeDonemleriKaydetOperationCompleted = AddressOf Me.Onff_tmsBelgeDonemleriKaydetOperationCompleted
            End If
            ' Same name string and array as the blocking call.
            Me.InvokeAsync("ff_tmsBelgeDonemleriKaydet", New Object() {id, belgeid, donemadi, ay, bitistarihi, sNo, y, dil}, Me.ff_tmsBelgeDonemleriKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeDonemleriKaydetOperationCompleted(ByVal arg As Object)
            ' Without a handler, the save result is dropped.
            If (Not (Me.ff_tmsBelgeDonemleriKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeDonemleriKaydetCompleted(Me, New ff_tmsBelgeDonemleriKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by a single id and returns the server's String answer. Any refusal the server
        ''' reports appears only in that string, not as an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_tmsBelgeDonemiTanimiSil", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeDonemiTanimiSil(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Four values: id first, then the three trailing ones.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeDonemiTanimiSil", New Object() {id, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the state object, so only one such call can be pending at a time.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemiTanimiSilAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_tmsBelgeDonemiTanimiSilAsync(id, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_tmsBelgeDonemiTanimiSilAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous delete and then reused for the
            ' rest of the client's life.
            If (Me.ff_tmsBelgeDonemiTanimiSilOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeDonemiTanimiSilOperationCompleted = AddressOf Me.Onff_tmsBelgeDonemiTanimiSilOperationCompleted
            End If
            ' Results reach the caller only through whatever delegate sits in
            ' ff_tmsBelgeDonemiTanimiSilOperationCompleted, which the check above sets to
            ' Onff_tmsBelgeDonemiTanimiSilOperationCompleted on first use.
            Me.InvokeAsync("ff_tmsBelgeDonemiTanimiSil", New Object() {id, sNo, y, dil}, Me.ff_tmsBelgeDonemiTanimiSilOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
