Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class Velvoro
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event ff_daltenorSirketleriniOkuCompleted As ff_daltenorSirketleriniOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_daltenorSirketleriniKaydetCompleted As ff_daltenorSirketleriniKaydetCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_sablonKaydetCompleted As ff_sablonKaydetCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_terminalleriTasiCompleted As ff_terminalleriTasiCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_terminalSilCompleted As ff_terminalSilCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_terminalPcNotebookIsaretleCompleted As ff_terminalPcNotebookIsaretleCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_terminalIsaretleCompleted As ff_terminalIsaretleCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_terminalEnvanterDurumuOkuCompleted As ff_terminalEnvanterDurumuOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_terminalEnvanterDetayiOkuCompleted As ff_terminalEnvanterDetayiOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_baglantiKontrolCompleted As ff_baglantiKontrolCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_yazilimRaporuGrubuOkuCompleted As ff_yazilimRaporuGrubuOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_yazilimRaporuOkuCompleted As ff_yazilimRaporuOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_yazilimRaporuKaydetCompleted As ff_yazilimRaporuKaydetCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_kartSinifBilgisiOkuCompleted As ff_kartSinifBilgisiOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_kartSinifKaydetCompleted As ff_kartSinifKaydetCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_kartSinifSilCompleted As ff_kartSinifSilCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_reminderListesiOkuCompleted As ff_reminderListesiOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_reminderOkuCompleted As ff_reminderOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_costCenterListesiOkuCompleted As ff_costCenterListesiOkuCompletedEventHandler
    
    '''<remarks/>
    Public Event ff_costCenterOkuCompleted As ff_costCenterOkuCompletedEventHandler
    
End Class
