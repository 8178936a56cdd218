' Client-side SOAP proxy methods that send each call to a remote web-service operation over HTTP
' and return either a byte payload or a string. Every operation follows one pattern. A blocking
' function packs its arguments into an object array for Invoke and casts the first result. A short
' async overload supplies a Nothing user state, and a long async overload lazily binds a
' per-operation callback delegate and starts InvokeAsync. A private completion handler then turns
' the InvokeCompletedEventArgs into a typed event. The delegate fields and events are
' per-operation class state shared by all async calls to that operation, and byte arrays travel as
' base64 text inside the XML.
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
    ''' Completion callback for the async ff_distributionGroupOku call. InvokeAsync posts it through
    ''' the synchronization context captured when the call started, so under a UI context the
    ''' subscribers run on that thread.
    ''' </summary>
    Private Sub Onff_distributionGroupOkuOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing field so the typed args object is built only when at least one
        ' handler is attached. With no handlers, the result and any error from the call are
        ' dropped without notice.
        If (Not (Me.ff_distributionGroupOkuCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs. Results holds the
            ' response values, while Error is set instead when the request failed or the server
            ' returned a fault.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers must look
            ' at Error and Cancelled before trusting any result.
            RaiseEvent ff_distributionGroupOkuCompleted(Me, New ff_distributionGroupOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first attribute argument is sent as the SOAPAction header. Literal use with Wrapped
    ''' style makes the request body a single element named after the operation in the given
    ''' namespace, with one child per parameter in declared order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_distributionGroupOrganizationalUnitBul", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_distributionGroupOrganizationalUnitBul(ByVal costCenterId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke looks this method up by the string name to read its parameter and return
        ' metadata, so the string must match the method name exactly and the array must follow the
        ' parameter order. For example, (7, 2, "a", "b") is sent as costCenterId=7, y=2, dil="a",
        ' sNo="b". The call blocks until the reply arrives and throws on a SOAP fault or a
        ' transport failure.
        Dim results() As Object = Me.Invoke("ff_distributionGroupOrganizationalUnitBul", New Object() {costCenterId, y, dil, sNo})
        ' results(0) is the decoded return element, so base64 text in the reply arrives here as a
        ' Byte array. When results(0) is Nothing, CType yields Nothing, so callers should test for
        ' Nothing before reading the length.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Overlapping calls made through this overload therefore cannot
    ''' be told apart by their state in the completion event.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupOrganizationalUnitBulAsync(ByVal costCenterId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_distributionGroupOrganizationalUnitBulAsync(costCenterId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the same operation without blocking and reports the outcome only through the
    ''' ff_distributionGroupOrganizationalUnitBulCompleted event, because this Sub returns nothing.
    ''' </summary>
    Public Overloads Sub ff_distributionGroupOrganizationalUnitBulAsync(ByVal costCenterId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in the field, so later calls
        ' reuse one delegate instead of allocating a new one each time.
        If (Me.ff_distributionGroupOrganizationalUnitBulOperationCompleted Is Nothing) Then
            Me.ff_distributionGroupOrganizationalUnitBulOperationCompleted = AddressOf Me.Onff_distributionGroupOrganizationalUnitBulOperationCompleted
        End If
        ' Returns at once while the request runs in the background. userState comes back in the
        ' event args and is also the key that the base class's CancelAsync takes to cancel this
        ' particular call.
        Me.InvokeAsync("ff_distributionGroupOrganizationalUnitBul", New Object() {costCenterId, y, dil, sNo}, Me.ff_distributionGroupOrganizationalUnitBulOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the finished ff_distributionGroupOrganizationalUnitBul call and republishes it as a
    ''' typed event. Without a subscriber, neither the result nor the error reaches anyone.
    ''' </summary>
    Private Sub Onff_distributionGroupOrganizationalUnitBulOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_distributionGroupOrganizationalUnitBulCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_distributionGroupOrganizationalUnitBulCompleted(Me, New ff_distributionGroupOrganizationalUnitBulCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same binding settings as the other operations. Only the SOAPAction and the wrapper element
    ''' name change per operation, and both must agree with the string passed to Invoke below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_organizationalUnitListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_organizationalUnitListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Three arguments, with no record or cost-center id. For example, (5, "a", "b") sends y=5,
        ' dil="a", sNo="b" and waits for the reply.
        Dim results() As Object = Me.Invoke("ff_organizationalUnitListesiOku", New Object() {y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Forwards to the overload below with a Nothing user state.
    ''' </summary>
    Public Overloads Sub ff_organizationalUnitListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_organizationalUnitListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    Public Overloads Sub ff_organizationalUnitListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        ' The delegate is bound lazily, as in the other async overloads. Because the field is per
        ' operation, all concurrent ff_organizationalUnitListesiOku calls share this single
        ' callback.
        If (Me.ff_organizationalUnitListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_organizationalUnitListesiOkuOperationCompleted = AddressOf Me.Onff_organizationalUnitListesiOkuOperationCompleted
        End If
        ' The argument array must keep the order of the blocking version, because the same method
        ' metadata drives serialization for both paths.
        Me.InvokeAsync("ff_organizationalUnitListesiOku", New Object() {y, dil, sNo}, Me.ff_organizationalUnitListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages the finished ff_organizationalUnitListesiOku call into its typed event args. The
    ''' cast assumes the InvokeCompletedEventArgs that InvokeAsync supplies.
    ''' </summary>
    Private Sub Onff_organizationalUnitListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_organizationalUnitListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_organizationalUnitListesiOkuCompleted(Me, New ff_organizationalUnitListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation sends data up rather than only reading it. The byte parameter is marked
    ''' base64Binary, so the array is written as base64 text inside its XML element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_organizationalUnitKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_organizationalUnitKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' The order {bytKayit, sNo, y, dil} mirrors this signature, which puts sNo second, unlike
        ' the read operations that end with y, dil, sNo. Keep the signature and the array in step
        ' when changing either one.
        Dim results() As Object = Me.Invoke("ff_organizationalUnitKaydet", New Object() {bytKayit, sNo, y, dil})
        ' The reply here is a String rather than bytes. A Nothing result passes through CType as
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. The byte array reference is handed on as is and is only read
    ''' when the request is serialized.
    ''' </summary>
    Public Overloads Sub ff_organizationalUnitKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_organizationalUnitKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    ''' <summary>
    ''' Because serialization happens later on a background path, changing the contents of bytKayit
    ''' after this call returns may alter what gets sent.
    ''' </summary>
    Public Overloads Sub ff_organizationalUnitKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_organizationalUnitKaydetOperationCompleted Is Nothing) Then
            Me.ff_organizationalUnitKaydetOperationCompleted = AddressOf Me.Onff_organizationalUnitKaydetOperationCompleted
        End If
        Me.InvokeAsync("ff_organizationalUnitKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_organizationalUnitKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_organizationalUnitKaydet. Its String reply travels inside the
    ''' Results array of the event args.
    ''' </summary>
    Private Sub Onff_organizationalUnitKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_organizationalUnitKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_organizationalUnitKaydetCompleted(Me, New ff_organizationalUnitKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A single-record read keyed by kayitId, with the same y, dil, sNo tail as the list reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_organizationalUnitOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_organizationalUnitOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' For example, (12, 1, "a", "b") sends kayitId=12 first. Swapping kayitId and y in the
        ' array would send each value under the other parameter's element.
        Dim results() As Object = Me.Invoke("ff_organizationalUnitOku", New Object() {kayitId, y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_organizationalUnitOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_organizationalUnitOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate binding as the other overloads. The first call stores the delegate, and
    ''' later calls only read it.
    ''' </summary>
    Public Overloads Sub ff_organizationalUnitOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_organizationalUnitOkuOperationCompleted Is Nothing) Then
            Me.ff_organizationalUnitOkuOperationCompleted = AddressOf Me.Onff_organizationalUnitOkuOperationCompleted
        End If
        Me.InvokeAsync("ff_organizationalUnitOku", New Object() {kayitId, y, dil, sNo}, Me.ff_organizationalUnitOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_organizationalUnitOkuCompleted only when it has subscribers. The Cancelled flag is
    ''' copied so handlers can tell a cancelled call from one that finished.
    ''' </summary>
    Private Sub Onff_organizationalUnitOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_organizationalUnitOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_organizationalUnitOkuCompleted(Me, New ff_organizationalUnitOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_mailDatabaseListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_mailDatabaseListesiOku(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Takes the same three arguments as the other list reads and returns the payload as bytes.
        ' The method does not interpret the content.
        Dim results() As Object = Me.Invoke("ff_mailDatabaseListesiOku", New Object() {y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_mailDatabaseListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_mailDatabaseListesiOkuAsync(y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState may be any object. It is not sent to the server and only comes back in the
    ''' completion args.
    ''' </summary>
    Public Overloads Sub ff_mailDatabaseListesiOkuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_mailDatabaseListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_mailDatabaseListesiOkuOperationCompleted = AddressOf Me.Onff_mailDatabaseListesiOkuOperationCompleted
        End If
        Me.InvokeAsync("ff_mailDatabaseListesiOku", New Object() {y, dil, sNo}, Me.ff_mailDatabaseListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_mailDatabaseListesiOku, built the same way as the handlers above.
    ''' </summary>
    Private Sub Onff_mailDatabaseListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_mailDatabaseListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_mailDatabaseListesiOkuCompleted(Me, New ff_mailDatabaseListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_mailDatabaseOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_mailDatabaseOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' A single-record read by kayitId. The returned bytes are handed back to the caller
        ' unparsed.
        Dim results() As Object = Me.Invoke("ff_mailDatabaseOku", New Object() {kayitId, y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_mailDatabaseOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_mailDatabaseOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of ff_mailDatabaseOku. Its outcome arrives through
    ''' ff_mailDatabaseOkuCompleted.
    ''' </summary>
    Public Overloads Sub ff_mailDatabaseOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_mailDatabaseOkuOperationCompleted Is Nothing) Then
            Me.ff_mailDatabaseOkuOperationCompleted = AddressOf Me.Onff_mailDatabaseOkuOperationCompleted
        End If
        Me.InvokeAsync("ff_mailDatabaseOku", New Object() {kayitId, y, dil, sNo}, Me.ff_mailDatabaseOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds the typed args only if a handler is attached. When the call failed, Error carries the
    ''' exception instead of a result.
    ''' </summary>
    Private Sub Onff_mailDatabaseOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_mailDatabaseOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_mailDatabaseOkuCompleted(Me, New ff_mailDatabaseOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With six parameters this is the widest read. Three Integer filters come before the shared y,
    ''' dil, sNo tail.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_domainListListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_domainListListesiOku(ByVal costCenterId As Integer, ByVal mailServerType As Integer, ByVal ouType As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' For example, (4, 1, 2, 3, "a", "b") sends costCenterId=4, mailServerType=1, ouType=2,
        ' y=3 in that order. Any reordering would silently swap their values on the server side.
        Dim results() As Object = Me.Invoke("ff_domainListListesiOku", New Object() {costCenterId, mailServerType, ouType, y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_domainListListesiOkuAsync(ByVal costCenterId As Integer, ByVal mailServerType As Integer, ByVal ouType As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_domainListListesiOkuAsync(costCenterId, mailServerType, ouType, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is bound once, and then InvokeAsync starts the six-argument request in
    ''' the background.
    ''' </summary>
    Public Overloads Sub ff_domainListListesiOkuAsync(ByVal costCenterId As Integer, ByVal mailServerType As Integer, ByVal ouType As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_domainListListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_domainListListesiOkuOperationCompleted = AddressOf Me.Onff_domainListListesiOkuOperationCompleted
        End If
        Me.InvokeAsync("ff_domainListListesiOku", New Object() {costCenterId, mailServerType, ouType, y, dil, sNo}, Me.ff_domainListListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_domainListListesiOku. It forwards the four
    ''' InvokeCompletedEventArgs values into the typed event.
    ''' </summary>
    Private Sub Onff_domainListListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_domainListListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_domainListListesiOkuCompleted(Me, New ff_domainListListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_domainListOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_domainListOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Same shape as the other single-record reads: kayitId first, then y, dil, sNo.
        Dim results() As Object = Me.Invoke("ff_domainListOku", New Object() {kayitId, y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_domainListOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_domainListOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ff_domainListOku without blocking, after binding its callback on first use.
    ''' </summary>
    Public Overloads Sub ff_domainListOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_domainListOkuOperationCompleted Is Nothing) Then
            Me.ff_domainListOkuOperationCompleted = AddressOf Me.Onff_domainListOkuOperationCompleted
        End If
        Me.InvokeAsync("ff_domainListOku", New Object() {kayitId, y, dil, sNo}, Me.ff_domainListOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ff_domainListOkuCompleted. If nothing is subscribed, the finished call leaves no
    ''' trace.
    ''' </summary>
    Private Sub Onff_domainListOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_domainListOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_domainListOkuCompleted(Me, New ff_domainListOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_senkronizasyonRaporu", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_senkronizasyonRaporu(ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Takes no record id and returns the payload as bytes, like the list reads.
        Dim results() As Object = Me.Invoke("ff_senkronizasyonRaporu", New Object() {y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_senkronizasyonRaporuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_senkronizasyonRaporuAsync(y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds the callback, then queues the three-argument request.
    ''' </summary>
    Public Overloads Sub ff_senkronizasyonRaporuAsync(ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_senkronizasyonRaporuOperationCompleted Is Nothing) Then
            Me.ff_senkronizasyonRaporuOperationCompleted = AddressOf Me.Onff_senkronizasyonRaporuOperationCompleted
        End If
        Me.InvokeAsync("ff_senkronizasyonRaporu", New Object() {y, dil, sNo}, Me.ff_senkronizasyonRaporuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_senkronizasyonRaporu.
    ''' </summary>
    Private Sub Onff_senkronizasyonRaporuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_senkronizasyonRaporuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_senkronizasyonRaporuCompleted(Me, New ff_senkronizasyonRaporuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This parameter is spelled mailservertype, and the spelling becomes the XML child element
    ''' name. Renaming the parameter changes the element the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_usersListesiOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_usersListesiOku(ByVal mailservertype As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' mailservertype is an Integer here. ff_userResetPassword takes a Byte for its similar
        ' parameter, so values do not carry across without a range check.
        Dim results() As Object = Me.Invoke("ff_usersListesiOku", New Object() {mailservertype, y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_usersListesiOkuAsync(ByVal mailservertype As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_usersListesiOkuAsync(mailservertype, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy callback binding and background start as the other async overloads.
    ''' </summary>
    Public Overloads Sub ff_usersListesiOkuAsync(ByVal mailservertype As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_usersListesiOkuOperationCompleted Is Nothing) Then
            Me.ff_usersListesiOkuOperationCompleted = AddressOf Me.Onff_usersListesiOkuOperationCompleted
        End If
        Me.InvokeAsync("ff_usersListesiOku", New Object() {mailservertype, y, dil, sNo}, Me.ff_usersListesiOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_usersListesiOku. It forwards Results, Error, Cancelled and
    ''' UserState unchanged.
    ''' </summary>
    Private Sub Onff_usersListesiOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_usersListesiOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_usersListesiOkuCompleted(Me, New ff_usersListesiOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_usersOku", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_usersOku(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Single-record read by kayitId. Invoke throws rather than returning Nothing when the
        ' server replies with a fault.
        Dim results() As Object = Me.Invoke("ff_usersOku", New Object() {kayitId, y, dil, sNo})
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub ff_usersOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_usersOkuAsync(kayitId, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ff_usersOku in the background. Its result comes back through ff_usersOkuCompleted.
    ''' </summary>
    Public Overloads Sub ff_usersOkuAsync(ByVal kayitId As Integer, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_usersOkuOperationCompleted Is Nothing) Then
            Me.ff_usersOkuOperationCompleted = AddressOf Me.Onff_usersOkuOperationCompleted
        End If
        Me.InvokeAsync("ff_usersOku", New Object() {kayitId, y, dil, sNo}, Me.ff_usersOkuOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds ff_usersOkuCompletedEventArgs only when a handler is attached.
    ''' </summary>
    Private Sub Onff_usersOkuOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_usersOkuCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_usersOkuCompleted(Me, New ff_usersOkuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_usersKaydet", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_usersKaydet(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Like ff_organizationalUnitKaydet, this call sends a base64 byte payload and returns a
        ' String, with sNo placed before y and dil.
        Dim results() As Object = Me.Invoke("ff_usersKaydet", New Object() {bytKayit, sNo, y, dil})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ff_usersKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_usersKaydetAsync(bytKayit, sNo, y, dil, Nothing)
    End Sub
    
    ''' <summary>
    ''' The byte array is serialized later, when the background request is built, not at the moment
    ''' of this call.
    ''' </summary>
    Public Overloads Sub ff_usersKaydetAsync(ByVal bytKayit() As Byte, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_usersKaydetOperationCompleted Is Nothing) Then
            Me.ff_usersKaydetOperationCompleted = AddressOf Me.Onff_usersKaydetOperationCompleted
        End If
        Me.InvokeAsync("ff_usersKaydet", New Object() {bytKayit, sNo, y, dil}, Me.ff_usersKaydetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_usersKaydet. The String reply sits in the Results array.
    ''' </summary>
    Private Sub Onff_usersKaydetOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_usersKaydetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_usersKaydetCompleted(Me, New ff_usersKaydetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_emailKontrol", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_emailKontrol(ByVal id As Integer, ByVal email As String, ByVal tip As Byte, ByVal y As Integer, ByVal dil As String, ByVal sNo As String) As String
        ' For example, (3, "x", 1, 2, "a", "b") is sent as id=3, email="x", tip=1, y=2, dil="a",
        ' sNo="b".
        Dim results() As Object = Me.Invoke("ff_emailKontrol", New Object() {id, email, tip, y, dil, sNo})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ff_emailKontrolAsync(ByVal id As Integer, ByVal email As String, ByVal tip As Byte, ByVal y As Integer, ByVal dil As String, ByVal sNo As String)
        Me.ff_emailKontrolAsync(id, email, tip, y, dil, sNo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ff_emailKontrol in the background after binding its callback once.
    ''' </summary>
    Public Overloads Sub ff_emailKontrolAsync(ByVal id As Integer, ByVal email As String, ByVal tip As Byte, ByVal y As Integer, ByVal dil As String, ByVal sNo As String, ByVal userState As Object)
        If (Me.ff_emailKontrolOperationCompleted Is Nothing) Then
            Me.ff_emailKontrolOperationCompleted = AddressOf Me.Onff_emailKontrolOperationCompleted
        End If
        Me.InvokeAsync("ff_emailKontrol", New Object() {id, email, tip, y, dil, sNo}, Me.ff_emailKontrolOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_emailKontrol. The String reply is in Results.
    ''' </summary>
    Private Sub Onff_emailKontrolOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_emailKontrolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_emailKontrolCompleted(Me, New ff_emailKontrolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_userResetPassword", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_userResetPassword(ByVal userId As Integer, ByVal userPrincipalName As String, ByVal mailServerType As Byte, ByVal password As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' The password string goes into the SOAP body as a plain XML element. Whatever protection
        ' it gets on the wire depends on the transport in use.
        Dim results() As Object = Me.Invoke("ff_userResetPassword", New Object() {userId, userPrincipalName, mailServerType, password, sNo, y, dil})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ff_userResetPasswordAsync(ByVal userId As Integer, ByVal userPrincipalName As String, ByVal mailServerType As Byte, ByVal password As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_userResetPasswordAsync(userId, userPrincipalName, mailServerType, password, sNo, y, dil, Nothing)
    End Sub
    
    ''' <summary>
    ''' Eight arguments including userState. The order in the array below must stay identical to the
    ''' blocking call.
    ''' </summary>
    Public Overloads Sub ff_userResetPasswordAsync(ByVal userId As Integer, ByVal userPrincipalName As String, ByVal mailServerType As Byte, ByVal password As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String, ByVal userState As Object)
        If (Me.ff_userResetPasswordOperationCompleted Is Nothing) Then
            Me.ff_userResetPasswordOperationCompleted = AddressOf Me.Onff_userResetPasswordOperationCompleted
        End If
        Me.InvokeAsync("ff_userResetPassword", New Object() {userId, userPrincipalName, mailServerType, password, sNo, y, dil}, Me.ff_userResetPasswordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for ff_userResetPassword. It raises the typed event with the String
    ''' result in Results.
    ''' </summary>
    Private Sub Onff_userResetPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ff_userResetPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ff_userResetPasswordCompleted(Me, New ff_userResetPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://root.velvoro.com/ff_userMoveToZimbra", RequestNamespace:="https://root.velvoro.com", ResponseNamespace:="https://root.velvoro.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ff_userMoveToZimbra(ByVal userId As Integer, ByVal userPrincipalName As String, ByVal password As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String) As String
        ' Blocks until the server answers, then returns its String reply. A fault raises an
        ' exception instead of returning a value.
        Dim results() As Object = Me.Invoke("ff_userMoveToZimbra", New Object() {userId, userPrincipalName, password, sNo, y, dil})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload that takes a userState, passing Nothing for it.
    ''' </summary>
    Public Overloads Sub ff_userMoveToZimbraAsync(ByVal userId As Integer, ByVal userPrincipalName As String, ByVal password As String, ByVal sNo As String, ByVal y As Integer, ByVal dil As String)
        Me.ff_userMoveToZimbraAsync(userId, userPrincipalName, password, sNo, y, dil, Nothing)
    End Sub
    
End Class
