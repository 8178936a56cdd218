' Exposes the operations of a remote SOAP service as members of the Velvoro client class, which
' gets its transport from SoapHttpClientProtocol. Each operation follows one pattern. A blocking
' function hands its arguments to Invoke and casts the reply, a pair of Async overloads hands the
' same arguments to InvokeAsync, and a private completion routine turns the finished call into a
' typed event. The only state these members keep is one callback delegate per operation, created
' on the first asynchronous call and reused after that. Every request is document/literal and
' wrapped in the same namespace, and the Byte() values travel as base64 text.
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
    
    ''' <summary>
    ''' Runs when InvokeAsync reports that an ff_wmiAlanlariniOku call has finished. The check reads
    ''' the implicit backing field that Visual Basic creates for the event, so nothing is built or
    ''' raised when no handler is attached, and the outcome of that call is dropped.
    ''' </summary>
    Private Sub Onff_wmiAlanlariniOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_wmiAlanlariniOkuCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs, boxed as Object to fit
            ' SendOrPostCallback, so this cast cannot fail on that path.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific args. A failed or cancelled call still raises the event, and
            ' handlers must check Error and Cancelled before they use the result.
            RaiseEvent ff_wmiAlanlariniOkuCompleted(Me, New ff_wmiAlanlariniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_yazilimArama", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_yazilimArama(ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke finds this method by name, reads its SoapDocumentMethod attribute and parameter
        ' list through reflection, and serializes the array element by element in declared order.
        ' The array must therefore match the signature exactly. Invoke blocks until the reply
        ' arrives, and it throws instead of returning when the server answers with a SOAP fault.
        Dim results() As Object = Me.Invoke("ff_yazilimArama", New Object() {sNo})
        ' Element 0 of the reply array is always the return value. The base64Binary attribute on
        ' the return type lets the serializer decode the text back into bytes. If the server sends
        ' no value, CType yields Nothing, so callers get Nothing rather than an empty array.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_yazilimAramaAsync(ByVal sNo As String)
        ' Passing Nothing as userState means the completion event carries no caller token to tell
        ' overlapping calls apart.
        Me.ff_yazilimAramaAsync(sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_yazilimAramaAsync(ByVal sNo As String, ByVal userState As Object)
        ' The SendOrPostCallback is built once and cached in a field. Later calls reuse it, so
        ' each call avoids a new delegate while still reaching
        ' Onff_yazilimAramaOperationCompleted.
        If (Me.ff_yazilimAramaOperationCompleted Is Nothing) Then
            Me.ff_yazilimAramaOperationCompleted = AddressOf Me.Onff_yazilimAramaOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply, fault or cancellation arrives, the callback
        ' is posted to the synchronization context that was current when this call started, for
        ' example the UI thread, so event handlers run there.
        Me.InvokeAsync("ff_yazilimArama", New Object() {sNo}, Me.ff_yazilimAramaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the finished ff_yazilimArama call as the ff_yazilimAramaCompleted event. Like every
    ''' completion routine in this class, it is a no-op when no handler is attached.
    ''' </summary>
    Private Sub Onff_yazilimAramaOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_yazilimAramaCompletedEvent) Is Nothing) Then
            ' This cast relies on InvokeAsync being the only caller of this routine, through the
            ' cached delegate.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the object given to the longer Async overload. Handlers use it to match
            ' this event to the request that caused it.
            RaiseEvent ff_yazilimAramaCompleted(Me, New ff_yazilimAramaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_grupanaliz", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_grupanaliz(ByVal yetkiliOlunanSirketIdleri As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The three strings sit at indexes 0, 1 and 2, in the same order as the method's
        ' parameters. Swapping the two id-list arguments here would send each value under the
        ' other's element name, because Invoke pairs array slots with parameter names by position.
        Dim results() As Object = Me.Invoke("ff_grupanaliz", New Object() {yetkiliOlunanSirketIdleri, yetkiliOlunanKarMasrafMerkeziIdleri, sNo})
        ' The reply is opaque to this class. Decoding the byte array is left to the caller.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_grupanalizAsync(ByVal yetkiliOlunanSirketIdleri As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal sNo As String)
        ' Delegates to the four-argument overload with no user state, so both overloads share one
        ' code path and one cached callback.
        Me.ff_grupanalizAsync(yetkiliOlunanSirketIdleri, yetkiliOlunanKarMasrafMerkeziIdleri, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_grupanalizAsync(ByVal yetkiliOlunanSirketIdleri As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal sNo As String, ByVal userState As Object)
        ' The test for Nothing keeps the cached delegate from being replaced on later calls, so
        ' the field always holds the same callback after the first asynchronous ff_grupanaliz
        ' call.
        If (Me.ff_grupanalizOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance. The proxy object must therefore stay alive until
            ' the reply arrives.
            Me.ff_grupanalizOperationCompleted = AddressOf Me.Onff_grupanalizOperationCompleted
        End If
        ' The argument array is built exactly as in the blocking ff_grupanaliz. The XML on the
        ' wire is the same, and only the way the result comes back differs.
        Me.InvokeAsync("ff_grupanaliz", New Object() {yetkiliOlunanSirketIdleri, yetkiliOlunanKarMasrafMerkeziIdleri, sNo}, Me.ff_grupanalizOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for ff_grupanaliz. It is called through the delegate cached in
    ''' ff_grupanalizOperationCompleted, not directly.
    ''' </summary>
    Private Sub Onff_grupanalizOperationCompleted(ByVal arg As Object)
        ' Reading ff_grupanalizCompletedEvent, the event's backing field, is the Visual Basic way
        ' to test for subscribers. The test avoids allocating event args nobody would receive.
        If (Not (Me.ff_grupanalizCompletedEvent) Is Nothing) Then
            ' The completion data arrives as Object, so it is cast back to the known
            ' InvokeCompletedEventArgs type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed as the whole reply array. The operation-specific args class
            ' decides which slot it exposes.
            RaiseEvent ff_grupanalizCompleted(Me, New ff_grupanalizCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_wmiAlanlariniKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_wmiAlanlariniKaydet(ByVal terminal As String, ByVal terminalguid As String, ByVal bilgisayaradi As String, ByVal yerelip As String, ByVal isletimsistemi As String, ByRef bakxsid As String, ByVal adSoyad As String, ByVal aciklama As String, ByVal degerler As DataSet, ByVal sNo As String) As String
        ' bakxsid is ByRef, so its current value is sent at index 5 and a new value comes back in
        ' the reply. The DataSet at index 8 serializes itself as XML, schema included, inside the
        ' request.
        Dim results() As Object = Me.Invoke("ff_wmiAlanlariniKaydet", New Object() {terminal, terminalguid, bilgisayaradi, yerelip, isletimsistemi, bakxsid, adSoyad, aciklama, degerler, sNo})
        ' For ByRef parameters, Invoke appends their returned values after the return value, in
        ' declared order. Because bakxsid is the only ByRef parameter, it is results(1). For
        ' example, a reply holding "ok" and "B7" leaves bakxsid set to "B7" and returns "ok".
        bakxsid = CType(results(1),String)
        ' The caller's bakxsid variable has already been updated by the time this returns.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_wmiAlanlariniKaydetAsync(ByVal terminal As String, ByVal terminalguid As String, ByVal bilgisayaradi As String, ByVal yerelip As String, ByVal isletimsistemi As String, ByVal bakxsid As String, ByVal adSoyad As String, ByVal aciklama As String, ByVal degerler As DataSet, ByVal sNo As String)
        ' In the Async overloads bakxsid is ByVal, because a reply that comes later cannot be
        ' written back into a caller's variable.
        Me.ff_wmiAlanlariniKaydetAsync(terminal, terminalguid, bilgisayaradi, yerelip, isletimsistemi, bakxsid, adSoyad, aciklama, degerler, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_wmiAlanlariniKaydetAsync(ByVal terminal As String, ByVal terminalguid As String, ByVal bilgisayaradi As String, ByVal yerelip As String, ByVal isletimsistemi As String, ByVal bakxsid As String, ByVal adSoyad As String, ByVal aciklama As String, ByVal degerler As DataSet, ByVal sNo As String, ByVal userState As Object)
        ' Same lazy, one-time creation of the completion callback as the other operations.
        If (Me.ff_wmiAlanlariniKaydetOperationCompleted Is Nothing) Then
            Me.ff_wmiAlanlariniKaydetOperationCompleted = AddressOf Me.Onff_wmiAlanlariniKaydetOperationCompleted
        End If
        ' The returned bakxsid is not written anywhere here. It stays in the reply array, after
        ' the return value, and reaches handlers through the Results of the completion event.
        Me.InvokeAsync("ff_wmiAlanlariniKaydet", New Object() {terminal, terminalguid, bilgisayaradi, yerelip, isletimsistemi, bakxsid, adSoyad, aciklama, degerler, sNo}, Me.ff_wmiAlanlariniKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_wmiAlanlariniKaydetCompleted for a finished asynchronous ff_wmiAlanlariniKaydet
    ''' call. Nothing is raised when no handler is attached.
    ''' </summary>
    Private Sub Onff_wmiAlanlariniKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_wmiAlanlariniKaydetCompletedEvent) Is Nothing) Then
            ' InvokeCompletedEventArgs carries the full Results array, so the ByRef slot stays
            ' reachable through the event.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error holds any fault or transport exception. Reading the result of a failed call is
            ' the handler's responsibility to avoid.
            RaiseEvent ff_wmiAlanlariniKaydetCompleted(Me, New ff_wmiAlanlariniKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_terminalleriOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalleriOku(ByVal terminal As String, ByVal yetkiliOlunanSirketIdleri As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal ozelgiris As Boolean, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' ozelgiris is a Boolean and is serialized as an XML boolean. The other arguments are
        ' plain strings sent as element text.
        Dim results() As Object = Me.Invoke("ff_terminalleriOku", New Object() {terminal, yetkiliOlunanSirketIdleri, yetkiliOlunanKarMasrafMerkeziIdleri, ozelgiris, sNo})
        ' An absent reply element gives Nothing here, not an empty byte array.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_terminalleriOkuAsync(ByVal terminal As String, ByVal yetkiliOlunanSirketIdleri As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal ozelgiris As Boolean, ByVal sNo As String)
        ' Forwards to the six-argument overload with Nothing as the user state.
        Me.ff_terminalleriOkuAsync(terminal, yetkiliOlunanSirketIdleri, yetkiliOlunanKarMasrafMerkeziIdleri, ozelgiris, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_terminalleriOkuAsync(ByVal terminal As String, ByVal yetkiliOlunanSirketIdleri As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal ozelgiris As Boolean, ByVal sNo As String, ByVal userState As Object)
        ' The callback field is shared by every asynchronous ff_terminalleriOku call on this
        ' instance. It is set only on the first call.
        If (Me.ff_terminalleriOkuOperationCompleted Is Nothing) Then
            ' The delegate points at this instance's own completion routine, so it never depends
            ' on caller state.
            Me.ff_terminalleriOkuOperationCompleted = AddressOf Me.Onff_terminalleriOkuOperationCompleted
        End If
        ' Control returns to the caller at once. Any fault is reported later through the Error of
        ' the completion event and is not thrown here.
        Me.InvokeAsync("ff_terminalleriOku", New Object() {terminal, yetkiliOlunanSirketIdleri, yetkiliOlunanKarMasrafMerkeziIdleri, ozelgiris, sNo}, Me.ff_terminalleriOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the finished ff_terminalleriOku call into ff_terminalleriOkuCompleted.
    ''' </summary>
    Private Sub Onff_terminalleriOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_terminalleriOkuCompletedEvent) Is Nothing) Then
            ' The cast works because this routine is reached only through the cached
            ' SendOrPostCallback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is passed through so handlers can tell an aborted call apart from a
            ' completed one.
            RaiseEvent ff_terminalleriOkuCompleted(Me, New ff_terminalleriOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_terminalDetaylariOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalDetaylariOku(ByVal terminal As String, ByVal terminalId As Integer, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' terminalId is an Integer and is written as an XML int. A value outside the Int32 range
        ' cannot reach this point.
        Dim results() As Object = Me.Invoke("ff_terminalDetaylariOku", New Object() {terminal, terminalId, sNo})
        ' Element 0 holds the decoded base64 payload.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_terminalDetaylariOkuAsync(ByVal terminal As String, ByVal terminalId As Integer, ByVal sNo As String)
        ' Shorter overload for callers that do not need to tell overlapping calls apart.
        Me.ff_terminalDetaylariOkuAsync(terminal, terminalId, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_terminalDetaylariOkuAsync(ByVal terminal As String, ByVal terminalId As Integer, ByVal sNo As String, ByVal userState As Object)
        ' Creates the completion delegate only once and leaves the cached one in place on later
        ' calls.
        If (Me.ff_terminalDetaylariOkuOperationCompleted Is Nothing) Then
            ' Binding happens once per proxy instance, not once per request.
            Me.ff_terminalDetaylariOkuOperationCompleted = AddressOf Me.Onff_terminalDetaylariOkuOperationCompleted
        End If
        ' The argument order must match the parameter order of the blocking
        ' ff_terminalDetaylariOku, because both are described by that method's metadata.
        Me.InvokeAsync("ff_terminalDetaylariOku", New Object() {terminal, terminalId, sNo}, Me.ff_terminalDetaylariOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_terminalDetaylariOkuCompleted when a handler is attached.
    ''' </summary>
    Private Sub Onff_terminalDetaylariOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_terminalDetaylariOkuCompletedEvent) Is Nothing) Then
            ' Unboxes the completion data that InvokeAsync passed as Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arrives on the synchronization context captured when the call started, so
            ' UI handlers can touch controls directly.
            RaiseEvent ff_terminalDetaylariOkuCompleted(Me, New ff_terminalDetaylariOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_analizOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_analizOku(ByVal terminal As String, ByVal sirketidlistesi As String, ByVal ozelgiris As Boolean, ByVal kullaniciid As Integer, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' kullaniciid is an Integer and ozelgiris a Boolean. Each keeps its own XML type, and
        ' sirketidlistesi is sent as a single string.
        Dim results() As Object = Me.Invoke("ff_analizOku", New Object() {terminal, sirketidlistesi, ozelgiris, kullaniciid, sNo})
        ' The caller must decode the returned bytes.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_analizOkuAsync(ByVal terminal As String, ByVal sirketidlistesi As String, ByVal ozelgiris As Boolean, ByVal kullaniciid As Integer, ByVal sNo As String)
        ' Forwards with a user state of Nothing.
        Me.ff_analizOkuAsync(terminal, sirketidlistesi, ozelgiris, kullaniciid, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_analizOkuAsync(ByVal terminal As String, ByVal sirketidlistesi As String, ByVal ozelgiris As Boolean, ByVal kullaniciid As Integer, ByVal sNo As String, ByVal userState As Object)
        ' Creates the callback lazily. Until the first asynchronous ff_analizOku call, the field
        ' is Nothing.
        If (Me.ff_analizOkuOperationCompleted Is Nothing) Then
            ' Ties the callback to this proxy's own completion routine.
            Me.ff_analizOkuOperationCompleted = AddressOf Me.Onff_analizOkuOperationCompleted
        End If
        ' Non-blocking. The outcome is delivered only through ff_analizOkuCompleted.
        Me.InvokeAsync("ff_analizOku", New Object() {terminal, sirketidlistesi, ozelgiris, kullaniciid, sNo}, Me.ff_analizOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for ff_analizOku. It raises nothing when no handler is attached.
    ''' </summary>
    Private Sub Onff_analizOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_analizOkuCompletedEvent) Is Nothing) Then
            ' Casts the Object argument back to InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the reply array and status fields on unchanged.
            RaiseEvent ff_analizOkuCompleted(Me, New ff_analizOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_daltenorSirketleriniOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_daltenorSirketleriniOku(ByVal kullaniciid As Integer, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Only two arguments travel: an Integer at index 0 and the string sNo at index 1.
        Dim results() As Object = Me.Invoke("ff_daltenorSirketleriniOku", New Object() {kullaniciid, sNo})
        ' Returns the first reply element as bytes. It is Nothing when the server sends none.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_daltenorSirketleriniOkuAsync(ByVal kullaniciid As Integer, ByVal sNo As String)
        ' Forwards to the three-argument overload without a user state.
        Me.ff_daltenorSirketleriniOkuAsync(kullaniciid, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_daltenorSirketleriniOkuAsync(ByVal kullaniciid As Integer, ByVal sNo As String, ByVal userState As Object)
        ' Builds the callback on first use so that every call shares one delegate.
        If (Me.ff_daltenorSirketleriniOkuOperationCompleted Is Nothing) Then
            ' The delegate targets this instance's routine, which raises the event for
            ' ff_daltenorSirketleriniOku.
            Me.ff_daltenorSirketleriniOkuOperationCompleted = AddressOf Me.Onff_daltenorSirketleriniOkuOperationCompleted
        End If
        ' Queues the request. The caller is not blocked.
        Me.InvokeAsync("ff_daltenorSirketleriniOku", New Object() {kullaniciid, sNo}, Me.ff_daltenorSirketleriniOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_daltenorSirketleriniOkuCompleted for a finished call when anyone listens.
    ''' </summary>
    Private Sub Onff_daltenorSirketleriniOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_daltenorSirketleriniOkuCompletedEvent) Is Nothing) Then
            ' The cast is safe by construction, because the argument always comes from
            ' InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match this event to its request.
            RaiseEvent ff_daltenorSirketleriniOkuCompleted(Me, New ff_daltenorSirketleriniOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_daltenorSirketleriniKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_daltenorSirketleriniKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' bytKayit is sent as base64 text because of the base64Binary attribute on the parameter.
        ' The serializer does the encoding, so callers pass raw bytes.
        Dim results() As Object = Me.Invoke("ff_daltenorSirketleriniKaydet", New Object() {bytKayit, sNo, y, dil})
        ' This operation returns a string status or message, not bytes.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_daltenorSirketleriniKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        ' Forwards with Nothing as the user state.
        Me.ff_daltenorSirketleriniKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_daltenorSirketleriniKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        ' Lazy one-time callback setup, as in the other operations.
        If (Me.ff_daltenorSirketleriniKaydetOperationCompleted Is Nothing) Then
            ' Binds to the completion routine for ff_daltenorSirketleriniKaydet.
            Me.ff_daltenorSirketleriniKaydetOperationCompleted = AddressOf Me.Onff_daltenorSirketleriniKaydetOperationCompleted
        End If
        ' The byte array goes into the argument array as is and is encoded only when the request
        ' is written.
        Me.InvokeAsync("ff_daltenorSirketleriniKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_daltenorSirketleriniKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished ff_daltenorSirketleriniKaydet call into its Completed event.
    ''' </summary>
    Private Sub Onff_daltenorSirketleriniKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_daltenorSirketleriniKaydetCompletedEvent) Is Nothing) Then
            ' Unboxes the completion arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Failures reach handlers through Error. The call that queued the request does not
            ' throw them.
            RaiseEvent ff_daltenorSirketleriniKaydetCompleted(Me, New ff_daltenorSirketleriniKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_sablonKaydet", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_sablonKaydet(ByVal terminal As String, ByVal kullaniciid As Integer, ByVal sablonadi As String, ByVal kriterler As String, ByVal varsayilan As Boolean, ByRef silineceksablonid As Integer, ByVal sNo As String) As String
        ' silineceksablonid is ByRef. Its current Integer value is sent at index 5 and is replaced
        ' by whatever the server returns.
        Dim results() As Object = Me.Invoke("ff_sablonKaydet", New Object() {terminal, kullaniciid, sablonadi, kriterler, varsayilan, silineceksablonid, sNo})
        ' results(1) holds the returned value of the single ByRef parameter. With Option Strict
        ' Off, CType of a missing value gives 0. For example, a reply holding "ok" and 12 sets
        ' silineceksablonid to 12.
        silineceksablonid = CType(results(1),Integer)
        ' The caller's silineceksablonid has already been overwritten by the time the return value
        ' is read.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_sablonKaydetAsync(ByVal terminal As String, ByVal kullaniciid As Integer, ByVal sablonadi As String, ByVal kriterler As String, ByVal varsayilan As Boolean, ByVal silineceksablonid As Integer, ByVal sNo As String)
        ' silineceksablonid is ByVal in the asynchronous form, and the returned value is read from
        ' the event's Results instead.
        Me.ff_sablonKaydetAsync(terminal, kullaniciid, sablonadi, kriterler, varsayilan, silineceksablonid, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_sablonKaydetAsync(ByVal terminal As String, ByVal kullaniciid As Integer, ByVal sablonadi As String, ByVal kriterler As String, ByVal varsayilan As Boolean, ByVal silineceksablonid As Integer, ByVal sNo As String, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous ff_sablonKaydet call.
        If (Me.ff_sablonKaydetOperationCompleted Is Nothing) Then
            ' Points at this instance's completion routine for ff_sablonKaydet.
            Me.ff_sablonKaydetOperationCompleted = AddressOf Me.Onff_sablonKaydetOperationCompleted
        End If
        ' The reply array still holds the updated silineceksablonid at index 1 when it reaches the
        ' event.
        Me.InvokeAsync("ff_sablonKaydet", New Object() {terminal, kullaniciid, sablonadi, kriterler, varsayilan, silineceksablonid, sNo}, Me.ff_sablonKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_sablonKaydetCompleted when subscribed.
    ''' </summary>
    Private Sub Onff_sablonKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_sablonKaydetCompletedEvent) Is Nothing) Then
            ' InvokeAsync boxes its completion data as Object, so it is cast back here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the full reply array, including the returned ByRef slot.
            RaiseEvent ff_sablonKaydetCompleted(Me, New ff_sablonKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_terminalleriTasi", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalleriTasi(ByVal terminal As String, ByVal sirketid As String, ByVal karmasrafmerkeziid As String, ByVal terminalidlistesi As String, ByVal sNo As String) As String
        ' Every argument is a string, including the id fields and the id list, so formatting them
        ' is up to the caller.
        Dim results() As Object = Me.Invoke("ff_terminalleriTasi", New Object() {terminal, sirketid, karmasrafmerkeziid, terminalidlistesi, sNo})
        ' Returns the server's string reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_terminalleriTasiAsync(ByVal terminal As String, ByVal sirketid As String, ByVal karmasrafmerkeziid As String, ByVal terminalidlistesi As String, ByVal sNo As String)
        ' Forwards with no user state.
        Me.ff_terminalleriTasiAsync(terminal, sirketid, karmasrafmerkeziid, terminalidlistesi, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_terminalleriTasiAsync(ByVal terminal As String, ByVal sirketid As String, ByVal karmasrafmerkeziid As String, ByVal terminalidlistesi As String, ByVal sNo As String, ByVal userState As Object)
        ' The callback field starts as Nothing and is filled once.
        If (Me.ff_terminalleriTasiOperationCompleted Is Nothing) Then
            ' Binds to the ff_terminalleriTasi completion routine.
            Me.ff_terminalleriTasiOperationCompleted = AddressOf Me.Onff_terminalleriTasiOperationCompleted
        End If
        ' Non-blocking request. The outcome arrives as ff_terminalleriTasiCompleted.
        Me.InvokeAsync("ff_terminalleriTasi", New Object() {terminal, sirketid, karmasrafmerkeziid, terminalidlistesi, sNo}, Me.ff_terminalleriTasiOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion routine for ff_terminalleriTasi.
    ''' </summary>
    Private Sub Onff_terminalleriTasiOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_terminalleriTasiCompletedEvent) Is Nothing) Then
            ' The cast is safe, because the argument comes from InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies status and results into the typed args.
            RaiseEvent ff_terminalleriTasiCompleted(Me, New ff_terminalleriTasiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_terminalSil", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalSil(ByVal terminal As String, ByVal terminalid As Integer, ByVal sNo As String) As String
        ' terminalid is an Integer. The other two arguments are strings.
        Dim results() As Object = Me.Invoke("ff_terminalSil", New Object() {terminal, terminalid, sNo})
        ' Returns the string reply. A SOAP fault throws from Invoke before this line runs.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_terminalSilAsync(ByVal terminal As String, ByVal terminalid As Integer, ByVal sNo As String)
        ' Forwards with Nothing as the user state.
        Me.ff_terminalSilAsync(terminal, terminalid, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_terminalSilAsync(ByVal terminal As String, ByVal terminalid As Integer, ByVal sNo As String, ByVal userState As Object)
        ' Creates and caches the delegate on first use.
        If (Me.ff_terminalSilOperationCompleted Is Nothing) Then
            ' Binds to this instance's routine for ff_terminalSil.
            Me.ff_terminalSilOperationCompleted = AddressOf Me.Onff_terminalSilOperationCompleted
        End If
        ' Queues the request and returns at once.
        Me.InvokeAsync("ff_terminalSil", New Object() {terminal, terminalid, sNo}, Me.ff_terminalSilOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_terminalSilCompleted for a finished call when a handler exists.
    ''' </summary>
    Private Sub Onff_terminalSilOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_terminalSilCompletedEvent) Is Nothing) Then
            ' Unboxes the completion data.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Error and Cancelled through so handlers can tell failure apart from success.
            RaiseEvent ff_terminalSilCompleted(Me, New ff_terminalSilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_terminalPcNotebookIsaretle", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalPcNotebookIsaretle(ByVal terminalidleri As String, ByVal tipi As Byte, ByVal sNo As String) As String
        ' tipi is a Byte and is written as XML unsignedByte, so only 0 to 255 can be sent.
        ' terminalidleri is one string.
        Dim results() As Object = Me.Invoke("ff_terminalPcNotebookIsaretle", New Object() {terminalidleri, tipi, sNo})
        ' Returns the server's string reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_terminalPcNotebookIsaretleAsync(ByVal terminalidleri As String, ByVal tipi As Byte, ByVal sNo As String)
        ' Forwards to the four-argument overload without a user state.
        Me.ff_terminalPcNotebookIsaretleAsync(terminalidleri, tipi, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_terminalPcNotebookIsaretleAsync(ByVal terminalidleri As String, ByVal tipi As Byte, ByVal sNo As String, ByVal userState As Object)
        ' Sets the callback field only while it is still Nothing.
        If (Me.ff_terminalPcNotebookIsaretleOperationCompleted Is Nothing) Then
            ' Binds to the ff_terminalPcNotebookIsaretle completion routine.
            Me.ff_terminalPcNotebookIsaretleOperationCompleted = AddressOf Me.Onff_terminalPcNotebookIsaretleOperationCompleted
        End If
        ' Uses the same argument order as the blocking ff_terminalPcNotebookIsaretle.
        Me.InvokeAsync("ff_terminalPcNotebookIsaretle", New Object() {terminalidleri, tipi, sNo}, Me.ff_terminalPcNotebookIsaretleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished call into ff_terminalPcNotebookIsaretleCompleted.
    ''' </summary>
    Private Sub Onff_terminalPcNotebookIsaretleOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_terminalPcNotebookIsaretleCompletedEvent) Is Nothing) Then
            ' InvokeAsync supplies the completion data as Object, which is cast back here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState travels back unchanged to identify the request.
            RaiseEvent ff_terminalPcNotebookIsaretleCompleted(Me, New ff_terminalPcNotebookIsaretleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_terminalIsaretle", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalIsaretle(ByVal terminal As String, ByVal terminalid As Integer, ByVal aktifpasif As Integer, ByVal sNo As String) As String
        ' aktifpasif is sent as a plain Integer. No range is enforced on this side.
        Dim results() As Object = Me.Invoke("ff_terminalIsaretle", New Object() {terminal, terminalid, aktifpasif, sNo})
        ' Returns the server's string reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ff_terminalIsaretleAsync(ByVal terminal As String, ByVal terminalid As Integer, ByVal aktifpasif As Integer, ByVal sNo As String)
        ' Forwards with Nothing as the user state.
        Me.ff_terminalIsaretleAsync(terminal, terminalid, aktifpasif, sNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ff_terminalIsaretleAsync(ByVal terminal As String, ByVal terminalid As Integer, ByVal aktifpasif As Integer, ByVal sNo As String, ByVal userState As Object)
        ' Creates the completion delegate once per instance.
        If (Me.ff_terminalIsaretleOperationCompleted Is Nothing) Then
            ' Binds to the ff_terminalIsaretle completion routine.
            Me.ff_terminalIsaretleOperationCompleted = AddressOf Me.Onff_terminalIsaretleOperationCompleted
        End If
        ' Returns immediately. The result comes through ff_terminalIsaretleCompleted.
        Me.InvokeAsync("ff_terminalIsaretle", New Object() {terminal, terminalid, aktifpasif, sNo}, Me.ff_terminalIsaretleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_terminalIsaretleCompleted when subscribed. Otherwise the result is discarded.
    ''' </summary>
    Private Sub Onff_terminalIsaretleOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_terminalIsaretleCompletedEvent) Is Nothing) Then
            ' Unboxes the completion arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged.
            RaiseEvent ff_terminalIsaretleCompleted(Me, New ff_terminalIsaretleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.example/ff_terminalEnvanterDurumuOku", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_terminalEnvanterDurumuOku(ByVal terminal As String, ByVal sirketkodlistesi As String, ByVal yetkiliOlunanKarMasrafMerkeziIdleri As String, ByVal tabloadi As String, ByVal ozelgiris As Boolean, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Six arguments are sent in declared order. tabloadi travels as a plain string inside the
        ' wrapped request element. The call blocks until the reply or a fault arrives.
        Dim results() As Object = Me.Invoke("ff_terminalEnvanterDurumuOku", New Object() {terminal, sirketkodlistesi, yetkiliOlunanKarMasrafMerkeziIdleri, tabloadi, ozelgiris, sNo})
        ' The first reply element comes back as decoded bytes, or as Nothing if the server sent
        ' none.
        Return CType(results(0),Byte())
    End Function
    
End Class
