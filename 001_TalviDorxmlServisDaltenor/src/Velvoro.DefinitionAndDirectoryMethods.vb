' Client-side proxy methods that call SOAP document/literal operations over HTTP through the
' SoapHttpClientProtocol base class. Most operations have a blocking function that hands its
' arguments to Invoke and casts the first result, plus two Async overloads that queue the same
' call through InvokeAsync and return at once. The async path uses per-operation delegate fields,
' filled on first use, that point at private completion handlers; those handlers wrap the
' InvokeCompletedEventArgs into an operation-specific args object and raise the matching Completed
' event. The read operations shown, named with Oku, return a byte array carried as base64, while
' the Kaydet operations upload a byte array and return a string. Argument arrays must follow the
' declared parameter order, and that order differs between the read and Kaydet shapes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Velvoro
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the request without blocking. The result arrives later through the
    ''' ff_countryOkuCompleted event, and userState is handed back unchanged so a handler can tell
    ''' concurrent calls apart; it is also the key CancelAsync takes.
    ''' </summary>
    Public Overloads Sub ff_countryOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' The completion delegate is built only on the first async call for this instance and then
        ' reused, so repeated calls do not allocate a new delegate each time.
        If (Me.ff_countryOkuOperationCompleted Is Nothing) Then
            Me.ff_countryOkuOperationCompleted = AddressOf Me.Onff_countryOkuOperationCompleted
        End If
        ' The object array is serialized by position, so it must stay kayitId, y, dil, sNo to
        ' match the operation's declared parameters; swapping entries would send values under the
        ' wrong element names or fail type matching.
        Me.InvokeAsync("ff_countryOku", New Object() {kayitId, y, dil, sNo}, Me.ff_countryOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this back with an InvokeCompletedEventArgs boxed as Object, on the
    ''' synchronization context captured when the call was started, so UI subscribers can touch
    ''' controls directly.
    ''' </summary>
    Private Sub Onff_countryOkuOperationCompleted(ByVal arg As Object)
        ' The ...Event name is the hidden delegate field Visual Basic creates for an event; when
        ' no handler is attached, the args object is never built and the response is discarded.
        If (Not (Me.ff_countryOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as-is; a SOAP fault or
            ' transport failure shows up in Error rather than being thrown, so subscribers must
            ' check it before reading the result.
            RaiseEvent ff_countryOkuCompleted(Me, New ff_countryOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first string is the SOAPAction header value. Wrapped literal style makes the request
    ''' body a single element named after the operation in the given namespace, with children y, dil
    ''' and sNo in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_streetAdressListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_streetAdressListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke blocks until the response is read, and it locates the operation's SOAP metadata
        ' by this method-name string, so the string must match the attributed function's own name.
        ' A SOAP fault is raised here as a SoapException.
        Dim results() As Object = Me.Invoke("ff_streetAdressListesiOku", New Object() {y, dil, sNo})
        ' The response wrapper holds one return element, found at index 0. The serializer has
        ' already turned its base64 text back into bytes, so 8 base64 characters such as a
        ' two-group payload yield 6 bytes; an absent value casts to Nothing.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so the completion handler cannot distinguish overlapping calls
    ''' made through this overload.
    ''' </summary>
    Public Overloads Sub ff_streetAdressListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_streetAdressListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    Public Overloads Sub ff_streetAdressListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' Same lazy one-time delegate setup as the other async starters, kept per operation so
        ' each completion routes to its own event.
        If (Me.ff_streetAdressListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_streetAdressListesiOkuOperationCompleted = AddressOf Me.Onff_streetAdressListesiOkuOperationCompleted
        End If
        ' Argument order here is y, dil, sNo, matching the list operation's wrapped request
        ' element; no record id is sent because the whole list is requested.
        Me.InvokeAsync("ff_streetAdressListesiOku", New Object() {y, dil, sNo}, Me.ff_streetAdressListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the list request finishes, fails or is cancelled; every one of those outcomes
    ''' arrives through this same path.
    ''' </summary>
    Private Sub Onff_streetAdressListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_streetAdressListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation-specific args type receives the raw Results array, so the byte payload
            ' stays at index 0 as in the blocking call.
            RaiseEvent ff_streetAdressListesiOkuCompleted(Me, New ff_streetAdressListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single-record read: the request element carries kayitId ahead of the y, dil, sNo trio used
    ''' by the list form.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_streetAdressOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_streetAdressOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' kayitId goes first in the array because it is the first declared parameter of this
        ' operation; the server sees it as the first child element.
        Dim results() As Object = Me.Invoke("ff_streetAdressOku", New Object() {kayitId, y, dil, sNo})
        ' Casting with CType throws InvalidCastException if the response element deserialized to
        ' something other than a byte array, which would signal a mismatch with the service
        ' contract.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Convenience form that forwards to the five-argument overload with no state object.
    ''' </summary>
    Public Overloads Sub ff_streetAdressOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_streetAdressOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the ff_streetAdressOkuOperationCompleted delegate across calls; only the first call
    ''' assigns it.
    ''' </summary>
    Public Overloads Sub ff_streetAdressOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_streetAdressOkuOperationCompleted Is Nothing) Then
            Me.ff_streetAdressOkuOperationCompleted = AddressOf Me.Onff_streetAdressOkuOperationCompleted
        End If
        ' The same four values as the blocking ff_streetAdressOku, in the same order, so both
        ' paths produce identical request bodies.
        Me.InvokeAsync("ff_streetAdressOku", New Object() {kayitId, y, dil, sNo}, Me.ff_streetAdressOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds no event args when nothing is subscribed, avoiding work for fire-and-forget callers.
    ''' </summary>
    Private Sub Onff_streetAdressOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_streetAdressOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true when the call was cancelled through CancelAsync with this call's
            ' userState; Results should not be read in that case.
            RaiseEvent ff_streetAdressOkuCompleted(Me, New ff_streetAdressOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Save operation: the attribute on bytKayit makes the serializer emit the array as base64
    ''' text, so a 10-byte record becomes 16 characters (four 3-byte groups, the last padded).
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_streetAdressKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_streetAdressKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' The order here is bytKayit, sNo, y, dil, unlike the read calls where y and dil come
        ' before sNo; copying an array from a read method would misplace sNo.
        Dim results() As Object = Me.Invoke("ff_streetAdressKaydet", New Object() {bytKayit, sNo, y, dil})
        ' The save reply is a string rather than bytes, cast from the first result slot; a missing
        ' value yields Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the save with no state object, so completion handlers receive UserState as Nothing.
    ''' </summary>
    Public Overloads Sub ff_streetAdressKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_streetAdressKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    ''' <summary>
    ''' Save requests go through the same async machinery; the record bytes are held in the argument
    ''' array until the request is written.
    ''' </summary>
    Public Overloads Sub ff_streetAdressKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_streetAdressKaydetOperationCompleted Is Nothing) Then
            Me.ff_streetAdressKaydetOperationCompleted = AddressOf Me.Onff_streetAdressKaydetOperationCompleted
        End If
        ' Argument array mirrors the blocking save order exactly: record bytes, sNo, y, dil.
        Me.InvokeAsync("ff_streetAdressKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_streetAdressKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for the save; a server-side rejection reported as a SOAP fault arrives in Error
    ''' here.
    ''' </summary>
    Private Sub Onff_streetAdressKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_streetAdressKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string reply travels inside Results at index 0, as in the synchronous
            ' ff_streetAdressKaydet.
            RaiseEvent ff_streetAdressKaydetCompleted(Me, New ff_streetAdressKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' List read for logos, with the same three-parameter shape and base64 byte reply as the other
    ''' list reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_logoListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_logoListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Parameter order y, dil, sNo, matching the declared signature.
        Dim results() As Object = Me.Invoke("ff_logoListesiOku", New Object() {y, dil, sNo})
        ' The reply can be large since it is a list serialized as bytes; it is fully buffered and
        ' decoded before this cast returns.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' No-state overload that forwards with Nothing.
    ''' </summary>
    Public Overloads Sub ff_logoListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_logoListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is checked first so a second call does not replace a handler that an
    ''' in-flight call still uses.
    ''' </summary>
    Public Overloads Sub ff_logoListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_logoListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_logoListesiOkuOperationCompleted = AddressOf Me.Onff_logoListesiOkuOperationCompleted
        End If
        ' Queues the request and returns immediately; the reply is surfaced only through
        ' ff_logoListesiOkuCompleted.
        Me.InvokeAsync("ff_logoListesiOku", New Object() {y, dil, sNo}, Me.ff_logoListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the logo list completion, called with the InvokeCompletedEventArgs produced by
    ''' the base class.
    ''' </summary>
    Private Sub Onff_logoListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_logoListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base args so subscribers get a typed args object for this operation.
            RaiseEvent ff_logoListesiOkuCompleted(Me, New ff_logoListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single logo read by kayitId, returning the record as bytes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_logoOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_logoOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' kayitId leads, then y, dil, sNo, exactly as declared.
        Dim results() As Object = Me.Invoke("ff_logoOku", New Object() {kayitId, y, dil, sNo})
        ' Casts index 0 to Byte(); Nothing when the service returns no element.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ff_logoOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_logoOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate setup followed by an InvokeAsync call with the same argument order as
    ''' ff_logoOku.
    ''' </summary>
    Public Overloads Sub ff_logoOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_logoOkuOperationCompleted Is Nothing) Then
            Me.ff_logoOkuOperationCompleted = AddressOf Me.Onff_logoOkuOperationCompleted
        End If
        ' The userState object passes through the base class untouched and reappears in the
        ' completion args.
        Me.InvokeAsync("ff_logoOku", New Object() {kayitId, y, dil, sNo}, Me.ff_logoOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Skips building args when ff_logoOkuCompleted has no subscribers.
    ''' </summary>
    Private Sub Onff_logoOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_logoOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four base fields are forwarded, so Error and Cancelled stay visible to the
            ' subscriber.
            RaiseEvent ff_logoOkuCompleted(Me, New ff_logoOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' List read for address book policies, using the shared y, dil, sNo request shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_addressBookPolicyListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_addressBookPolicyListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The operation name string must match this function's name for Invoke to find the SOAP
        ' attribute above.
        Dim results() As Object = Me.Invoke("ff_addressBookPolicyListesiOku", New Object() {y, dil, sNo})
        ' First result slot holds the decoded base64 payload.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' No-state overload.
    ''' </summary>
    Public Overloads Sub ff_addressBookPolicyListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_addressBookPolicyListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async starter for the policy list; the delegate is assigned only when still Nothing.
    ''' </summary>
    Public Overloads Sub ff_addressBookPolicyListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_addressBookPolicyListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_addressBookPolicyListesiOkuOperationCompleted = AddressOf Me.Onff_addressBookPolicyListesiOkuOperationCompleted
        End If
        ' Same three-argument order as the blocking call.
        Me.InvokeAsync("ff_addressBookPolicyListesiOku", New Object() {y, dil, sNo}, Me.ff_addressBookPolicyListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the policy list request.
    ''' </summary>
    Private Sub Onff_addressBookPolicyListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_addressBookPolicyListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises ff_addressBookPolicyListesiOkuCompleted with the forwarded results, error,
            ' cancel flag and state.
            RaiseEvent ff_addressBookPolicyListesiOkuCompleted(Me, New ff_addressBookPolicyListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single policy read; kayitId identifies the record and precedes the shared y, dil, sNo
    ''' values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_addressBookPolicyOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_addressBookPolicyOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Argument array order must stay kayitId, y, dil, sNo.
        Dim results() As Object = Me.Invoke("ff_addressBookPolicyOku", New Object() {kayitId, y, dil, sNo})
        ' Returns the record bytes, or Nothing when the response is empty.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ff_addressBookPolicyOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_addressBookPolicyOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' One-time delegate setup for this operation's completion routing.
    ''' </summary>
    Public Overloads Sub ff_addressBookPolicyOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_addressBookPolicyOkuOperationCompleted Is Nothing) Then
            Me.ff_addressBookPolicyOkuOperationCompleted = AddressOf Me.Onff_addressBookPolicyOkuOperationCompleted
        End If
        ' Queues the read with the same values as ff_addressBookPolicyOku.
        Me.InvokeAsync("ff_addressBookPolicyOku", New Object() {kayitId, y, dil, sNo}, Me.ff_addressBookPolicyOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the single policy read.
    ''' </summary>
    Private Sub Onff_addressBookPolicyOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_addressBookPolicyOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args are created only here, after the subscriber check.
            RaiseEvent ff_addressBookPolicyOkuCompleted(Me, New ff_addressBookPolicyOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' List read for address lists with the three-parameter request shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_addressListListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_addressListListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' y, dil, sNo order matches the signature.
        Dim results() As Object = Me.Invoke("ff_addressListListesiOku", New Object() {y, dil, sNo})
        ' Base64 reply decoded to bytes by the serializer before this cast.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' No-state overload.
    ''' </summary>
    Public Overloads Sub ff_addressListListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_addressListListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate assignment, then an asynchronous invoke.
    ''' </summary>
    Public Overloads Sub ff_addressListListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_addressListListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_addressListListesiOkuOperationCompleted = AddressOf Me.Onff_addressListListesiOkuOperationCompleted
        End If
        ' The reply is reported only through ff_addressListListesiOkuCompleted.
        Me.InvokeAsync("ff_addressListListesiOku", New Object() {y, dil, sNo}, Me.ff_addressListListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the address list list-read.
    ''' </summary>
    Private Sub Onff_addressListListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_addressListListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base args into the operation-specific type.
            RaiseEvent ff_addressListListesiOkuCompleted(Me, New ff_addressListListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single address list read keyed by kayitId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_addressListOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_addressListOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' kayitId first, then y, dil, sNo.
        Dim results() As Object = Me.Invoke("ff_addressListOku", New Object() {kayitId, y, dil, sNo})
        ' First result slot cast to Byte().
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ff_addressListOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_addressListOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegate created once and reused for later calls.
    ''' </summary>
    Public Overloads Sub ff_addressListOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_addressListOkuOperationCompleted Is Nothing) Then
            Me.ff_addressListOkuOperationCompleted = AddressOf Me.Onff_addressListOkuOperationCompleted
        End If
        ' Same argument order as the blocking ff_addressListOku.
        Me.InvokeAsync("ff_addressListOku", New Object() {kayitId, y, dil, sNo}, Me.ff_addressListOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the single address list read.
    ''' </summary>
    Private Sub Onff_addressListOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_addressListOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error or Cancelled must be checked by subscribers before using the result.
            RaiseEvent ff_addressListOkuCompleted(Me, New ff_addressListOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' List read for contacts; same request and reply shape as the other list reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_contactListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_contactListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' y, dil, sNo in declared order.
        Dim results() As Object = Me.Invoke("ff_contactListesiOku", New Object() {y, dil, sNo})
        ' Decoded byte payload from the first result slot.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' No-state overload.
    ''' </summary>
    Public Overloads Sub ff_contactListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_contactListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async starter for the contact list.
    ''' </summary>
    Public Overloads Sub ff_contactListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_contactListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_contactListesiOkuOperationCompleted = AddressOf Me.Onff_contactListesiOkuOperationCompleted
        End If
        ' Returns at once; completion arrives through ff_contactListesiOkuCompleted.
        Me.InvokeAsync("ff_contactListesiOku", New Object() {y, dil, sNo}, Me.ff_contactListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the contact list completion.
    ''' </summary>
    Private Sub Onff_contactListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_contactListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancel flag and state unchanged.
            RaiseEvent ff_contactListesiOkuCompleted(Me, New ff_contactListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Contact save: the record bytes go out base64-encoded and a string comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_contactKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_contactKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Save-shape order: bytKayit, sNo, y, dil.
        Dim results() As Object = Me.Invoke("ff_contactKaydet", New Object() {bytKayit, sNo, y, dil})
        ' String reply from the first result slot, or Nothing when absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ff_contactKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_contactKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate setup for the contact save.
    ''' </summary>
    Public Overloads Sub ff_contactKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_contactKaydetOperationCompleted Is Nothing) Then
            Me.ff_contactKaydetOperationCompleted = AddressOf Me.Onff_contactKaydetOperationCompleted
        End If
        ' Same four values and order as the blocking ff_contactKaydet.
        Me.InvokeAsync("ff_contactKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_contactKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the contact save completion.
    ''' </summary>
    Private Sub Onff_contactKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_contactKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string reply stays at index 0 of the forwarded Results.
            RaiseEvent ff_contactKaydetCompleted(Me, New ff_contactKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single contact read keyed by kayitId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_contactOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_contactOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' kayitId, y, dil, sNo in declared order.
        Dim results() As Object = Me.Invoke("ff_contactOku", New Object() {kayitId, y, dil, sNo})
        ' Returns the contact record bytes.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' No-state overload.
    ''' </summary>
    Public Overloads Sub ff_contactOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_contactOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegate assigned only while still Nothing.
    ''' </summary>
    Public Overloads Sub ff_contactOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_contactOkuOperationCompleted Is Nothing) Then
            Me.ff_contactOkuOperationCompleted = AddressOf Me.Onff_contactOkuOperationCompleted
        End If
        ' Queues the contact read with the blocking call's argument order.
        Me.InvokeAsync("ff_contactOku", New Object() {kayitId, y, dil, sNo}, Me.ff_contactOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the single contact read.
    ''' </summary>
    Private Sub Onff_contactOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_contactOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args only after the subscriber check.
            RaiseEvent ff_contactOkuCompleted(Me, New ff_contactOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' List read for distribution groups.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_distributionGroupListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_distributionGroupListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Three-argument order y, dil, sNo.
        Dim results() As Object = Me.Invoke("ff_distributionGroupListesiOku", New Object() {y, dil, sNo})
        ' Byte payload from the first result slot.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' No-state overload.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_distributionGroupListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Async starter for the distribution group list.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_distributionGroupListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_distributionGroupListesiOkuOperationCompleted = AddressOf Me.Onff_distributionGroupListesiOkuOperationCompleted
        End If
        ' Same argument order as the blocking list read.
        Me.InvokeAsync("ff_distributionGroupListesiOku", New Object() {y, dil, sNo}, Me.ff_distributionGroupListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the distribution group list completion.
    ''' </summary>
    Private Sub Onff_distributionGroupListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_distributionGroupListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four base fields into the typed args.
            RaiseEvent ff_distributionGroupListesiOkuCompleted(Me, New ff_distributionGroupListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Distribution group save, sending base64 record bytes and returning a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_distributionGroupKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_distributionGroupKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Save-shape order: bytKayit, sNo, y, dil, which differs from the read operations.
        Dim results() As Object = Me.Invoke("ff_distributionGroupKaydet", New Object() {bytKayit, sNo, y, dil})
        ' String reply cast from index 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_distributionGroupKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate setup for the distribution group save.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_distributionGroupKaydetOperationCompleted Is Nothing) Then
            Me.ff_distributionGroupKaydetOperationCompleted = AddressOf Me.Onff_distributionGroupKaydetOperationCompleted
        End If
        ' Same values and order as ff_distributionGroupKaydet.
        Me.InvokeAsync("ff_distributionGroupKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_distributionGroupKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the distribution group save completion.
    ''' </summary>
    Private Sub Onff_distributionGroupKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_distributionGroupKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string reply remains at index 0 of Results.
            RaiseEvent ff_distributionGroupKaydetCompleted(Me, New ff_distributionGroupKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Single distribution group read keyed by kayitId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_distributionGroupOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_distributionGroupOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' kayitId, y, dil, sNo in declared order.
        Dim results() As Object = Me.Invoke("ff_distributionGroupOku", New Object() {kayitId, y, dil, sNo})
        ' Returns the record bytes, or Nothing for an empty reply.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' No-state overload that forwards to the five-argument form.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_distributionGroupOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the completion delegate once per instance and then queues the read.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_distributionGroupOkuOperationCompleted Is Nothing) Then
            Me.ff_distributionGroupOkuOperationCompleted = AddressOf Me.Onff_distributionGroupOkuOperationCompleted
        End If
        ' Same argument order as the blocking ff_distributionGroupOku, so both paths send
        ' identical request bodies.
        Me.InvokeAsync("ff_distributionGroupOku", New Object() {kayitId, y, dil, sNo}, Me.ff_distributionGroupOkuOperationCompleted, userState)
    End Sub
    
End Class
