' Wraps a set of remote SOAP operations as ordinary methods of this client class, which inherits
' SoapHttpClientProtocol. For most operations, a synchronous function calls Invoke and casts the
' first element of the returned array. A pair of Async overloads starts the same call with
' InvokeAsync and routes its completion through a private handler that raises a matching Completed
' event. Each operation keeps its own completion callback, created on first use and reused by
' every later asynchronous call on the same instance. The operation name string, the order of each
' argument array and the parameter names must stay in step with the attributed method, because the
' base class matches them when it builds the request.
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
        ''' This overload forwards Nothing as the user state, so a caller who starts several of
        ''' these at once cannot tell their completions apart by UserState in the event handler.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemleriniOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_tmsBelgeDonemleriniOkuAsync(sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the remote operation without blocking. The answer arrives later through
        ''' ff_tmsBelgeDonemleriniOkuCompleted, not as a return value.
        ''' </summary>
        Public Overloads Sub ff_tmsBelgeDonemleriniOkuAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The callback delegate is built only once per client instance. Later calls find it
            ' already set and reuse it, so every asynchronous call of this operation reports
            ' through the same handler.
            If (Me.ff_tmsBelgeDonemleriniOkuOperationCompleted Is Nothing) Then
                Me.ff_tmsBelgeDonemleriniOkuOperationCompleted = AddressOf Me.Onff_tmsBelgeDonemleriniOkuOperationCompleted
            End If
            ' Arguments go in the order sNo, y, dil. The base class pairs them by position with
            ' the parameters of the attributed method named by the string, so reordering this
            ' array sends values under the wrong element names.
            Me.InvokeAsync("ff_tmsBelgeDonemleriniOku", New Object() {sNo, y, dil}, Me.ff_tmsBelgeDonemleriniOkuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. It receives the InvokeCompletedEventArgs typed only as
        ''' Object, which is why the cast below is needed.
        ''' </summary>
        Private Sub Onff_tmsBelgeDonemleriniOkuOperationCompleted(ByVal arg As Object)
            ' VB keeps a hidden field for each event, and that field is Nothing while nobody has
            ' subscribed. In that case the outcome, including any error, is dropped without
            ' notice.
            If (Not (Me.ff_tmsBelgeDonemleriniOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed event args. A
                ' failed or cancelled call still raises the event, so handlers should look at
                ' Error and Cancelled first.
                RaiseEvent ff_tmsBelgeDonemleriniOkuCompleted(Me, New ff_tmsBelgeDonemleriniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation, in the request namespace, with one child per parameter named after that
        ''' parameter. Renaming modulAdi, progVer, sNo or y therefore changes what the server
        ''' receives. The first attribute argument is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_baglantiKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_baglantiKontrol(ByVal modulAdi As String, ByVal progVer As String, ByVal sNo As String, ByVal y As Integer) As String
            ' Invoke blocks until the response arrives, and a SOAP fault surfaces here as an
            ' exception rather than a return value. Worked example: ff_baglantiKontrol("A", "1",
            ' "x", 5) builds {"A", "1", "x", 5}, which map in order to modulAdi, progVer, sNo and
            ' y.
            Dim results() As Object = Me.Invoke("ff_baglantiKontrol", New Object() {modulAdi, progVer, sNo, y})
            ' Element 0 holds the operation's return value. If the response carries no string, the
            ' element is Nothing and CType passes Nothing through.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This is the four-argument form with no user state.
        ''' </summary>
        Public Overloads Sub ff_baglantiKontrolAsync(ByVal modulAdi As String, ByVal progVer As String, ByVal sNo As String, ByVal y As Integer)
            Me.ff_baglantiKontrolAsync(modulAdi, progVer, sNo, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is never sent to the server. It is handed back in the completed
        ''' event args, so a handler can match a completion to the call that started it, and it is
        ''' the key that CancelAsync takes to cancel a pending call.
        ''' </summary>
        Public Overloads Sub ff_baglantiKontrolAsync(ByVal modulAdi As String, ByVal progVer As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
            ' Testing for Nothing before assigning keeps one delegate per operation instead of
            ' allocating a new one on every call.
            If (Me.ff_baglantiKontrolOperationCompleted Is Nothing) Then
                Me.ff_baglantiKontrolOperationCompleted = AddressOf Me.Onff_baglantiKontrolOperationCompleted
            End If
            ' The name string must match the synchronous ff_baglantiKontrol, because the base
            ' class looks up that method's SOAP metadata by name to serialize the array.
            Me.InvokeAsync("ff_baglantiKontrol", New Object() {modulAdi, progVer, sNo, y}, Me.ff_baglantiKontrolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler forwards the outcome without inspecting it. The string result stays inside
        ''' invokeArgs.Results at index 0, just as in the synchronous path.
        ''' </summary>
        Private Sub Onff_baglantiKontrolOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_baglantiKontrolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_baglantiKontrolCompleted(Me, New ff_baglantiKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation declares no parameters, so the wrapped request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_baglantiServisKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_baglantiServisKontrol() As Boolean
            ' New Object(-1) {} declares an upper bound of -1, which gives an array of zero
            ' elements and matches the empty parameter list.
            Dim results() As Object = Me.Invoke("ff_baglantiServisKontrol", New Object(-1) {})
            ' CType to Boolean turns a Nothing element into False, so an absent value cannot be
            ' told apart from a real False here.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This form starts the parameterless check with no user state.
        ''' </summary>
        Public Overloads Sub ff_baglantiServisKontrolAsync()
            Me.ff_baglantiServisKontrolAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Only the optional user state is accepted, since the remote operation takes no input.
        ''' </summary>
        Public Overloads Sub ff_baglantiServisKontrolAsync(ByVal userState As Object)
            If (Me.ff_baglantiServisKontrolOperationCompleted Is Nothing) Then
                Me.ff_baglantiServisKontrolOperationCompleted = AddressOf Me.Onff_baglantiServisKontrolOperationCompleted
            End If
            ' The same zero-length array is used, so the synchronous and asynchronous requests
            ' have identical bodies.
            Me.InvokeAsync("ff_baglantiServisKontrol", New Object(-1) {}, Me.ff_baglantiServisKontrolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ff_baglantiServisKontrolAsync. The Boolean answer reaches
        ''' subscribers only through the event args.
        ''' </summary>
        Private Sub Onff_baglantiServisKontrolOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_baglantiServisKontrolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_baglantiServisKontrolCompleted(Me, New ff_baglantiServisKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There is a single Integer parameter. As a value type it cannot be Nothing, so y always
        ''' appears in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_baglantiSqlKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_baglantiSqlKontrol(ByVal y As Integer) As Boolean
            ' Worked example: ff_baglantiSqlKontrol(3) sends {3} and waits for the Boolean the
            ' server writes in element 0.
            Dim results() As Object = Me.Invoke("ff_baglantiSqlKontrol", New Object() {y})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_baglantiSqlKontrolAsync(ByVal y As Integer)
            Me.ff_baglantiSqlKontrolAsync(y, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the asynchronous counterpart of ff_baglantiSqlKontrol. It has its own callback
        ''' field, separate from the other operations.
        ''' </summary>
        Public Overloads Sub ff_baglantiSqlKontrolAsync(ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_baglantiSqlKontrolOperationCompleted Is Nothing) Then
                Me.ff_baglantiSqlKontrolOperationCompleted = AddressOf Me.Onff_baglantiSqlKontrolOperationCompleted
            End If
            ' The one-element array {y} must keep the same shape as in the synchronous call.
            Me.InvokeAsync("ff_baglantiSqlKontrol", New Object() {y}, Me.ff_baglantiSqlKontrolOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_baglantiSqlKontrolOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the Boolean result of the asynchronous check is discarded.
            If (Not (Me.ff_baglantiSqlKontrolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_baglantiSqlKontrolCompleted(Me, New ff_baglantiSqlKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return attribute marks the result as base64Binary, so the XmlSerializer decodes the
        ''' base64 text of the response element into raw bytes. The layout of those bytes is set by
        ''' the server and is not interpreted in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_personelKartLoginKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_personelKartLoginKontrol(ByVal kullaniciAdi As String, ByVal parola As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' parola travels as ordinary element text inside the SOAP body. This class applies no
            ' encoding of its own to it.
            Dim results() As Object = Me.Invoke("ff_personelKartLoginKontrol", New Object() {kullaniciAdi, parola, sNo, y, dil})
            ' The cast assumes element 0 is a byte array, or Nothing when the response carries no
            ' value.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This is the five-argument form with no user state.
        ''' </summary>
        Public Overloads Sub ff_personelKartLoginKontrolAsync(ByVal kullaniciAdi As String, ByVal parola As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_personelKartLoginKontrolAsync(kullaniciAdi, parola, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument list matches the synchronous login call exactly, with userState added at
        ''' the end.
        ''' </summary>
        Public Overloads Sub ff_personelKartLoginKontrolAsync(ByVal kullaniciAdi As String, ByVal parola As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_personelKartLoginKontrolOperationCompleted Is Nothing) Then
                Me.ff_personelKartLoginKontrolOperationCompleted = AddressOf Me.Onff_personelKartLoginKontrolOperationCompleted
            End If
            ' The array order kullaniciAdi, parola, sNo, y, dil must match the synchronous call.
            ' Only y is not a string, so swapping two of the strings would compile but misroute
            ' values.
            Me.InvokeAsync("ff_personelKartLoginKontrol", New Object() {kullaniciAdi, parola, sNo, y, dil}, Me.ff_personelKartLoginKontrolOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_personelKartLoginKontrolOperationCompleted(ByVal arg As Object)
            ' When nobody listens, the decoded bytes from the asynchronous login are lost.
            If (Not (Me.ff_personelKartLoginKontrolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_personelKartLoginKontrolCompleted(Me, New ff_personelKartLoginKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call takes five wrapped parameters: user, pwd, roleuser, y and dil. Like the other
        ''' byte-returning logins, its payload comes back as decoded base64.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_girisKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_girisKontrol(ByVal user As String, ByVal pwd As String, ByVal roleuser As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The order mirrors the signature. Swapping user and roleuser in the array would still
            ' compile because both are strings, but each value would then be sent under the
            ' other's name.
            Dim results() As Object = Me.Invoke("ff_girisKontrol", New Object() {user, pwd, roleuser, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_girisKontrolAsync(ByVal user As String, ByVal pwd As String, ByVal roleuser As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_girisKontrolAsync(user, pwd, roleuser, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_girisKontrolAsync(ByVal user As String, ByVal pwd As String, ByVal roleuser As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' This operation keeps its own callback field, separate from the other login variants,
            ' so their completions never cross.
            If (Me.ff_girisKontrolOperationCompleted Is Nothing) Then
                Me.ff_girisKontrolOperationCompleted = AddressOf Me.Onff_girisKontrolOperationCompleted
            End If
            ' The same five-element order as the synchronous call is required, with roleuser
            ' third.
            Me.InvokeAsync("ff_girisKontrol", New Object() {user, pwd, roleuser, y, dil}, Me.ff_girisKontrolOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_girisKontrolOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_girisKontrolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The byte payload travels inside Results, and subscribers read it from the typed
                ' args.
                RaiseEvent ff_girisKontrolCompleted(Me, New ff_girisKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only difference from ff_girisKontrol is the missing roleuser parameter. It has its
        ''' own SOAPAction, so the server treats it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_girisKontrolVersiyon", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_girisKontrolVersiyon(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Worked example: ff_girisKontrolVersiyon("u", "p", 2, "d") builds {"u", "p", 2, "d"},
            ' which map to user, pwd, y and dil.
            Dim results() As Object = Me.Invoke("ff_girisKontrolVersiyon", New Object() {user, pwd, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This overload forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_girisKontrolVersiyonAsync(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_girisKontrolVersiyonAsync(user, pwd, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' This starts the four-parameter login without blocking. The bytes arrive through
        ''' ff_girisKontrolVersiyonCompleted.
        ''' </summary>
        Public Overloads Sub ff_girisKontrolVersiyonAsync(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_girisKontrolVersiyonOperationCompleted Is Nothing) Then
                Me.ff_girisKontrolVersiyonOperationCompleted = AddressOf Me.Onff_girisKontrolVersiyonOperationCompleted
            End If
            ' The array must hold exactly four items in the synchronous order. An extra or missing
            ' item no longer lines up with the attributed method's parameters.
            Me.InvokeAsync("ff_girisKontrolVersiyon", New Object() {user, pwd, y, dil}, Me.ff_girisKontrolVersiyonOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_girisKontrolVersiyonOperationCompleted(ByVal arg As Object)
            ' As in every handler here, the event is raised only when at least one subscriber
            ' exists.
            If (Not (Me.ff_girisKontrolVersiyonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_girisKontrolVersiyonCompleted(Me, New ff_girisKontrolVersiyonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same four-parameter shape as ff_girisKontrolVersiyon but a separate
        ''' SOAPAction and operation name, so the two are not interchangeable on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_girisKontrolLojistikTerminal", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_girisKontrolLojistikTerminal(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' user, pwd, y and dil are passed in declaration order, and the server's byte array
            ' comes back in element 0.
            Dim results() As Object = Me.Invoke("ff_girisKontrolLojistikTerminal", New Object() {user, pwd, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This is the four-argument form with no user state.
        ''' </summary>
        Public Overloads Sub ff_girisKontrolLojistikTerminalAsync(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_girisKontrolLojistikTerminalAsync(user, pwd, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the asynchronous counterpart with an optional user state, which is echoed back
        ''' on completion.
        ''' </summary>
        Public Overloads Sub ff_girisKontrolLojistikTerminalAsync(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_girisKontrolLojistikTerminalOperationCompleted Is Nothing) Then
                Me.ff_girisKontrolLojistikTerminalOperationCompleted = AddressOf Me.Onff_girisKontrolLojistikTerminalOperationCompleted
            End If
            ' The name string here must be the full operation name. A shorter or misspelled string
            ' would not find the attributed method.
            Me.InvokeAsync("ff_girisKontrolLojistikTerminal", New Object() {user, pwd, y, dil}, Me.ff_girisKontrolLojistikTerminalOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_girisKontrolLojistikTerminalOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a completed or failed call leaves no trace.
            If (Not (Me.ff_girisKontrolLojistikTerminalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_girisKontrolLojistikTerminalCompleted(Me, New ff_girisKontrolLojistikTerminalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This login returns base64-decoded bytes and takes the same user, pwd, y, dil parameters
        ''' as the two variants above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_girisWeb", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_girisWeb(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The call blocks the calling thread until the server answers or the call fails.
            Dim results() As Object = Me.Invoke("ff_girisWeb", New Object() {user, pwd, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_girisWebAsync(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_girisWebAsync(user, pwd, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Repeated calls reuse the callback stored on the first call. The userState distinguishes
        ''' them when several run at once.
        ''' </summary>
        Public Overloads Sub ff_girisWebAsync(ByVal user As String, ByVal pwd As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_girisWebOperationCompleted Is Nothing) Then
                Me.ff_girisWebOperationCompleted = AddressOf Me.Onff_girisWebOperationCompleted
            End If
            ' The array order must stay identical to the synchronous ff_girisWeb.
            Me.InvokeAsync("ff_girisWeb", New Object() {user, pwd, y, dil}, Me.ff_girisWebOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_girisWebOperationCompleted(ByVal arg As Object)
            ' The subscriber check prevents raising an event that no one handles.
            If (Not (Me.ff_girisWebCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_girisWebCompleted(Me, New ff_girisWebCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call returns a string rather than bytes. The Integer kullaniciId comes first, ahead
        ''' of the string yetkiNo, and that order must hold in both argument arrays.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_webYetkiKontrolu", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_webYetkiKontrolu(ByVal kullaniciId As Integer, ByVal yetkiNo As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Worked example: ff_webYetkiKontrolu(10, "k", "s", 1, "d") sends {10, "k", "s", 1,
            ' "d"} and returns the string in element 0.
            Dim results() As Object = Me.Invoke("ff_webYetkiKontrolu", New Object() {kullaniciId, yetkiNo, sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_webYetkiKontroluAsync(ByVal kullaniciId As Integer, ByVal yetkiNo As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_webYetkiKontroluAsync(kullaniciId, yetkiNo, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' Here the user state is the sixth argument, after the five values the server expects.
        ''' </summary>
        Public Overloads Sub ff_webYetkiKontroluAsync(ByVal kullaniciId As Integer, ByVal yetkiNo As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_webYetkiKontroluOperationCompleted Is Nothing) Then
                Me.ff_webYetkiKontroluOperationCompleted = AddressOf Me.Onff_webYetkiKontroluOperationCompleted
            End If
            ' kullaniciId goes first, matching the synchronous layout. Moving it would shift every
            ' later value onto the wrong element.
            Me.InvokeAsync("ff_webYetkiKontrolu", New Object() {kullaniciId, yetkiNo, sNo, y, dil}, Me.ff_webYetkiKontroluOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_webYetkiKontroluOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_webYetkiKontroluCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string answer is handed on inside Results, unchanged by this class.
                RaiseEvent ff_webYetkiKontroluCompleted(Me, New ff_webYetkiKontroluCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call takes the same leading kullaniciId as ff_webYetkiKontrolu but no yetkiNo. Its
        ''' result is a decoded base64 byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_webYetkiliSirketleriOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_webYetkiliSirketleriOku(ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values are passed in declaration order, and element 0 is cast to Byte().
            Dim results() As Object = Me.Invoke("ff_webYetkiliSirketleriOku", New Object() {kullaniciId, sNo, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This is the four-argument form with no user state.
        ''' </summary>
        Public Overloads Sub ff_webYetkiliSirketleriOkuAsync(ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_webYetkiliSirketleriOkuAsync(kullaniciId, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' This starts the request without blocking. The bytes are delivered through the Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub ff_webYetkiliSirketleriOkuAsync(ByVal kullaniciId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_webYetkiliSirketleriOkuOperationCompleted Is Nothing) Then
                Me.ff_webYetkiliSirketleriOkuOperationCompleted = AddressOf Me.Onff_webYetkiliSirketleriOkuOperationCompleted
            End If
            ' The argument array keeps the kullaniciId, sNo, y, dil order of the synchronous call.
            Me.InvokeAsync("ff_webYetkiliSirketleriOku", New Object() {kullaniciId, sNo, y, dil}, Me.ff_webYetkiliSirketleriOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_webYetkiliSirketleriOkuOperationCompleted(ByVal arg As Object)
            ' Completions with no subscriber are ignored, errors included.
            If (Not (Me.ff_webYetkiliSirketleriOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_webYetkiliSirketleriOkuCompleted(Me, New ff_webYetkiliSirketleriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userid sits between two strings. With Option Strict Off, a string passed for userid
        ''' still compiles and is converted at run time, failing only if the text is not numeric.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_girisYonetim", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_girisYonetim(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The five values are sent as user, userid, pwd, y, dil. Keeping userid second matters
            ' because its neighbours are both strings.
            Dim results() As Object = Me.Invoke("ff_girisYonetim", New Object() {user, userid, pwd, y, dil})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_girisYonetimAsync(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_girisYonetimAsync(user, userid, pwd, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the asynchronous form of ff_girisYonetim, with an optional state object echoed
        ''' back on completion.
        ''' </summary>
        Public Overloads Sub ff_girisYonetimAsync(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_girisYonetimOperationCompleted Is Nothing) Then
                Me.ff_girisYonetimOperationCompleted = AddressOf Me.Onff_girisYonetimOperationCompleted
            End If
            ' The array must mirror the synchronous one, with the Integer userid in the second
            ' slot.
            Me.InvokeAsync("ff_girisYonetim", New Object() {user, userid, pwd, y, dil}, Me.ff_girisYonetimOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_girisYonetimOperationCompleted(ByVal arg As Object)
            ' Subscribers receive the decoded bytes only through the typed event args.
            If (Not (Me.ff_girisYonetimCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_girisYonetimCompleted(Me, New ff_girisYonetimCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the widest operation here: eight parameters, no dil, and a string result. Every
        ''' parameter name becomes a child element of the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_oturumNumarasiAc", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_oturumNumarasiAc(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal localip As String, ByVal sirketid As Integer, ByVal modul As String, ByVal rolkullaniciid As Integer, ByVal y As Integer) As String
            ' Worked example: ff_oturumNumarasiAc("u", 7, "p", "ip", 2, "m", 0, 1) builds an
            ' eight-element array that maps in order to user, userid, pwd, localip, sirketid,
            ' modul, rolkullaniciid and y.
            Dim results() As Object = Me.Invoke("ff_oturumNumarasiAc", New Object() {user, userid, pwd, localip, sirketid, modul, rolkullaniciid, y})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This is the eight-argument form with no user state.
        ''' </summary>
        Public Overloads Sub ff_oturumNumarasiAcAsync(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal localip As String, ByVal sirketid As Integer, ByVal modul As String, ByVal rolkullaniciid As Integer, ByVal y As Integer)
            Me.ff_oturumNumarasiAcAsync(user, userid, pwd, localip, sirketid, modul, rolkullaniciid, y, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes ninth, after the eight values that go to the server.
        ''' </summary>
        Public Overloads Sub ff_oturumNumarasiAcAsync(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal localip As String, ByVal sirketid As Integer, ByVal modul As String, ByVal rolkullaniciid As Integer, ByVal y As Integer, ByVal userState As Object)
            If (Me.ff_oturumNumarasiAcOperationCompleted Is Nothing) Then
                Me.ff_oturumNumarasiAcOperationCompleted = AddressOf Me.Onff_oturumNumarasiAcOperationCompleted
            End If
            ' Three Integer and five String values alternate here. Swapping two Integers, such as
            ' sirketid and rolkullaniciid, would compile and send wrong data without any error.
            Me.InvokeAsync("ff_oturumNumarasiAc", New Object() {user, userid, pwd, localip, sirketid, modul, rolkullaniciid, y}, Me.ff_oturumNumarasiAcOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_oturumNumarasiAcOperationCompleted(ByVal arg As Object)
            ' The returned string reaches callers of the async form only if a handler is attached.
            If (Not (Me.ff_oturumNumarasiAcCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_oturumNumarasiAcCompleted(Me, New ff_oturumNumarasiAcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This call takes the same sNo, y, dil trio as ff_tmsBelgeDonemleriniOkuAsync and returns
        ''' a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_oturumNumarasiKapat", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_oturumNumarasiKapat(ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Worked example: ff_oturumNumarasiKapat("s", 1, "d") sends {"s", 1, "d"} and casts
            ' element 0 to String.
            Dim results() As Object = Me.Invoke("ff_oturumNumarasiKapat", New Object() {sNo, y, dil})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload forwards Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_oturumNumarasiKapatAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_oturumNumarasiKapatAsync(sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' This starts the call without blocking. Completion is reported through
        ''' ff_oturumNumarasiKapatCompleted.
        ''' </summary>
        Public Overloads Sub ff_oturumNumarasiKapatAsync(ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_oturumNumarasiKapatOperationCompleted Is Nothing) Then
                Me.ff_oturumNumarasiKapatOperationCompleted = AddressOf Me.Onff_oturumNumarasiKapatOperationCompleted
            End If
            ' The three-element array follows the synchronous order sNo, y, dil.
            Me.InvokeAsync("ff_oturumNumarasiKapat", New Object() {sNo, y, dil}, Me.ff_oturumNumarasiKapatOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_oturumNumarasiKapatOperationCompleted(ByVal arg As Object)
            ' A call whose completion no one observes gives no signal of failure.
            If (Not (Me.ff_oturumNumarasiKapatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_oturumNumarasiKapatCompleted(Me, New ff_oturumNumarasiKapatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Integer kullaniciid leads, followed by sNo, y and dil. The result is a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_ikiAdimliDogrulamaKoduGonder", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ff_ikiAdimliDogrulamaKoduGonder(ByVal kullaniciid As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Worked example: ff_ikiAdimliDogrulamaKoduGonder(10, "s", 1, "d") sends {10, "s", 1,
            ' "d"}.
            Dim results() As Object = Me.Invoke("ff_ikiAdimliDogrulamaKoduGonder", New Object() {kullaniciid, sNo, y, dil})
            ' The result is Nothing when the response element holds no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ff_ikiAdimliDogrulamaKoduGonderAsync(ByVal kullaniciid As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_ikiAdimliDogrulamaKoduGonderAsync(kullaniciid, sNo, y, dil, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the asynchronous form, with an optional state object echoed back to the handler.
        ''' </summary>
        Public Overloads Sub ff_ikiAdimliDogrulamaKoduGonderAsync(ByVal kullaniciid As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            If (Me.ff_ikiAdimliDogrulamaKoduGonderOperationCompleted Is Nothing) Then
                Me.ff_ikiAdimliDogrulamaKoduGonderOperationCompleted = AddressOf Me.Onff_ikiAdimliDogrulamaKoduGonderOperationCompleted
            End If
            ' The argument order must stay identical to the synchronous method, with the Integer
            ' first.
            Me.InvokeAsync("ff_ikiAdimliDogrulamaKoduGonder", New Object() {kullaniciid, sNo, y, dil}, Me.ff_ikiAdimliDogrulamaKoduGonderOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_ikiAdimliDogrulamaKoduGonderOperationCompleted(ByVal arg As Object)
            ' As elsewhere, the event fires only for subscribed handlers.
            If (Not (Me.ff_ikiAdimliDogrulamaKoduGonderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass unchanged into the typed args for
                ' this last operation.
                RaiseEvent ff_ikiAdimliDogrulamaKoduGonderCompleted(Me, New ff_ikiAdimliDogrulamaKoduGonderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
