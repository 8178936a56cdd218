' Client proxy for a SOAP web service: each named remote operation is called over HTTP by the base
' SoapHttpClientProtocol, which this class extends. The constructor reads the service address from
' application settings and picks a credential mode from it. The shadowed Url and
' UseDefaultCredentials properties share the private useDefaultCredentialsSetExplicitly flag,
' which tracks whether default credentials were switched on automatically for a local file-system
' address. Per-operation SendOrPostCallback fields and Completed events form the asynchronous side
' of the proxy, one pair for each operation.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="VelvoroSoap", [Namespace]:="https://root.velvoro.example")>  _
Partial Public Class Velvoro
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each of these callback fields belongs to one remote operation, named in the field, and is
    ''' the route by which that operation's asynchronous result reaches its Completed event. Until
    ''' assigned, each field holds Nothing.
    ''' </summary>
    Private ff_girisDaltenorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_wmiAlanlariniOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_yazilimAramaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_grupanalizOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_wmiAlanlariniKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalleriOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalDetaylariOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_analizOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_daltenorSirketleriniOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_daltenorSirketleriniKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_sablonKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalleriTasiOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalSilOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalPcNotebookIsaretleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalIsaretleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalEnvanterDurumuOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_terminalEnvanterDetayiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_baglantiKontrolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_yazilimRaporuGrubuOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_yazilimRaporuOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_yazilimRaporuKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_kartSinifBilgisiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_kartSinifKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_kartSinifSilOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_reminderListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_reminderOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_costCenterListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_costCenterOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_countryListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_countryOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_streetAdressListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_streetAdressOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_streetAdressKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_logoListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_logoOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_addressBookPolicyListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_addressBookPolicyOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_addressListListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_addressListOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_contactListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_contactKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_contactOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_distributionGroupListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_distributionGroupKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_distributionGroupOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_distributionGroupOrganizationalUnitBulOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_organizationalUnitListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_organizationalUnitKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_organizationalUnitOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_mailDatabaseListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_mailDatabaseOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_domainListListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_domainListOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_senkronizasyonRaporuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_usersListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_usersOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_usersKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_emailKontrolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_userResetPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_userMoveToZimbraOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_userChangeEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_userChangeOrganizationalUnitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_exchangeTanimKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_exchangeTanimSilOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_dokumanListesiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_dokumanIcerigiOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_dokumanKaydetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ff_kayitGunluguOkuOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Tells the Url setter whether the current UseDefaultCredentials value was chosen on purpose
    ''' (True) or switched on automatically for a local file-system address (False). Only in the
    ''' False case may a later Url change turn default credentials off again.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        ' The endpoint comes from application settings, so the address can be changed without
        ' rebuilding. The assignment goes through the shadowed Url setter below. At this point
        ' the explicit flag is still False.
        Me.Url = Global.TalviDor.xmlServisDaltenor.My.MySettings.Default.TalviDor_xmlServisDaltenor_Velvoro
        ' For a local file-system address, default credentials are switched on automatically. The
        ' flag has to be reset to False on the following lines, after the assignment, because the
        ' shadowed UseDefaultCredentials setter always sets it to True; reversing the two lines
        ' would leave it True.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For any other address the flag is set to True at once. A later Url change then never
            ' touches UseDefaultCredentials, which stays at whatever the base class or the caller
            ' sets.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' This is Shadows, not Overrides. The credential handling runs only when the property is
    ''' reached through a Velvoro reference. Setting Url through a base-type reference skips
    ''' it.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' MyBase.Url is read before the assignment further down, so the test compares the old
            ' address with the new one. Example: built with a local address, UseDefaultCredentials
            ' is True and the flag False; setting Url to a non-local address then clears default
            ' credentials. If the caller had set UseDefaultCredentials itself, the flag is True
            ' and nothing changes.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes straight to the base property so that the flag stays False. Going through
                ' the shadowed setter would mark this automatic change as explicit.
                MyBase.UseDefaultCredentials = false
            End If
            ' The new address is stored in every case. Only the credential reset above depends on
            ' the condition.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any assignment here counts as an explicit choice, whether True or False, and from then on
    ''' the Url setter never overrides it. As with Url, this holds only when the property is set
    ''' through a Velvoro reference.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Each Completed event is paired with the callback field of the same operation above. Handlers
    ''' attached here receive that operation's asynchronous result, typed by the operation's own
    ''' handler delegate.
    ''' </summary>
    Public Event ff_girisDaltenorCompleted As ff_girisDaltenorCompletedEventHandler
    
    Public Event ff_wmiAlanlariniOkuCompleted As ff_wmiAlanlariniOkuCompletedEventHandler
    
    Public Event ff_yazilimAramaCompleted As ff_yazilimAramaCompletedEventHandler
    
    Public Event ff_grupanalizCompleted As ff_grupanalizCompletedEventHandler
    
    Public Event ff_wmiAlanlariniKaydetCompleted As ff_wmiAlanlariniKaydetCompletedEventHandler
    
    Public Event ff_terminalleriOkuCompleted As ff_terminalleriOkuCompletedEventHandler
    
    Public Event ff_terminalDetaylariOkuCompleted As ff_terminalDetaylariOkuCompletedEventHandler
    
    Public Event ff_analizOkuCompleted As ff_analizOkuCompletedEventHandler
    
End Class
