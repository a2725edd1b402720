' Exposes a set of remote SOAP operations as methods of a partial client proxy class, each built
' from the same parts: a blocking method that carries the SOAP action and namespaces, two Async
' overloads that start the same request without waiting, and a private callback that turns
' completion data into a typed event. Both paths call the base class with the same operation name
' and argument order, so the blocking method's attributes and parameter list decide how the
' asynchronous request is serialized as well. Each operation keeps its own completion delegate in
' a per-instance field, which is created on the first asynchronous call. Byte arrays go out and
' come back as base64 text inside the XML body. Option Strict Off allows late binding and implicit
' narrowing, although every result here is still converted with an explicit CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepGorusmeKaydetYeni", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepGorusmeKaydetYeni(ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Invoke serializes this array as the wrapped request element, pairing values with the
            ' method's parameters by position. It then sends the request and blocks until the
            ' response arrives; a SOAP fault from the server comes back here as an exception, not
            ' as a return value. Keep the array in the same order as the parameter list: swapping
            ' two values of the same type, such as the two Integers, still compiles and
            ' serializes, but each value is sent under the other's element name.
            Dim results() As Object = Me.Invoke("ff_talepGorusmeKaydetYeni", New Object() {islemiYapanKisiId, islemiYapanKisiTip, bytKayit, sNo, y, dil})
            ' Index 0 of the results holds the operation's return value. If the server sends a nil
            ' result, results(0) is Nothing and CType returns Nothing for a String, so callers
            ' must handle a Nothing reply as well as an empty one.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepGorusmeKaydetYeniAsync(ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passes Nothing as userState, so handlers of the completed event see UserState as
            ' Nothing and cannot use it to tell apart several overlapping calls of this operation.
            Me.ff_talepGorusmeKaydetYeniAsync(islemiYapanKisiId, islemiYapanKisiTip, bytKayit, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepGorusmeKaydetYeniAsync(ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback delegate is built once per proxy instance, on the first asynchronous
            ' call of this operation, and is reused by every later call. It only has to exist
            ' before InvokeAsync runs, which this check ensures.
            If (Me.ff_talepGorusmeKaydetYeniOperationCompleted Is Nothing) Then
                Me.ff_talepGorusmeKaydetYeniOperationCompleted = AddressOf Me.Onff_talepGorusmeKaydetYeniOperationCompleted
            End If
            ' InvokeAsync looks up the SOAP metadata by the operation name, the same way Invoke
            ' does, so this array must keep the blocking method's order and types even though this
            ' overload has no attributes of its own. It returns at once. When the response or an
            ' error arrives, the base class calls the stored delegate with an
            ' InvokeCompletedEventArgs, posting it through the synchronization context captured
            ' when the call started, such as a UI thread.
            Me.InvokeAsync("ff_talepGorusmeKaydetYeni", New Object() {islemiYapanKisiId, islemiYapanKisiTip, bytKayit, sNo, y, dil}, Me.ff_talepGorusmeKaydetYeniOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes its argument as Object because it is invoked as a SendOrPostCallback. It copies
        ''' the results, error, cancellation flag and caller's userState into this operation's own
        ''' event arguments and raises the completed event.
        ''' </summary>
        Private Sub Onff_talepGorusmeKaydetYeniOperationCompleted(ByVal arg As Object)
            ' ff_talepGorusmeKaydetYeniCompletedEvent is the hidden backing field that Visual
            ' Basic creates for the event, and it is Nothing while no handler is attached. Testing
            ' it first avoids building event arguments nobody reads; with no subscriber, the
            ' server's reply is simply dropped.
            If (Not (Me.ff_talepGorusmeKaydetYeniCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, so the narrowing
                ' cast succeeds. Its Error and Cancelled values are passed on as received,
                ' alongside Results.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_talepGorusmeKaydetYeniCompleted(Me, New ff_talepGorusmeKaydetYeniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepIslemYapYeni", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepIslemYapYeni(ByVal sirketId As Integer, ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Follows the same blocking pattern with eight values in parameter order. islemTuru is
            ' an enum, and the XML serializer writes enums as member names rather than numbers, so
            ' the request text carries a name the server must recognise.
            Dim results() As Object = Me.Invoke("ff_talepIslemYapYeni", New Object() {sirketId, islemiYapanKisiId, islemiYapanKisiTip, bytKayit, islemTuru, sNo, y, dil})
            ' The reply is a single String taken from index 0 and is not parsed or checked here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepIslemYapYeniAsync(ByVal sirketId As Integer, ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' A convenience overload with no caller state. Whichever overload starts the call,
            ' completion still goes through the shared delegate field and the
            ' ff_talepIslemYapYeniCompleted event.
            Me.ff_talepIslemYapYeniAsync(sirketId, islemiYapanKisiId, islemiYapanKisiTip, bytKayit, islemTuru, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepIslemYapYeniAsync(ByVal sirketId As Integer, ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, ByVal bytKayit() As Byte, ByVal islemTuru As IslemTuru, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Each operation has its own delegate field and callback, so completing this request
            ' raises only this operation's event, even when calls to different operations overlap
            ' on the same proxy.
            If (Me.ff_talepIslemYapYeniOperationCompleted Is Nothing) Then
                Me.ff_talepIslemYapYeniOperationCompleted = AddressOf Me.Onff_talepIslemYapYeniOperationCompleted
            End If
            ' sirketId comes first here, ahead of the caller identifiers, as it does in the
            ' blocking method; the two lists must change together or the values shift into the
            ' wrong elements.
            Me.InvokeAsync("ff_talepIslemYapYeni", New Object() {sirketId, islemiYapanKisiId, islemiYapanKisiTip, bytKayit, islemTuru, sNo, y, dil}, Me.ff_talepIslemYapYeniOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepIslemYapYeniOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the request still runs to completion on the server; only
            ' the notification is skipped.
            If (Not (Me.ff_talepIslemYapYeniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with Results, so a handler can tell a failed or
                ' cancelled call from a successful one before it reads the result.
                RaiseEvent ff_talepIslemYapYeniCompleted(Me, New ff_talepIslemYapYeniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepDokumanOkuYeni", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepDokumanOkuYeni(ByVal dokumanUId As System.Guid, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The XML serializer writes both Guid arguments as their standard hyphenated text in
            ' the request. The response element is base64 text, which the serializer decodes back
            ' into bytes as the return attribute on this method requires.
            Dim results() As Object = Me.Invoke("ff_talepDokumanOkuYeni", New Object() {dokumanUId, talepUid, sNo, y, dil})
            ' The conversion to Byte() is a reference cast, not a conversion of the content. A nil
            ' response yields Nothing, so callers must test for Nothing before reading Length or
            ' indexing.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanOkuYeniAsync(ByVal dokumanUId As System.Guid, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Forwards to the full overload with no state object. Any number of these stateless
            ' calls can be started, and their completions cannot be told apart by UserState.
            Me.ff_talepDokumanOkuYeniAsync(dokumanUId, talepUid, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanOkuYeniAsync(ByVal dokumanUId As System.Guid, ByVal talepUid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate field starts as Nothing for every new proxy instance, so a fresh proxy
            ' builds its own callback on first use instead of sharing one.
            If (Me.ff_talepDokumanOkuYeniOperationCompleted Is Nothing) Then
                Me.ff_talepDokumanOkuYeniOperationCompleted = AddressOf Me.Onff_talepDokumanOkuYeniOperationCompleted
            End If
            ' Guid is a value type, so boxing dokumanUId and talepUid into the Object array copies
            ' them. Changing the caller's variables after this line does not change the
            ' identifiers that are sent.
            Me.InvokeAsync("ff_talepDokumanOkuYeni", New Object() {dokumanUId, talepUid, sNo, y, dil}, Me.ff_talepDokumanOkuYeniOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepDokumanOkuYeniOperationCompleted(ByVal arg As Object)
            ' The check reads the event's backing field, not the delegate field set in the Async
            ' method, so an attached callback alone does not cause an event to be raised.
            If (Not (Me.ff_talepDokumanOkuYeniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the whole Results array, with the decoded bytes at
                ' index 0, exactly as the blocking method reads them.
                RaiseEvent ff_talepDokumanOkuYeniCompleted(Me, New ff_talepDokumanOkuYeniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepDokumanIslemYapYeni", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepDokumanIslemYapYeni(ByVal islemTuru As IslemTuru, ByVal uid As System.Guid, ByVal talepUid As System.Guid, ByVal dosyaAdi As String, ByVal uzanti As String, ByVal boyut As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dokuman() As Byte, ByVal kaydeden As Integer, ByVal ekleyenKisiTip As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Twelve values are sent in the order of the parameter list. boyut is an element of
            ' its own, and nothing here compares it with dokuman's length. Base64 encoding makes
            ' the body larger: a 3,000-byte document becomes 4,000 characters of text in the
            ' request.
            Dim results() As Object = Me.Invoke("ff_talepDokumanIslemYapYeni", New Object() {islemTuru, uid, talepUid, dosyaAdi, uzanti, boyut, dokuman, kaydeden, ekleyenKisiTip, sNo, y, dil})
            ' Returns the server's String reply from index 0 without interpreting it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanIslemYapYeniAsync(ByVal islemTuru As IslemTuru, ByVal uid As System.Guid, ByVal talepUid As System.Guid, ByVal dosyaAdi As String, ByVal uzanti As String, ByVal boyut As Integer, ByVal dokuman() As Byte, ByVal kaydeden As Integer, ByVal ekleyenKisiTip As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passes Nothing as the state object. Apart from that, the call is identical to the
            ' full overload.
            Me.ff_talepDokumanIslemYapYeniAsync(islemTuru, uid, talepUid, dosyaAdi, uzanti, boyut, dokuman, kaydeden, ekleyenKisiTip, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepDokumanIslemYapYeniAsync(ByVal islemTuru As IslemTuru, ByVal uid As System.Guid, ByVal talepUid As System.Guid, ByVal dosyaAdi As String, ByVal uzanti As String, ByVal boyut As Integer, ByVal dokuman() As Byte, ByVal kaydeden As Integer, ByVal ekleyenKisiTip As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Creating the delegate lazily means a proxy that only uses the blocking methods never
            ' allocates any of these callbacks.
            If (Me.ff_talepDokumanIslemYapYeniOperationCompleted Is Nothing) Then
                Me.ff_talepDokumanIslemYapYeniOperationCompleted = AddressOf Me.Onff_talepDokumanIslemYapYeniOperationCompleted
            End If
            ' Only the delegate and userState are added to the blocking call's arguments. The
            ' twelve-value array must match the blocking method's parameters, because that
            ' method's base64 attribute on dokuman is what sets how the bytes are encoded here.
            Me.InvokeAsync("ff_talepDokumanIslemYapYeni", New Object() {islemTuru, uid, talepUid, dosyaAdi, uzanti, boyut, dokuman, kaydeden, ekleyenKisiTip, sNo, y, dil}, Me.ff_talepDokumanIslemYapYeniOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepDokumanIslemYapYeniOperationCompleted(ByVal arg As Object)
            ' As in the other callbacks, an absent handler leaves the finished request unreported.
            If (Not (Me.ff_talepDokumanIslemYapYeniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result String stays inside Results at index 0; the event arguments class
                ' gives handlers access to it.
                RaiseEvent ff_talepDokumanIslemYapYeniCompleted(Me, New ff_talepDokumanIslemYapYeniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_talepListeleSayfaliYeni", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_talepListeleSayfaliYeni(ByVal genelYetkili As Boolean, ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal id As Integer, ByVal durumlar() As Integer, ByVal konu As String, ByVal aciklama As String, ByVal kayitTarihi As String, ByVal modul As String, ByVal ekleyenKisiAdi As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal tur As Integer, ByVal durum As Integer, ByVal atananKisiAdi As String, ByVal yapilanIslem As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByRef toplamKayitSayisi As Integer, ByVal isMobile As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends 27 values. toplamKayitSayisi goes out with the caller's current value and
            ' comes back in the response, because a ByRef parameter of a wrapped literal method is
            ' serialized in both directions. durumlar is an Integer array and is written as a
            ' nested element holding its values.
            Dim results() As Object = Me.Invoke("ff_talepListeleSayfaliYeni", New Object() {genelYetkili, islemiYapanKisiId, islemiYapanKisiTip, kayitTarihi1, kayitTarihi2, id, durumlar, konu, aciklama, kayitTarihi, modul, ekleyenKisiAdi, baslangicTarihi, bitisTarihi, tur, durum, atananKisiAdi, yapilanIslem, orderBy, orderType, sayfaNo, sayfaAdet, toplamKayitSayisi, isMobile, sNo, y, dil})
            ' Results holds the return value first and then each ByRef parameter in declaration
            ' order, so index 1 is the only ByRef value here. For example, a reply reporting a
            ' total of 250 sets results(1) to 250, which overwrites the caller's variable. If
            ' results(1) were Nothing, CType would give 0 instead of failing.
            toplamKayitSayisi = CType(results(1),Integer)
            ' The page data is one decoded byte array. The count has already been written back by
            ' the time this returns, and both come from the same response.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_talepListeleSayfaliYeniAsync(ByVal genelYetkili As Boolean, ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal id As Integer, ByVal durumlar() As Integer, ByVal konu As String, ByVal aciklama As String, ByVal kayitTarihi As String, ByVal modul As String, ByVal ekleyenKisiAdi As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal tur As Integer, ByVal durum As Integer, ByVal atananKisiAdi As String, ByVal yapilanIslem As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByVal toplamKayitSayisi As Integer, ByVal isMobile As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' toplamKayitSayisi is ByVal in both Async overloads, so the asynchronous path cannot
            ' write the total back into a caller variable. The returned count is available only in
            ' the Results array carried by the completed event, at index 1 as in the blocking
            ' call.
            Me.ff_talepListeleSayfaliYeniAsync(genelYetkili, islemiYapanKisiId, islemiYapanKisiTip, kayitTarihi1, kayitTarihi2, id, durumlar, konu, aciklama, kayitTarihi, modul, ekleyenKisiAdi, baslangicTarihi, bitisTarihi, tur, durum, atananKisiAdi, yapilanIslem, orderBy, orderType, sayfaNo, sayfaAdet, toplamKayitSayisi, isMobile, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_talepListeleSayfaliYeniAsync(ByVal genelYetkili As Boolean, ByVal islemiYapanKisiId As Integer, ByVal islemiYapanKisiTip As Byte, ByVal kayitTarihi1 As String, ByVal kayitTarihi2 As String, ByVal id As Integer, ByVal durumlar() As Integer, ByVal konu As String, ByVal aciklama As String, ByVal kayitTarihi As String, ByVal modul As String, ByVal ekleyenKisiAdi As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal tur As Integer, ByVal durum As Integer, ByVal atananKisiAdi As String, ByVal yapilanIslem As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByVal toplamKayitSayisi As Integer, ByVal isMobile As Boolean, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The same lazy setup as the other operations, kept separately for this operation so
            ' its larger result array reaches its own event.
            If (Me.ff_talepListeleSayfaliYeniOperationCompleted Is Nothing) Then
                Me.ff_talepListeleSayfaliYeniOperationCompleted = AddressOf Me.Onff_talepListeleSayfaliYeniOperationCompleted
            End If
            ' The count is still the 23rd value, between sayfaAdet and isMobile, because
            ' serialization follows the metadata of the blocking method, where that parameter is
            ' ByRef.
            Me.InvokeAsync("ff_talepListeleSayfaliYeni", New Object() {genelYetkili, islemiYapanKisiId, islemiYapanKisiTip, kayitTarihi1, kayitTarihi2, id, durumlar, konu, aciklama, kayitTarihi, modul, ekleyenKisiAdi, baslangicTarihi, bitisTarihi, tur, durum, atananKisiAdi, yapilanIslem, orderBy, orderType, sayfaNo, sayfaAdet, toplamKayitSayisi, isMobile, sNo, y, dil}, Me.ff_talepListeleSayfaliYeniOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_talepListeleSayfaliYeniOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so the count and the page data are
            ' both lost for unobserved calls.
            If (Not (Me.ff_talepListeleSayfaliYeniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, so the event arguments hold both the byte array at
                ' index 0 and the total at index 1.
                RaiseEvent ff_talepListeleSayfaliYeniCompleted(Me, New ff_talepListeleSayfaliYeniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_weblogListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_weblogListele(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends only the three trailing values shared by most operations in this class and
            ' takes no paging arguments. The full result comes back as a single base64-decoded
            ' byte array.
            Dim results() As Object = Me.Invoke("ff_weblogListele", New Object() {sNo, y, dil})
            ' A nil response element gives Nothing, not an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_weblogListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' A stateless shorthand for the full overload below.
            Me.ff_weblogListeleAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_weblogListeleAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' This operation's delegate field is set once and then kept for the life of the proxy
            ' instance.
            If (Me.ff_weblogListeleOperationCompleted Is Nothing) Then
                Me.ff_weblogListeleOperationCompleted = AddressOf Me.Onff_weblogListeleOperationCompleted
            End If
            ' Three values, matching the blocking method exactly; a mismatch in count or order
            ' would show up only at run time, because the array is typed as Object.
            Me.InvokeAsync("ff_weblogListele", New Object() {sNo, y, dil}, Me.ff_weblogListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_weblogListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_weblogListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the decoded bytes through Results index 0, with Error and
                ' Cancelled set as the base class reported them.
                RaiseEvent ff_weblogListeleCompleted(Me, New ff_weblogListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_weblogSayfaliListele", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_weblogSayfaliListele(ByVal baslamaTarihi As String, ByVal bitisTarihi As String, ByVal tip As Integer, ByVal islem As String, ByVal tarih As String, ByVal mesaj As String, ByVal hata As String, ByVal ziyaretci As String, ByVal ip As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Unlike most operations here, this request ends with sNo and sends no y or dil
            ' element. Argument lists copied from the neighbouring operations must drop those two
            ' values or the count will not match.
            Dim results() As Object = Me.Invoke("ff_weblogSayfaliListele", New Object() {baslamaTarihi, bitisTarihi, tip, islem, tarih, mesaj, hata, ziyaretci, ip, orderBy, orderType, sayfaNo, sayfaAdet, sNo})
            ' The paged rows come back as one decoded byte array. No total count is returned by
            ' reference here, unlike the request listing above.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_weblogSayfaliListeleAsync(ByVal baslamaTarihi As String, ByVal bitisTarihi As String, ByVal tip As Integer, ByVal islem As String, ByVal tarih As String, ByVal mesaj As String, ByVal hata As String, ByVal ziyaretci As String, ByVal ip As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByVal sNo As String)
            ' Forwards all fourteen values with a Nothing state object.
            Me.ff_weblogSayfaliListeleAsync(baslamaTarihi, bitisTarihi, tip, islem, tarih, mesaj, hata, ziyaretci, ip, orderBy, orderType, sayfaNo, sayfaAdet, sNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_weblogSayfaliListeleAsync(ByVal baslamaTarihi As String, ByVal bitisTarihi As String, ByVal tip As Integer, ByVal islem As String, ByVal tarih As String, ByVal mesaj As String, ByVal hata As String, ByVal ziyaretci As String, ByVal ip As String, ByVal orderBy As String, ByVal orderType As String, ByVal sayfaNo As Integer, ByVal sayfaAdet As Integer, ByVal sNo As String, ByVal userState As Object)
            ' Wires this operation's callback on first use. Starting a call before any handler is
            ' attached is allowed, and its completion is then dropped.
            If (Me.ff_weblogSayfaliListeleOperationCompleted Is Nothing) Then
                Me.ff_weblogSayfaliListeleOperationCompleted = AddressOf Me.Onff_weblogSayfaliListeleOperationCompleted
            End If
            ' The fourteen values mirror the blocking method's parameters. The array is typed as
            ' Object, so a wrong count or order fails only at run time, not at compile time.
            Me.InvokeAsync("ff_weblogSayfaliListele", New Object() {baslamaTarihi, bitisTarihi, tip, islem, tarih, mesaj, hata, ziyaretci, ip, orderBy, orderType, sayfaNo, sayfaAdet, sNo}, Me.ff_weblogSayfaliListeleOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_weblogSayfaliListeleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_weblogSayfaliListeleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the Results array unchanged; the event arguments type gives handlers
                ' access to the byte array.
                RaiseEvent ff_weblogSayfaliListeleCompleted(Me, New ff_weblogSayfaliListeleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_weblogKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_weblogKaydet(ByVal tip As Integer, ByVal islem As String, ByVal mesaj As String, ByVal hataMesaji As String, ByVal ziyaretci As String, ByVal ip As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Nine values in parameter order. The server's reply is a String that is returned
            ' without any check of what it says.
            Dim results() As Object = Me.Invoke("ff_weblogKaydet", New Object() {tip, islem, mesaj, hataMesaji, ziyaretci, ip, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_weblogKaydetAsync(ByVal tip As Integer, ByVal islem As String, ByVal mesaj As String, ByVal hataMesaji As String, ByVal ziyaretci As String, ByVal ip As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Even with no state object, ff_weblogKaydetCompleted is raised if a handler is
            ' attached, because the callback is wired whatever userState is.
            Me.ff_weblogKaydetAsync(tip, islem, mesaj, hataMesaji, ziyaretci, ip, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_weblogKaydetAsync(ByVal tip As Integer, ByVal islem As String, ByVal mesaj As String, ByVal hataMesaji As String, ByVal ziyaretci As String, ByVal ip As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Lazily creates the callback shared by every asynchronous call of this operation on
            ' this proxy instance.
            If (Me.ff_weblogKaydetOperationCompleted Is Nothing) Then
                Me.ff_weblogKaydetOperationCompleted = AddressOf Me.Onff_weblogKaydetOperationCompleted
            End If
            ' The argument array matches the blocking method's nine parameters, which is what
            ' InvokeAsync serializes against.
            Me.InvokeAsync("ff_weblogKaydet", New Object() {tip, islem, mesaj, hataMesaji, ziyaretci, ip, sNo, y, dil}, Me.ff_weblogKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_weblogKaydetOperationCompleted(ByVal arg As Object)
            ' Skipping the event when nobody listens means an error reported by the server for
            ' this call goes unobserved.
            If (Not (Me.ff_weblogKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_weblogKaydetCompleted(Me, New ff_weblogKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeTanimlariListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeTanimlariListesiOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Sends only the three shared values and returns the decoded byte array from the
            ' response.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeTanimlariListesiOku", New Object() {sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_tmsBelgeTanimlariListesiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Shorthand for the full overload with no caller state.
            Me.ff_tmsBelgeTanimlariListesiOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_tmsBelgeTanimlariListesiOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_tmsBelgeTanimlariListesiOkuOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeTanimlariListesiOkuOperationCompleted = AddressOf Me.Onff_tmsBelgeTanimlariListesiOkuOperationCompleted
            End If
            ' Uses the same operation name as the blocking call, so both paths share one SOAP
            ' action and namespace.
            Me.InvokeAsync("ff_tmsBelgeTanimlariListesiOku", New Object() {sNo, y, dil}, Me.ff_tmsBelgeTanimlariListesiOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeTanimlariListesiOkuOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing until a handler is attached.
            If (Not (Me.ff_tmsBelgeTanimlariListesiOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeTanimlariListesiOkuCompleted(Me, New ff_tmsBelgeTanimlariListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeTanimiKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeTanimiKaydet(ByVal id As Integer, ByVal belgeadi As String, ByVal belgeadi_en As String, ByVal belgeadi_fr As String, ByVal belgeadi_ar As String, ByVal belgetipi As Integer, ByVal evrakturu As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' The four name strings go out as four separate elements in the order shown. Swapping
            ' two of them compiles and serializes without any error, because all four are Strings,
            ' but each name then lands in the other's element.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeTanimiKaydet", New Object() {id, belgeadi, belgeadi_en, belgeadi_fr, belgeadi_ar, belgetipi, evrakturu, sNo, y, dil})
            ' The String reply is returned as received; any meaning of its content is decided by
            ' the server.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_tmsBelgeTanimiKaydetAsync(ByVal id As Integer, ByVal belgeadi As String, ByVal belgeadi_en As String, ByVal belgeadi_fr As String, ByVal belgeadi_ar As String, ByVal belgetipi As Integer, ByVal evrakturu As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passes every argument through and adds a Nothing state object.
            Me.ff_tmsBelgeTanimiKaydetAsync(id, belgeadi, belgeadi_en, belgeadi_fr, belgeadi_ar, belgetipi, evrakturu, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_tmsBelgeTanimiKaydetAsync(ByVal id As Integer, ByVal belgeadi As String, ByVal belgeadi_en As String, ByVal belgeadi_fr As String, ByVal belgeadi_ar As String, ByVal belgetipi As Integer, ByVal evrakturu As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_tmsBelgeTanimiKaydetOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeTanimiKaydetOperationCompleted = AddressOf Me.Onff_tmsBelgeTanimiKaydetOperationCompleted
            End If
            ' Ten values plus the completion delegate and userState; the value order must match
            ' the blocking method's parameter list.
            Me.InvokeAsync("ff_tmsBelgeTanimiKaydet", New Object() {id, belgeadi, belgeadi_en, belgeadi_fr, belgeadi_ar, belgetipi, evrakturu, sNo, y, dil}, Me.ff_tmsBelgeTanimiKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeTanimiKaydetOperationCompleted(ByVal arg As Object)
            ' The same subscriber check as the other callbacks; without a handler, this
            ' operation's result is discarded.
            If (Not (Me.ff_tmsBelgeTanimiKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_tmsBelgeTanimiKaydetCompleted(Me, New ff_tmsBelgeTanimiKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeTanimiSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeTanimiSil(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Sends only the integer id and the three shared values. The server's String reply is
            ' returned without interpretation.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeTanimiSil", New Object() {id, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ff_tmsBelgeTanimiSilAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Shorthand overload; the completion is reported through ff_tmsBelgeTanimiSilCompleted
            ' with a Nothing UserState.
            Me.ff_tmsBelgeTanimiSilAsync(id, sNo, y, dil, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ff_tmsBelgeTanimiSilAsync(ByVal id As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_tmsBelgeTanimiSilOperationCompleted Is Nothing) Then
                ' Wired once per proxy instance, then reused for every later delete started
                ' asynchronously.
                Me.ff_tmsBelgeTanimiSilOperationCompleted = AddressOf Me.Onff_tmsBelgeTanimiSilOperationCompleted
            End If
            ' The four values follow the blocking method's parameter order exactly.
            Me.InvokeAsync("ff_tmsBelgeTanimiSil", New Object() {id, sNo, y, dil}, Me.ff_tmsBelgeTanimiSilOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_tmsBelgeTanimiSilOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_tmsBelgeTanimiSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in this operation's own event arguments and raises its
                ' event.
                RaiseEvent ff_tmsBelgeTanimiSilCompleted(Me, New ff_tmsBelgeTanimiSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_tmsBelgeDonemleriniOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_tmsBelgeDonemleriniOku(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Like the other read operations that take no filter, this sends only the three shared
            ' values. The base64 response element is decoded into bytes.
            Dim results() As Object = Me.Invoke("ff_tmsBelgeDonemleriniOku", New Object() {sNo, y, dil})
            ' A nil response gives Nothing, so callers must check for Nothing before using the
            ' array.
            Return CType(results(0),Byte())
        End Function
        
    End Class
    
End Namespace
