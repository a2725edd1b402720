Option Strict On
Option Explicit On


Namespace xmlServisYonetim
    
    Partial Public Class Velvoro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
    End Class
    
End Namespace
