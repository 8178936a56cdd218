' Gives a SOAP client each remote operation in three forms: a blocking function, fire-and-forget
' async overloads, and a completion event. A blocking call packs its arguments into an object
' array, sends it through the base protocol's Invoke, and casts the first returned element to the
' declared type. An async call first caches a callback delegate in a per-operation field, then
' hands the same array to InvokeAsync. When the reply arrives, the matching private handler wraps
' the outcome in typed event arguments and raises the operation's Completed event. The userState
' passed at start is the key that CancelAsync later uses to find the call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Velvoro
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event ff_userMoveToZimbraCompleted As ff_userMoveToZimbraCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_userChangeEmailCompleted As ff_userChangeEmailCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_userChangeOrganizationalUnitCompleted As ff_userChangeOrganizationalUnitCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_exchangeTanimKaydetCompleted As ff_exchangeTanimKaydetCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_exchangeTanimSilCompleted As ff_exchangeTanimSilCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_dokumanListesiOkuCompleted As ff_dokumanListesiOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_dokumanIcerigiOkuCompleted As ff_dokumanIcerigiOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_dokumanKaydetCompleted As ff_dokumanKaydetCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_kayitGunluguOkuCompleted As ff_kayitGunluguOkuCompletedEventHandler
    
    '''<remarks/>
    Public Overloads Sub ff_userMoveToZimbraAsync(ByVal userId As Integer, ByVal userPrincipalName As String, ByVal password As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' The callback delegate is built only on the first async call and then reused, so repeated
        ' calls do not allocate a new delegate each time.
        If (Me.ff_userMoveToZimbraOperationCompleted Is Nothing) Then
            ' The delegate points at the private completion handler below, which turns the raw
            ' result into this operation's typed event.
            Me.ff_userMoveToZimbraOperationCompleted = AddressOf Me.Onff_userMoveToZimbraOperationCompleted
        End If
        ' The operation name string must equal the name of a proxy method that carries the SOAP
        ' attribute, because the base protocol uses it to find the request format. The array order
        ' must match that method's parameter order.
        Me.InvokeAsync("ff_userMoveToZimbra", New Object() {userId, userPrincipalName, password, sNo, y, dil}, Me.ff_userMoveToZimbraOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the request finishes, whether it succeeded, failed or was cancelled, and receives
    ''' the framework's completion arguments as a plain Object.
    ''' </summary>
    Private Sub Onff_userMoveToZimbraOperationCompleted(ByVal arg As Object)
        ' The hidden Event backing field is Nothing while no handler is attached, and then the
        ' outcome is simply dropped. The cast and event raise below happen only when someone is
        ' listening.
        If (Not (Me.ff_userMoveToZimbraCompletedEvent) Is Nothing) Then
            ' InvokeAsync always supplies InvokeCompletedEventArgs to this callback, so the cast
            ' holds for completions started by the async overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged. A handler must check
            ' Error and Cancelled before reading the result.
            RaiseEvent ff_userMoveToZimbraCompleted(Me, New ff_userMoveToZimbraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_userChangeEmail", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_userChangeEmail(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Invoke blocks until the reply is parsed. It returns the return value and any out values
        ' as an object array, and a SOAP fault surfaces as an exception here rather than as a
        ' result.
        Dim results() As Object = Me.Invoke("ff_userChangeEmail", New Object() {bytKayit, sNo, y, dil})
        ' Element zero holds the return value. With Option Strict Off, CType converts it from
        ' Object to String at run time.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_userChangeEmailAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' Starts the call with no userState. Such a call cannot later be singled out by
        ' CancelAsync with a specific state object.
        Me.ff_userChangeEmailAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_userChangeEmailAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' Same lazy caching of the completion delegate as the other async overloads, kept per
        ' operation so each event fires only for its own calls.
        If (Me.ff_userChangeEmailOperationCompleted Is Nothing) Then
            Me.ff_userChangeEmailOperationCompleted = AddressOf Me.Onff_userChangeEmailOperationCompleted
        End If
        ' The byte array is sent base64-encoded inside the XML body, as the base64Binary attribute
        ' on the blocking function's parameter declares.
        Me.InvokeAsync("ff_userChangeEmail", New Object() {bytKayit, sNo, y, dil}, Me.ff_userChangeEmailOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_userChangeEmailOperationCompleted(ByVal arg As Object)
        ' No handler attached means the outcome, including any error, is discarded silently.
        If (Not (Me.ff_userChangeEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_userChangeEmailCompleted(Me, New ff_userChangeEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_userChangeOrganizationalUnit", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_userChangeOrganizationalUnit(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Same call shape as the email change: the first argument goes out as base64 text, and the
        ' reply is a single string at index zero.
        Dim results() As Object = Me.Invoke("ff_userChangeOrganizationalUnit", New Object() {bytKayit, sNo, y, dil})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_userChangeOrganizationalUnitAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' Forwards with Nothing as userState so both overloads share one request path.
        Me.ff_userChangeOrganizationalUnitAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_userChangeOrganizationalUnitAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_userChangeOrganizationalUnitOperationCompleted Is Nothing) Then
            Me.ff_userChangeOrganizationalUnitOperationCompleted = AddressOf Me.Onff_userChangeOrganizationalUnitOperationCompleted
        End If
        ' The argument array must stay in the order bytKayit, sNo, y, dil to match the blocking
        ' function's signature.
        Me.InvokeAsync("ff_userChangeOrganizationalUnit", New Object() {bytKayit, sNo, y, dil}, Me.ff_userChangeOrganizationalUnitOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_userChangeOrganizationalUnitOperationCompleted(ByVal arg As Object)
        ' The backing field check avoids building event arguments when nothing is subscribed.
        If (Not (Me.ff_userChangeOrganizationalUnitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_userChangeOrganizationalUnitCompleted(Me, New ff_userChangeOrganizationalUnitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_exchangeTanimKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_exchangeTanimKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Blocks for the reply and returns the server's string result from index zero of the
        ' results array.
        Dim results() As Object = Me.Invoke("ff_exchangeTanimKaydet", New Object() {bytKayit, sNo, y, dil})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_exchangeTanimKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_exchangeTanimKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_exchangeTanimKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_exchangeTanimKaydetOperationCompleted Is Nothing) Then
            Me.ff_exchangeTanimKaydetOperationCompleted = AddressOf Me.Onff_exchangeTanimKaydetOperationCompleted
        End If
        ' The completion for this call arrives at the handler below, together with the userState
        ' given here.
        Me.InvokeAsync("ff_exchangeTanimKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_exchangeTanimKaydetOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_exchangeTanimKaydetOperationCompleted(ByVal arg As Object)
        ' Raising the event only when the backing field is set keeps an unsubscribed client from
        ' doing needless work.
        If (Not (Me.ff_exchangeTanimKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_exchangeTanimKaydetCompleted(Me, New ff_exchangeTanimKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_exchangeTanimSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_exchangeTanimSil(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Same encoding and result handling as the other byte-array operations: base64 in, the
        ' first string out.
        Dim results() As Object = Me.Invoke("ff_exchangeTanimSil", New Object() {bytKayit, sNo, y, dil})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_exchangeTanimSilAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_exchangeTanimSilAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_exchangeTanimSilAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_exchangeTanimSilOperationCompleted Is Nothing) Then
            Me.ff_exchangeTanimSilOperationCompleted = AddressOf Me.Onff_exchangeTanimSilOperationCompleted
        End If
        ' Passes the cached delegate so completion comes back through this operation's own
        ' handler.
        Me.InvokeAsync("ff_exchangeTanimSil", New Object() {bytKayit, sNo, y, dil}, Me.ff_exchangeTanimSilOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_exchangeTanimSilOperationCompleted(ByVal arg As Object)
        ' The event is raised only if at least one handler is attached.
        If (Not (Me.ff_exchangeTanimSilCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_exchangeTanimSilCompleted(Me, New ff_exchangeTanimSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_dokumanListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_dokumanListesiOku(ByVal id As Integer, ByVal tip As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Unlike the byte-array senders, this call sends two integers first. The argument order
        ' id, tip, sNo, y, dil must match the signature.
        Dim results() As Object = Me.Invoke("ff_dokumanListesiOku", New Object() {id, tip, sNo, y, dil})
        ' The reply is a base64Binary element that the serializer has already decoded, so index
        ' zero is cast straight to a Byte array.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_dokumanListesiOkuAsync(ByVal id As Integer, ByVal tip As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' Delegates to the userState overload with Nothing.
        Me.ff_dokumanListesiOkuAsync(id, tip, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_dokumanListesiOkuAsync(ByVal id As Integer, ByVal tip As Integer, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_dokumanListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_dokumanListesiOkuOperationCompleted = AddressOf Me.Onff_dokumanListesiOkuOperationCompleted
        End If
        ' The array order must mirror the blocking function so the async and blocking paths build
        ' identical requests.
        Me.InvokeAsync("ff_dokumanListesiOku", New Object() {id, tip, sNo, y, dil}, Me.ff_dokumanListesiOkuOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_dokumanListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_dokumanListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments let a handler read the decoded byte array without casting the
            ' raw results itself.
            RaiseEvent ff_dokumanListesiOkuCompleted(Me, New ff_dokumanListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_dokumanIcerigiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_dokumanIcerigiOku(ByVal dokumanuid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The Guid is passed as a value inside the object array and serialized as its standard
        ' text form in the request.
        Dim results() As Object = Me.Invoke("ff_dokumanIcerigiOku", New Object() {dokumanuid, sNo, y, dil})
        ' As with the list read, the base64 reply arrives already decoded into bytes.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_dokumanIcerigiOkuAsync(ByVal dokumanuid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_dokumanIcerigiOkuAsync(dokumanuid, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_dokumanIcerigiOkuAsync(ByVal dokumanuid As System.Guid, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_dokumanIcerigiOkuOperationCompleted Is Nothing) Then
            Me.ff_dokumanIcerigiOkuOperationCompleted = AddressOf Me.Onff_dokumanIcerigiOkuOperationCompleted
        End If
        ' The userState given here comes back unchanged in the completion event and can be passed
        ' to CancelAsync.
        Me.InvokeAsync("ff_dokumanIcerigiOku", New Object() {dokumanuid, sNo, y, dil}, Me.ff_dokumanIcerigiOkuOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_dokumanIcerigiOkuOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when no handler is attached.
        If (Not (Me.ff_dokumanIcerigiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_dokumanIcerigiOkuCompleted(Me, New ff_dokumanIcerigiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_dokumanKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_dokumanKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' The blocking save returns the server's string reply from index zero.
        Dim results() As Object = Me.Invoke("ff_dokumanKaydet", New Object() {bytKayit, sNo, y, dil})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_dokumanKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_dokumanKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_dokumanKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_dokumanKaydetOperationCompleted Is Nothing) Then
            Me.ff_dokumanKaydetOperationCompleted = AddressOf Me.Onff_dokumanKaydetOperationCompleted
        End If
        ' The completion handler for this operation is the only one that raises its event.
        Me.InvokeAsync("ff_dokumanKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_dokumanKaydetOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_dokumanKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_dokumanKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel with the result, so a failed save still raises the event
            ' rather than throwing.
            RaiseEvent ff_dokumanKaydetCompleted(Me, New ff_dokumanKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kayitGunluguOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_kayitGunluguOku(ByVal tablolar() As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Here sNo comes last and tablolar is sent as a string array. The order in this array must
        ' follow this signature, which differs from the other operations.
        Dim results() As Object = Me.Invoke("ff_kayitGunluguOku", New Object() {tablolar, baslangicTarihi, bitisTarihi, y, dil, sNo})
        ' The reply is decoded from base64 into a Byte array at index zero.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_kayitGunluguOkuAsync(ByVal tablolar() As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Keeps the parameter order of the blocking function, with sNo before the Nothing
        ' userState.
        Me.ff_kayitGunluguOkuAsync(tablolar, baslangicTarihi, bitisTarihi, y, dil, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_kayitGunluguOkuAsync(ByVal tablolar() As String, ByVal baslangicTarihi As String, ByVal bitisTarihi As String, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_kayitGunluguOkuOperationCompleted Is Nothing) Then
            Me.ff_kayitGunluguOkuOperationCompleted = AddressOf Me.Onff_kayitGunluguOkuOperationCompleted
        End If
        ' The argument array repeats the blocking function's order, with sNo last.
        Me.InvokeAsync("ff_kayitGunluguOku", New Object() {tablolar, baslangicTarihi, bitisTarihi, y, dil, sNo}, Me.ff_kayitGunluguOkuOperationCompleted, userState)
    End Sub
    
    Private Sub Onff_kayitGunluguOkuOperationCompleted(ByVal arg As Object)
        ' As in every handler here, the outcome is dropped when no handler is subscribed.
        If (Not (Me.ff_kayitGunluguOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_kayitGunluguOkuCompleted(Me, New ff_kayitGunluguOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' The base protocol declares CancelAsync as Protected. Shadowing it with a Public
        ' forwarder lets callers cancel a pending call by the userState it was started with.
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether a service address counts as a local development host. It looks only at host
    ''' name and port, not at scheme or path.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' A missing or empty address is treated as not local instead of reaching the Uri
        ' constructor.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' The constructor throws for a relative or malformed address, so any other text must
        ' already be a well-formed absolute URI.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        ' Any other host, or a localhost address on a port below 1024, falls through to false.
        Return false
    End Function
End Class
