' Client side of a SOAP web service, with each remote operation called by name through the
' inherited SoapHttpClientProtocol. A blocking method sends its arguments as a positional Object
' array and casts the first result to a byte array. An Async method sends the same array through
' InvokeAsync along with a per-operation completion delegate, and that delegate raises a typed
' completion event. The positional order of each array must match the parameter order the service
' expects. The wrapped document/literal attributes set the SOAP action and the request and
' response namespaces.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Velvoro
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    Public Event ff_mailDatabaseListesiOkuCompleted As ff_mailDatabaseListesiOkuCompletedEventHandler
    
    Public Event ff_mailDatabaseOkuCompleted As ff_mailDatabaseOkuCompletedEventHandler
    
    Public Event ff_domainListListesiOkuCompleted As ff_domainListListesiOkuCompletedEventHandler
    
    Public Event ff_domainListOkuCompleted As ff_domainListOkuCompletedEventHandler
    
    Public Event ff_senkronizasyonRaporuCompleted As ff_senkronizasyonRaporuCompletedEventHandler
    
    Public Event ff_usersListesiOkuCompleted As ff_usersListesiOkuCompletedEventHandler
    
    Public Event ff_usersOkuCompleted As ff_usersOkuCompletedEventHandler
    
    Public Event ff_usersKaydetCompleted As ff_usersKaydetCompletedEventHandler
    
    Public Event ff_emailKontrolCompleted As ff_emailKontrolCompletedEventHandler
    
    Public Event ff_userResetPasswordCompleted As ff_userResetPasswordCompletedEventHandler
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_girisDaltenor", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_girisDaltenor(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke blocks until the response arrives, and a SOAP fault or transport failure surfaces
        ' here as an exception.
        Dim results() As Object = Me.Invoke("ff_girisDaltenor", New Object() {user, userid, pwd, y, dil})
        ' The base64Binary marking on the return element makes the serializer decode the response
        ' text into bytes, so results(0) is already a Byte(); if the element is absent, CType
        ' yields Nothing.
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_girisDaltenorAsync(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String)
        ' Without a user state, the completion event cannot tell apart several of these calls that
        ' are in flight at once.
        Me.ff_girisDaltenorAsync(user, userid, pwd, y, dil, Nothing)
    End Sub
    
    Public Overloads Sub ff_girisDaltenorAsync(ByVal user As String, ByVal userid As Integer, ByVal pwd As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' The delegate is built on the first async call and cached in the field, so later calls
        ' reuse one instance.
        If (Me.ff_girisDaltenorOperationCompleted Is Nothing) Then
            Me.ff_girisDaltenorOperationCompleted = AddressOf Me.Onff_girisDaltenorOperationCompleted
        End If
        Me.InvokeAsync("ff_girisDaltenor", New Object() {user, userid, pwd, y, dil}, Me.ff_girisDaltenorOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_girisDaltenorOperationCompleted(ByVal arg As Object)
        ' This tests the hidden field behind the Completed event, so when no handler is attached
        ' the result is silently dropped.
        If (Not (Me.ff_girisDaltenorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Any error or cancellation travels inside the event arguments instead of being
            ' thrown, so handlers must check Error before reading the result.
            RaiseEvent ff_girisDaltenorCompleted(Me, New ff_girisDaltenorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_wmiAlanlariniOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_wmiAlanlariniOku(ByVal terminal As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Arguments go in the order terminal, then sNo, and the single response element again
        ' comes back decoded as bytes.
        Dim results() As Object = Me.Invoke("ff_wmiAlanlariniOku", New Object() {terminal, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_wmiAlanlariniOkuAsync(ByVal terminal As String, ByVal sNo As String)
        Me.ff_wmiAlanlariniOkuAsync(terminal, sNo, Nothing)
    End Sub
    
    Public Overloads Sub ff_wmiAlanlariniOkuAsync(ByVal terminal As String, ByVal sNo As String, ByVal userState As Object)
        ' This follows the same lazy caching as the first operation, so the async path creates the
        ' delegate only once.
        If (Me.ff_wmiAlanlariniOkuOperationCompleted Is Nothing) Then
            Me.ff_wmiAlanlariniOkuOperationCompleted = AddressOf Me.Onff_wmiAlanlariniOkuOperationCompleted
        End If
        ' The userState is passed through unchanged, so handlers can match each completion to the
        ' call that started it.
        Me.InvokeAsync("ff_wmiAlanlariniOku", New Object() {terminal, sNo}, Me.ff_wmiAlanlariniOkuOperationCompleted, userState)
    End Sub
    
End Class
