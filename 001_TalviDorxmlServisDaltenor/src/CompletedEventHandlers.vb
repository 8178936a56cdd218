Option Strict Off
Option Explicit On


''' <summary>
''' Completion delegate for ff_girisDaltenor. A handler must be a Sub taking (Object,
''' ff_girisDaltenorCompletedEventArgs) by value. Because sender arrives typed as Object, a handler
''' that needs the raising instance has to cast it first. Every delegate below has this same
''' two-parameter shape and differs only in its args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_girisDaltenorCompletedEventHandler(ByVal sender As Object, ByVal e As ff_girisDaltenorCompletedEventArgs)

''' <summary>
''' Handlers here take ff_wmiAlanlariniOkuCompletedEventArgs as the second parameter, so a handler
''' written for another args type cannot be bound here unless that parameter also accepts this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_wmiAlanlariniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_wmiAlanlariniOkuCompletedEventArgs)

''' <summary>
''' Being a Sub, this delegate hands no value back to whoever invokes it, so anything the handler
''' derives from ff_yazilimAramaCompletedEventArgs must be stored elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_yazilimAramaCompletedEventHandler(ByVal sender As Object, ByVal e As ff_yazilimAramaCompletedEventArgs)

''' <summary>
''' Delegate for ff_grupanaliz completion, bound to ff_grupanalizCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_grupanalizCompletedEventHandler(ByVal sender As Object, ByVal e As ff_grupanalizCompletedEventArgs)

''' <summary>
''' ff_wmiAlanlariniKaydet has its own delegate, separate from ff_wmiAlanlariniOku, so changing the
''' parameters of one pair's handlers leaves the other untouched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_wmiAlanlariniKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_wmiAlanlariniKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalleriOku completion, paired with ff_terminalleriOkuCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalleriOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalleriOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalDetaylariOku completion, paired with its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalDetaylariOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalDetaylariOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_analizOku completion, paired with ff_analizOkuCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_analizOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_analizOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_daltenorSirketleriniOku completion, taking
''' ff_daltenorSirketleriniOkuCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_daltenorSirketleriniOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_daltenorSirketleriniOkuCompletedEventArgs)

''' <summary>
''' ff_daltenorSirketleriniKaydet pairs with a different args type than the Oku delegate above. One
''' handler cannot serve both unless its second parameter accepts both types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_daltenorSirketleriniKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_daltenorSirketleriniKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_sablonKaydet completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_sablonKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_sablonKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalleriTasi completion, paired with ff_terminalleriTasiCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalleriTasiCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalleriTasiCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalSil completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalSilCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalPcNotebookIsaretle completion. It is a separate type from
''' ff_terminalIsaretle below, although the shapes match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalPcNotebookIsaretleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalPcNotebookIsaretleCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalIsaretle completion, paired with ff_terminalIsaretleCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalIsaretleCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalIsaretleCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalEnvanterDurumuOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalEnvanterDurumuOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalEnvanterDurumuOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_terminalEnvanterDetayiOku completion, distinct from the Durumu delegate above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_terminalEnvanterDetayiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_terminalEnvanterDetayiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_baglantiKontrol completion, paired with ff_baglantiKontrolCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_baglantiKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_baglantiKontrolCompletedEventArgs)

''' <summary>
''' Delegate for ff_yazilimRaporuGrubuOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_yazilimRaporuGrubuOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_yazilimRaporuGrubuOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_yazilimRaporuOku completion, paired with its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_yazilimRaporuOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_yazilimRaporuOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_yazilimRaporuKaydet completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_yazilimRaporuKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_yazilimRaporuKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_kartSinifBilgisiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_kartSinifBilgisiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kartSinifBilgisiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_kartSinifKaydet completion, paired with ff_kartSinifKaydetCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_kartSinifKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kartSinifKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_kartSinifSil completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_kartSinifSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kartSinifSilCompletedEventArgs)

''' <summary>
''' Delegate for ff_reminderListesiOku completion. It is separate from ff_reminderOku below, so the
''' two need differently typed handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_reminderListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_reminderListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_reminderOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_reminderOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_reminderOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_costCenterListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_costCenterListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_costCenterListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_costCenterOku completion, paired with ff_costCenterOkuCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_costCenterOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_costCenterOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_countryListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_countryListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_countryListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_countryOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_countryOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_countryOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_streetAdressListesiOku completion. The name is spelled as it stands, and
''' renaming it would break every binding that refers to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_streetAdressListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_streetAdressListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_streetAdressOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_streetAdressOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_streetAdressOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_streetAdressKaydet completion, paired with
''' ff_streetAdressKaydetCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_streetAdressKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_streetAdressKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_logoListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_logoListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_logoListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_logoOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_logoOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_logoOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_addressBookPolicyListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_addressBookPolicyListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_addressBookPolicyListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_addressBookPolicyOku completion, paired with its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_addressBookPolicyOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_addressBookPolicyOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_addressListListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_addressListListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_addressListListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_addressListOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_addressListOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_addressListOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_contactListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_contactListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_contactListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_contactKaydet completion, paired with ff_contactKaydetCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_contactKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_contactKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_contactOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_contactOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_contactOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_distributionGroupListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_distributionGroupListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_distributionGroupListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_distributionGroupKaydet completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_distributionGroupKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_distributionGroupKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_distributionGroupOku completion, paired with
''' ff_distributionGroupOkuCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_distributionGroupOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_distributionGroupOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_distributionGroupOrganizationalUnitBul completion. It is a separate type from
''' the organizationalUnit delegates that follow.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_distributionGroupOrganizationalUnitBulCompletedEventHandler(ByVal sender As Object, ByVal e As ff_distributionGroupOrganizationalUnitBulCompletedEventArgs)

''' <summary>
''' Delegate for ff_organizationalUnitListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_organizationalUnitListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_organizationalUnitListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_organizationalUnitKaydet completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_organizationalUnitKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_organizationalUnitKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_organizationalUnitOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_organizationalUnitOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_organizationalUnitOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_mailDatabaseListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_mailDatabaseListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_mailDatabaseListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_mailDatabaseOku completion, paired with ff_mailDatabaseOkuCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_mailDatabaseOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_mailDatabaseOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_domainListListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_domainListListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_domainListListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_domainListOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_domainListOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_domainListOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_senkronizasyonRaporu completion, paired with
''' ff_senkronizasyonRaporuCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_senkronizasyonRaporuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_senkronizasyonRaporuCompletedEventArgs)

''' <summary>
''' Delegate for ff_usersListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_usersListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_usersListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_usersOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_usersOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_usersOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_usersKaydet completion, paired with ff_usersKaydetCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_usersKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_usersKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_emailKontrol completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_emailKontrolCompletedEventHandler(ByVal sender As Object, ByVal e As ff_emailKontrolCompletedEventArgs)

''' <summary>
''' Delegate for ff_userResetPassword completion, paired with
''' ff_userResetPasswordCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_userResetPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ff_userResetPasswordCompletedEventArgs)

''' <summary>
''' Delegate for ff_userMoveToZimbra completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_userMoveToZimbraCompletedEventHandler(ByVal sender As Object, ByVal e As ff_userMoveToZimbraCompletedEventArgs)

''' <summary>
''' Delegate for ff_userChangeEmail completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_userChangeEmailCompletedEventHandler(ByVal sender As Object, ByVal e As ff_userChangeEmailCompletedEventArgs)

''' <summary>
''' Delegate for ff_userChangeOrganizationalUnit completion. It is distinct from
''' ff_organizationalUnitKaydet even though both involve organizational units.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_userChangeOrganizationalUnitCompletedEventHandler(ByVal sender As Object, ByVal e As ff_userChangeOrganizationalUnitCompletedEventArgs)

''' <summary>
''' Delegate for ff_exchangeTanimKaydet completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_exchangeTanimKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_exchangeTanimKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_exchangeTanimSil completion, paired with ff_exchangeTanimSilCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_exchangeTanimSilCompletedEventHandler(ByVal sender As Object, ByVal e As ff_exchangeTanimSilCompletedEventArgs)

''' <summary>
''' Delegate for ff_dokumanListesiOku completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_dokumanListesiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_dokumanListesiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_dokumanIcerigiOku completion, separate from the Listesi delegate above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_dokumanIcerigiOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_dokumanIcerigiOkuCompletedEventArgs)

''' <summary>
''' Delegate for ff_dokumanKaydet completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_dokumanKaydetCompletedEventHandler(ByVal sender As Object, ByVal e As ff_dokumanKaydetCompletedEventArgs)

''' <summary>
''' Delegate for ff_kayitGunluguOku completion, paired with ff_kayitGunluguOkuCompletedEventArgs. It
''' has the same Public, by-value, two-parameter shape as every delegate above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ff_kayitGunluguOkuCompletedEventHandler(ByVal sender As Object, ByVal e As ff_kayitGunluguOkuCompletedEventArgs)
