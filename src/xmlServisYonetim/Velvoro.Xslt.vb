' Exposes three remote SOAP operations through the SoapHttpClientProtocol base, each as a blocking
' function plus a pair of asynchronous overloads. The blocking form packs its arguments into an
' object array, passes it to Invoke and casts the first returned element to the declared type. The
' async forms hand the same array to InvokeAsync together with a per-operation callback delegate,
' which is created on first use and then reused. When a call finishes, that private callback
' converts the InvokeCompletedEventArgs into an operation-specific args object and raises the
' matching Completed event.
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
        ''' With Literal use and Wrapped style, the parameters become child elements of a single
        ''' request element in the given namespace, so names, order and the action string must match
        ''' the service description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_xsltKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_xsltKaydet(ByVal xsltId As Integer, ByVal ad As String, ByVal tip As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal xslt() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Invoke blocks until the response arrives, and a SOAP fault surfaces here as an
            ' exception. The array order must follow the parameter order above, and the byte array
            ' is sent as base64Binary.
            Dim results() As Object = Me.Invoke("ff_xsltKaydet", New Object() {xsltId, ad, tip, xslt, sNo, y, dil})
            ' The wrapped response carries a single return value, which lands at index 0.
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub ff_xsltKaydetAsync(ByVal xsltId As Integer, ByVal ad As String, ByVal tip As Byte, ByVal xslt() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Passing Nothing as userState gives the caller no token to tell overlapping calls
            ' apart in the Completed handler.
            Me.ff_xsltKaydetAsync(xsltId, ad, tip, xslt, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_xsltKaydetAsync(ByVal xsltId As Integer, ByVal ad As String, ByVal tip As Byte, ByVal xslt() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and cached, so repeated async calls do
            ' not allocate a new one.
            If (Me.ff_xsltKaydetOperationCompleted Is Nothing) Then
                Me.ff_xsltKaydetOperationCompleted = AddressOf Me.Onff_xsltKaydetOperationCompleted
            End If
            ' This returns at once, and the result is delivered later only through
            ' Onff_xsltKaydetOperationCompleted.
            Me.InvokeAsync("ff_xsltKaydet", New Object() {xsltId, ad, tip, xslt, sNo, y, dil}, Me.ff_xsltKaydetOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_xsltKaydetOperationCompleted(ByVal arg As Object)
            ' The hidden Event backing field is Nothing when no handler is attached, so in that
            ' case the result and any error are dropped silently.
            If (Not (Me.ff_xsltKaydetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so the handler
                ' must check Error and Cancelled before reading the result.
                RaiseEvent ff_xsltKaydetCompleted(Me, New ff_xsltKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_xsltSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_xsltSil(ByVal xsltId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
            ' Same pattern as ff_xsltKaydet with four arguments, and the reply is again a single
            ' string taken from index 0.
            Dim results() As Object = Me.Invoke("ff_xsltSil", New Object() {xsltId, sNo, y, dil})
            Return CType(results(0), String)
        End Function
        
        Public Overloads Sub ff_xsltSilAsync(ByVal xsltId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            ' Uses the overload below with no user state.
            Me.ff_xsltSilAsync(xsltId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_xsltSilAsync(ByVal xsltId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' Same lazy caching of the completion delegate as for ff_xsltKaydet.
            If (Me.ff_xsltSilOperationCompleted Is Nothing) Then
                Me.ff_xsltSilOperationCompleted = AddressOf Me.Onff_xsltSilOperationCompleted
            End If
            Me.InvokeAsync("ff_xsltSil", New Object() {xsltId, sNo, y, dil}, Me.ff_xsltSilOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_xsltSilOperationCompleted(ByVal arg As Object)
            ' Skips event raising when there are no subscribers.
            If (Not (Me.ff_xsltSilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ff_xsltSilCompleted(Me, New ff_xsltSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_sirketXsltLogoImzaOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ff_sirketXsltLogoImzaOku(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("ff_sirketXsltLogoImzaOku", New Object() {sirketId, sNo, y, dil})
            ' CType only unboxes the deserialized Byte(), and the bytes are returned as received
            ' with no further processing.
            Return CType(results(0), Byte())
        End Function
        
        Public Overloads Sub ff_sirketXsltLogoImzaOkuAsync(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
            Me.ff_sirketXsltLogoImzaOkuAsync(sirketId, sNo, y, dil, Nothing)
        End Sub
        
        Public Overloads Sub ff_sirketXsltLogoImzaOkuAsync(ByVal sirketId As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
            ' The delegate is created on the first async call and reused afterwards.
            If (Me.ff_sirketXsltLogoImzaOkuOperationCompleted Is Nothing) Then
                Me.ff_sirketXsltLogoImzaOkuOperationCompleted = AddressOf Me.Onff_sirketXsltLogoImzaOkuOperationCompleted
            End If
            Me.InvokeAsync("ff_sirketXsltLogoImzaOku", New Object() {sirketId, sNo, y, dil}, Me.ff_sirketXsltLogoImzaOkuOperationCompleted, userState)
        End Sub
        
        Private Sub Onff_sirketXsltLogoImzaOkuOperationCompleted(ByVal arg As Object)
            If (Not (Me.ff_sirketXsltLogoImzaOkuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object wraps the raw results array, so the byte payload is read from it
                ' by the handler rather than here.
                RaiseEvent ff_sirketXsltLogoImzaOkuCompleted(Me, New ff_sirketXsltLogoImzaOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
