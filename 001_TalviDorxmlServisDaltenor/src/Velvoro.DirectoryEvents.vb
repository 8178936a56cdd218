' Declares the completion events of a SOAP-over-HTTP client class, which inherits
' SoapHttpClientProtocol, with one event per directory operation. The operations are grouped by
' entity: country, street address, logo, address book policy, address list, contact, distribution
' group and organizational unit. Every entity has a ListesiOku and an Oku event, and four entities
' also have a Kaydet event. Option Strict Off allows late binding and implicit narrowing
' conversions here.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Velvoro
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each event's delegate type fixes the handler's parameters. RaiseEvent with no handler
    ''' attached does nothing, so a handler attached after a raise never sees it.
    ''' </summary>
    Public Event ff_countryListesiOkuCompleted As ff_countryListesiOkuCompletedEventHandler
    
    Public Event ff_countryOkuCompleted As ff_countryOkuCompletedEventHandler
    
    Public Event ff_streetAdressListesiOkuCompleted As ff_streetAdressListesiOkuCompletedEventHandler
    
    Public Event ff_streetAdressOkuCompleted As ff_streetAdressOkuCompletedEventHandler
    
    Public Event ff_streetAdressKaydetCompleted As ff_streetAdressKaydetCompletedEventHandler
    
    Public Event ff_logoListesiOkuCompleted As ff_logoListesiOkuCompletedEventHandler
    
    Public Event ff_logoOkuCompleted As ff_logoOkuCompletedEventHandler
    
    Public Event ff_addressBookPolicyListesiOkuCompleted As ff_addressBookPolicyListesiOkuCompletedEventHandler
    
    Public Event ff_addressBookPolicyOkuCompleted As ff_addressBookPolicyOkuCompletedEventHandler
    
    Public Event ff_addressListListesiOkuCompleted As ff_addressListListesiOkuCompletedEventHandler
    
    Public Event ff_addressListOkuCompleted As ff_addressListOkuCompletedEventHandler
    
    Public Event ff_contactListesiOkuCompleted As ff_contactListesiOkuCompletedEventHandler
    
    Public Event ff_contactKaydetCompleted As ff_contactKaydetCompletedEventHandler
    
    Public Event ff_contactOkuCompleted As ff_contactOkuCompletedEventHandler
    
    Public Event ff_distributionGroupListesiOkuCompleted As ff_distributionGroupListesiOkuCompletedEventHandler
    
    Public Event ff_distributionGroupKaydetCompleted As ff_distributionGroupKaydetCompletedEventHandler
    
    Public Event ff_distributionGroupOkuCompleted As ff_distributionGroupOkuCompletedEventHandler
    
    ''' <summary>
    ''' Only event whose name joins two entities, distribution group and organizational unit.
    ''' </summary>
    Public Event ff_distributionGroupOrganizationalUnitBulCompleted As ff_distributionGroupOrganizationalUnitBulCompletedEventHandler
    
    Public Event ff_organizationalUnitListesiOkuCompleted As ff_organizationalUnitListesiOkuCompletedEventHandler
    
    Public Event ff_organizationalUnitKaydetCompleted As ff_organizationalUnitKaydetCompletedEventHandler
    
    ''' <summary>
    ''' Last of the 21 events declared here.
    ''' </summary>
    Public Event ff_organizationalUnitOkuCompleted As ff_organizationalUnitOkuCompletedEventHandler
    
End Class
