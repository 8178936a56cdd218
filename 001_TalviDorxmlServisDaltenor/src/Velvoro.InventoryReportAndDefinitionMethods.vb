' Client-side SOAP calls to a remote service, written as members of a partial Velvoro class that
' derives from SoapHttpClientProtocol. Each operation has a blocking function that passes its
' arguments to Invoke and casts the result array. Async overloads pass the same arguments to
' InvokeAsync, with a callback delegate that is created lazily and cached in an instance field.
' That callback converts the base InvokeCompletedEventArgs into an operation-specific args object
' and raises the matching Completed event. The operation-name string and the order of items in
' each Object array must match the synchronous method of that name, because the base class uses
' that method's attribute and parameter list to build the message by position.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Velvoro
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub ff_terminalEnvanterDurumuOkuAsync(ByVal terminal As String, ByVal sirketkodlistesi As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal tabloadi As String, ByVal ozelgiris As Boolean, ByVal sNo As String)
        ' Passing Nothing as the user state means handlers cannot tell overlapping calls of this
        ' operation apart by UserState. Use the longer overload when more than one call may be
        ' pending.
        Me.ff_terminalEnvanterDurumuOkuAsync(terminal, sirketkodlistesi, yetkiliOlunanKarMasrafMerkeziIdleri, tabloadi, ozelgiris, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_terminalEnvanterDurumuOkuAsync(ByVal terminal As String, ByVal sirketkodlistesi As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal tabloadi As String, ByVal ozelgiris As Boolean, ByVal sNo As String, ByVal userState As Object)
        ' The callback delegate is built on first use and stored in the field. Every later async
        ' call of this operation reuses that same instance. If two threads race on the first call,
        ' both assign an equivalent delegate.
        If (Me.ff_terminalEnvanterDurumuOkuOperationCompleted Is Nothing) Then
            Me.ff_terminalEnvanterDurumuOkuOperationCompleted = AddressOf Me.Onff_terminalEnvanterDurumuOkuOperationCompleted
        End If
        ' InvokeAsync returns at once. Later, the cached delegate receives an
        ' InvokeCompletedEventArgs when the response arrives, when the call fails, or when it is
        ' cancelled through CancelAsync with the same userState.
        Me.InvokeAsync("ff_terminalEnvanterDurumuOku", New Object() {terminal, sirketkodlistesi, yetkiliOlunanKarMasrafMerkeziIdleri, tabloadi, ozelgiris, sNo}, Me.ff_terminalEnvanterDurumuOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the call above. Arg arrives typed as Object and is always the base
    ''' class's InvokeCompletedEventArgs, which is why it is cast before use.
    ''' </summary>
    Private Sub Onff_terminalEnvanterDurumuOkuOperationCompleted(ByVal arg As Object)
        ' The event's backing delegate stays Nothing until a handler subscribes. With no listener,
        ' the reply, including any Error, is discarded without notice.
        If (Not (Me.ff_terminalEnvanterDurumuOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, Error, Cancelled flag and UserState are copied into typed
            ' event args. Handlers should check Error and Cancelled before using the result,
            ' because Results carries no valid reply in those cases.
            RaiseEvent ff_terminalEnvanterDurumuOkuCompleted(Me, New ff_terminalEnvanterDurumuOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_terminalEnvanterDetayiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalEnvanterDetayiOku(ByVal terminal As String, ByVal sirket As String, ByVal grup As String, ByVal alan As String, ByVal ozelgiris As Boolean, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke blocks the calling thread for the whole HTTP round trip, using the instance's
        ' Url, Timeout and credentials. A SOAP fault surfaces as SoapException and a transport
        ' failure as WebException, so callers on a UI thread freeze until it returns or throws.
        Dim results() As Object = Me.Invoke("ff_terminalEnvanterDetayiOku", New Object() {terminal, sirket, grup, alan, ozelgiris, sNo})
        ' Results(0) is the return element, already decoded from base64 text into bytes because of
        ' the base64Binary DataType on the return value. If that element is absent, the cast
        ' yields Nothing rather than an empty array.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_terminalEnvanterDetayiOkuAsync(ByVal terminal As String, ByVal sirket As String, ByVal grup As String, ByVal alan As String, ByVal ozelgiris As Boolean, ByVal sNo As String)
        ' Short form: forwards every argument unchanged and supplies Nothing as userState.
        Me.ff_terminalEnvanterDetayiOkuAsync(terminal, sirket, grup, alan, ozelgiris, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_terminalEnvanterDetayiOkuAsync(ByVal terminal As String, ByVal sirket As String, ByVal grup As String, ByVal alan As String, ByVal ozelgiris As Boolean, ByVal sNo As String, ByVal userState As Object)
        ' Same lazy creation as the other operations; this field serves only
        ' ff_terminalEnvanterDetayiOku completions.
        If (Me.ff_terminalEnvanterDetayiOkuOperationCompleted Is Nothing) Then
            Me.ff_terminalEnvanterDetayiOkuOperationCompleted = AddressOf Me.Onff_terminalEnvanterDetayiOkuOperationCompleted
        End If
        ' The order terminal, sirket, grup, alan, ozelgiris, sNo must match the synchronous
        ' ff_terminalEnvanterDetayiOku. The array is typed Object, so swapping two String entries
        ' still compiles but sends each value under the other's element name.
        Me.InvokeAsync("ff_terminalEnvanterDetayiOku", New Object() {terminal, sirket, grup, alan, ozelgiris, sNo}, Me.ff_terminalEnvanterDetayiOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raised for ff_terminalEnvanterDetayiOku only. Each operation has its own callback, so events
    ''' never cross between operations.
    ''' </summary>
    Private Sub Onff_terminalEnvanterDetayiOkuOperationCompleted(ByVal arg As Object)
        ' Returns early when nobody listens. The request has still been sent and processed by the
        ' service.
        If (Not (Me.ff_terminalEnvanterDetayiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the same Results array. Its element 0 is the byte payload of a
            ' successful reply.
            RaiseEvent ff_terminalEnvanterDetayiOkuCompleted(Me, New ff_terminalEnvanterDetayiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_baglantiKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_baglantiKontrol(ByVal modulAdi As String, ByVal progVer As String, ByVal sNo As String, ByVal y As Integer) As String
        ' Four parameters go out in declaration order. The Integer y and the Boolean-free list
        ' make this the smallest mixed-type call; for example, calling it with y = 3 sends
        ' {modulAdi, progVer, sNo, 3}.
        Dim results() As Object = Me.Invoke("ff_baglantiKontrol", New Object() {modulAdi, progVer, sNo, y})
        ' Casting a String result is a plain reference conversion. A missing or nil element comes
        ' back as Nothing, so comparisons against the reply must allow for it.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub ff_baglantiKontrolAsync(ByVal modulAdi As String, ByVal progVer As String, ByVal sNo As String, ByVal y As Integer)
        ' Delegates to the userState overload with Nothing, so CancelAsync cannot target this call
        ' individually.
        Me.ff_baglantiKontrolAsync(modulAdi, progVer, sNo, y, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_baglantiKontrolAsync(ByVal modulAdi As String, ByVal progVer As String, ByVal sNo As String, ByVal y As Integer, ByVal userState As Object)
        ' Lazily binds Onff_baglantiKontrolOperationCompleted once per proxy instance.
        If (Me.ff_baglantiKontrolOperationCompleted Is Nothing) Then
            Me.ff_baglantiKontrolOperationCompleted = AddressOf Me.Onff_baglantiKontrolOperationCompleted
        End If
        ' Starts the request and returns immediately. The reply string reaches callers only
        ' through ff_baglantiKontrolCompleted.
        Me.InvokeAsync("ff_baglantiKontrol", New Object() {modulAdi, progVer, sNo, y}, Me.ff_baglantiKontrolOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles completion for ff_baglantiKontrol. In the event-based async pattern the callback is
    ''' posted to the synchronization context captured when the call began, so in a forms app
    ''' handlers run on the UI thread.
    ''' </summary>
    Private Sub Onff_baglantiKontrolOperationCompleted(ByVal arg As Object)
        ' Skips raising when the event has no subscribers.
        If (Not (Me.ff_baglantiKontrolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The String reply sits at Results(0) inside the typed args, valid only when Error is
            ' Nothing and Cancelled is False.
            RaiseEvent ff_baglantiKontrolCompleted(Me, New ff_baglantiKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_yazilimRaporuGrubuOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_yazilimRaporuGrubuOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Sends {y, dil, sNo} in that order. The response yields a one-element results array whose
        ' only entry is the base64-decoded payload.
        Dim results() As Object = Me.Invoke("ff_yazilimRaporuGrubuOku", New Object() {y, dil, sNo})
        ' Results(0) is cast straight to Byte(). A reply of any other type would raise
        ' InvalidCastException here instead of in the caller.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_yazilimRaporuGrubuOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Convenience overload with Nothing user state.
        Me.ff_yazilimRaporuGrubuOkuAsync(y, dil, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_yazilimRaporuGrubuOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' The delegate is created only on the first async call.
        If (Me.ff_yazilimRaporuGrubuOkuOperationCompleted Is Nothing) Then
            Me.ff_yazilimRaporuGrubuOkuOperationCompleted = AddressOf Me.Onff_yazilimRaporuGrubuOkuOperationCompleted
        End If
        ' The arguments are boxed into a fresh Object array for each call, so later changes to the
        ' caller's variables do not affect a request already started.
        Me.InvokeAsync("ff_yazilimRaporuGrubuOku", New Object() {y, dil, sNo}, Me.ff_yazilimRaporuGrubuOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_yazilimRaporuGrubuOku.
    ''' </summary>
    Private Sub Onff_yazilimRaporuGrubuOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_yazilimRaporuGrubuOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome for handlers of ff_yazilimRaporuGrubuOkuCompleted.
            RaiseEvent ff_yazilimRaporuGrubuOkuCompleted(Me, New ff_yazilimRaporuGrubuOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_yazilimRaporuOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_yazilimRaporuOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Same three-argument shape as ff_yazilimRaporuGrubuOku but a different operation name.
        ' The string selects which method's attribute and SOAPAction are used, so copying this
        ' line without changing the name would call the wrong operation.
        Dim results() As Object = Me.Invoke("ff_yazilimRaporuOku", New Object() {y, dil, sNo})
        ' Returns the decoded bytes, or Nothing when the response has no element.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_yazilimRaporuOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Forwards with Nothing user state.
        Me.ff_yazilimRaporuOkuAsync(y, dil, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_yazilimRaporuOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.ff_yazilimRaporuOkuOperationCompleted Is Nothing) Then
            Me.ff_yazilimRaporuOkuOperationCompleted = AddressOf Me.Onff_yazilimRaporuOkuOperationCompleted
        End If
        ' Non-blocking counterpart of ff_yazilimRaporuOku.
        Me.InvokeAsync("ff_yazilimRaporuOku", New Object() {y, dil, sNo}, Me.ff_yazilimRaporuOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_yazilimRaporuOku.
    ''' </summary>
    Private Sub Onff_yazilimRaporuOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_yazilimRaporuOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent ff_yazilimRaporuOkuCompleted(Me, New ff_yazilimRaporuOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_yazilimRaporuKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_yazilimRaporuKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' The byte array is the first parameter of ff_yazilimRaporuKaydet, so it must stay first
        ' here. Its base64Binary attribute makes it travel as base64 text inside its element.
        Dim results() As Object = Me.Invoke("ff_yazilimRaporuKaydet", New Object() {bytKayit, sNo, y, dil})
        ' The service's reply to the upload is a String at Results(0).
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub ff_yazilimRaporuKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' Short async form. The same byte array reference is captured for the request.
        Me.ff_yazilimRaporuKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_yazilimRaporuKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' Lazy delegate set-up for this upload operation.
        If (Me.ff_yazilimRaporuKaydetOperationCompleted Is Nothing) Then
            Me.ff_yazilimRaporuKaydetOperationCompleted = AddressOf Me.Onff_yazilimRaporuKaydetOperationCompleted
        End If
        ' The upload runs in the background. The caller should not change bytKayit until the
        ' completed event fires, because the array is referenced rather than copied in the Object
        ' array.
        Me.InvokeAsync("ff_yazilimRaporuKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_yazilimRaporuKaydetOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_yazilimRaporuKaydet.
    ''' </summary>
    Private Sub Onff_yazilimRaporuKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_yazilimRaporuKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Exposes the String reply, or the failure, to subscribers.
            RaiseEvent ff_yazilimRaporuKaydetCompleted(Me, New ff_yazilimRaporuKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kartSinifBilgisiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_kartSinifBilgisiOku(ByVal kartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' KartTipi is boxed with the other values. XmlSerializer writes it through the KartTipleri
        ' type's own XML mapping, and any parameter order change must be mirrored here.
        Dim results() As Object = Me.Invoke("ff_kartSinifBilgisiOku", New Object() {kartTipi, sNo, y, dil})
        ' Results(0) holds the base64-decoded reply bytes.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_kartSinifBilgisiOkuAsync(ByVal kartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' Forwards with Nothing as userState.
        Me.ff_kartSinifBilgisiOkuAsync(kartTipi, sNo, y, dil, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_kartSinifBilgisiOkuAsync(ByVal kartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' Delegate cached on first use.
        If (Me.ff_kartSinifBilgisiOkuOperationCompleted Is Nothing) Then
            Me.ff_kartSinifBilgisiOkuOperationCompleted = AddressOf Me.Onff_kartSinifBilgisiOkuOperationCompleted
        End If
        ' The four values go out in the order kartTipi, sNo, y, dil, which differs from the y,
        ' dil, sNo order used by the report operations above.
        Me.InvokeAsync("ff_kartSinifBilgisiOku", New Object() {kartTipi, sNo, y, dil}, Me.ff_kartSinifBilgisiOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_kartSinifBilgisiOku.
    ''' </summary>
    Private Sub Onff_kartSinifBilgisiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_kartSinifBilgisiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed completed event with the outcome of the call.
            RaiseEvent ff_kartSinifBilgisiOkuCompleted(Me, New ff_kartSinifBilgisiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kartSinifKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_kartSinifKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsSinif() As Byte, ByRef dtYeniIdlerVeUlar As System.Data.DataTable, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' The ByRef table is also sent with the request, because Invoke serializes every in and
        ' in-out parameter in declaration order. The DataTable is written through its own
        ' IXmlSerializable implementation.
        Dim results() As Object = Me.Invoke("ff_kartSinifKaydet", New Object() {dsSinif, dtYeniIdlerVeUlar, KartTipi, sNo, y, dil})
        ' For ByRef parameters the base class appends the returned values after the return value.
        ' Results therefore has two entries: index 0 for the String and index 1 for the table.
        ' Assigning index 1 replaces the caller's variable, with Nothing if the service sent no
        ' table.
        dtYeniIdlerVeUlar = CType(results(1),System.Data.DataTable)
        ' Both values come from the same already-received array, so reading the table before the
        ' String changes nothing.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub ff_kartSinifKaydetAsync(ByVal dsSinif() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' The async form takes the table ByVal, so the caller's variable is never updated. The
        ' table sent back is reachable only through the Results array inside the completed event
        ' args, at index 1.
        Me.ff_kartSinifKaydetAsync(dsSinif, dtYeniIdlerVeUlar, KartTipi, sNo, y, dil, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_kartSinifKaydetAsync(ByVal dsSinif() As Byte, ByVal dtYeniIdlerVeUlar As System.Data.DataTable, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' Lazy delegate creation, as in the other operations.
        If (Me.ff_kartSinifKaydetOperationCompleted Is Nothing) Then
            Me.ff_kartSinifKaydetOperationCompleted = AddressOf Me.Onff_kartSinifKaydetOperationCompleted
        End If
        ' The six-element array keeps the same order as the synchronous ff_kartSinifKaydet,
        ' including the table in second place.
        Me.InvokeAsync("ff_kartSinifKaydet", New Object() {dsSinif, dtYeniIdlerVeUlar, KartTipi, sNo, y, dil}, Me.ff_kartSinifKaydetOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_kartSinifKaydet.
    ''' </summary>
    Private Sub Onff_kartSinifKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_kartSinifKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries both the String and the returned table, so the typed args can expose
            ' more than one value.
            RaiseEvent ff_kartSinifKaydetCompleted(Me, New ff_kartSinifKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_kartSinifSil", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_kartSinifSil(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal dsSilinecekSinif() As Byte, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' The bytes to delete go first, followed by KartTipi, sNo, y and dil. This mirrors
        ' ff_kartSinifKaydet without the ByRef table.
        Dim results() As Object = Me.Invoke("ff_kartSinifSil", New Object() {dsSilinecekSinif, KartTipi, sNo, y, dil})
        ' The service answers with a String at Results(0).
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub ff_kartSinifSilAsync(ByVal dsSilinecekSinif() As Byte, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' Short form with Nothing user state.
        Me.ff_kartSinifSilAsync(dsSilinecekSinif, KartTipi, sNo, y, dil, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_kartSinifSilAsync(ByVal dsSilinecekSinif() As Byte, ByVal KartTipi As KartTipleri, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' Caches Onff_kartSinifSilOperationCompleted for reuse.
        If (Me.ff_kartSinifSilOperationCompleted Is Nothing) Then
            Me.ff_kartSinifSilOperationCompleted = AddressOf Me.Onff_kartSinifSilOperationCompleted
        End If
        ' Returns immediately. The caller should not mutate dsSilinecekSinif until completion,
        ' because the array reference is what gets serialized.
        Me.InvokeAsync("ff_kartSinifSil", New Object() {dsSilinecekSinif, KartTipi, sNo, y, dil}, Me.ff_kartSinifSilOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_kartSinifSil.
    ''' </summary>
    Private Sub Onff_kartSinifSilOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_kartSinifSilCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the deletion outcome to subscribers.
            RaiseEvent ff_kartSinifSilCompleted(Me, New ff_kartSinifSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_reminderListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_reminderListesiOku(ByVal userId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' UserId is the first element and goes out as an XML integer, ahead of y, dil and sNo.
        Dim results() As Object = Me.Invoke("ff_reminderListesiOku", New Object() {userId, y, dil, sNo})
        ' Results(0) is the decoded byte payload.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_reminderListesiOkuAsync(ByVal userId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Forwards with Nothing user state.
        Me.ff_reminderListesiOkuAsync(userId, y, dil, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_reminderListesiOkuAsync(ByVal userId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' Delegate built once per proxy instance.
        If (Me.ff_reminderListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_reminderListesiOkuOperationCompleted = AddressOf Me.Onff_reminderListesiOkuOperationCompleted
        End If
        ' Starts the request without blocking.
        Me.InvokeAsync("ff_reminderListesiOku", New Object() {userId, y, dil, sNo}, Me.ff_reminderListesiOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_reminderListesiOku.
    ''' </summary>
    Private Sub Onff_reminderListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_reminderListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with the call outcome.
            RaiseEvent ff_reminderListesiOkuCompleted(Me, New ff_reminderListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_reminderOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_reminderOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Same four-argument shape as ff_reminderListesiOku, with kayitId in the first slot. Only
        ' the operation name tells the two apart on the wire.
        Dim results() As Object = Me.Invoke("ff_reminderOku", New Object() {kayitId, y, dil, sNo})
        ' Returns the decoded bytes, or Nothing.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_reminderOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Short async overload.
        Me.ff_reminderOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_reminderOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' Lazy delegate set-up.
        If (Me.ff_reminderOkuOperationCompleted Is Nothing) Then
            Me.ff_reminderOkuOperationCompleted = AddressOf Me.Onff_reminderOkuOperationCompleted
        End If
        ' Non-blocking counterpart of ff_reminderOku.
        Me.InvokeAsync("ff_reminderOku", New Object() {kayitId, y, dil, sNo}, Me.ff_reminderOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_reminderOku.
    ''' </summary>
    Private Sub Onff_reminderOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_reminderOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises ff_reminderOkuCompleted.
            RaiseEvent ff_reminderOkuCompleted(Me, New ff_reminderOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_costCenterListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_costCenterListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Three arguments, y, dil and sNo, with no record key, so one request covers the whole set
        ' the service returns.
        Dim results() As Object = Me.Invoke("ff_costCenterListesiOku", New Object() {y, dil, sNo})
        ' Results(0) is cast to Byte().
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_costCenterListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Forwards with Nothing user state.
        Me.ff_costCenterListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_costCenterListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' Caches the completion delegate.
        If (Me.ff_costCenterListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_costCenterListesiOkuOperationCompleted = AddressOf Me.Onff_costCenterListesiOkuOperationCompleted
        End If
        ' Returns at once; the bytes arrive through the completed event.
        Me.InvokeAsync("ff_costCenterListesiOku", New Object() {y, dil, sNo}, Me.ff_costCenterListesiOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_costCenterListesiOku.
    ''' </summary>
    Private Sub Onff_costCenterListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_costCenterListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome for subscribers.
            RaiseEvent ff_costCenterListesiOkuCompleted(Me, New ff_costCenterListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_costCenterOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_costCenterOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The same kayitId-first order as ff_reminderOku. The operation string is the only
        ' difference in the request.
        Dim results() As Object = Me.Invoke("ff_costCenterOku", New Object() {kayitId, y, dil, sNo})
        ' Returns the decoded bytes.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_costCenterOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Short async overload.
        Me.ff_costCenterOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_costCenterOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' Lazy delegate creation.
        If (Me.ff_costCenterOkuOperationCompleted Is Nothing) Then
            Me.ff_costCenterOkuOperationCompleted = AddressOf Me.Onff_costCenterOkuOperationCompleted
        End If
        ' Starts the call in the background.
        Me.InvokeAsync("ff_costCenterOku", New Object() {kayitId, y, dil, sNo}, Me.ff_costCenterOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_costCenterOku.
    ''' </summary>
    Private Sub Onff_costCenterOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_costCenterOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises ff_costCenterOkuCompleted.
            RaiseEvent ff_costCenterOkuCompleted(Me, New ff_costCenterOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_countryListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_countryListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Three-argument list call. For example, with y = 7 the array sent is {7, dil, sNo}.
        Dim results() As Object = Me.Invoke("ff_countryListesiOku", New Object() {y, dil, sNo})
        ' Results(0) is the decoded payload.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_countryListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Forwards with Nothing user state.
        Me.ff_countryListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ff_countryListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' Caches the delegate on first use.
        If (Me.ff_countryListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_countryListesiOkuOperationCompleted = AddressOf Me.Onff_countryListesiOkuOperationCompleted
        End If
        ' Begins the request without blocking the caller.
        Me.InvokeAsync("ff_countryListesiOku", New Object() {y, dil, sNo}, Me.ff_countryListesiOkuOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for ff_countryListesiOku.
    ''' </summary>
    Private Sub Onff_countryListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_countryListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the outcome to ff_countryListesiOkuCompleted handlers.
            RaiseEvent ff_countryListesiOkuCompleted(Me, New ff_countryListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_countryOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_countryOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Sends kayitId, y, dil and sNo in that order and blocks until the reply arrives.
        Dim results() As Object = Me.Invoke("ff_countryOku", New Object() {kayitId, y, dil, sNo})
        ' Returns the decoded bytes, or Nothing when no element is present.
        Return CType(results(0),Byte())
    End Function

    '''<remarks/>
    Public Overloads Sub ff_countryOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        ' Delegates to the overload that takes a userState, passing Nothing, so the completed
        ' event carries no caller-supplied state for this call.
        Me.ff_countryOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub

End Class
