' Collects an inventory of the local machine, uploads it to a SOAP web service, and then ends the
' process. On load, the form reads the service host and SID from the registry and asks the service
' which extra WMI classes and properties to query. It then builds fixed tables from sistemProfili,
' adds one table per requested WMI class to dsWmi, and posts dsWmi together with the machine
' identifiers. The fields mUrl, daltenorSID, dsGlobal, dsWmi and hatalar carry results from one
' step to the next, so the steps must run in the order WmiDataOku calls them. Both network calls
' make at most five attempts, with a randomized sleep after each failure, and every step logs its
' outcome to the Application event log under one source.
Imports System.IO
Imports RenroTo.xmlServisDaltenor

Public Class MAINMENU
    ''' <summary>
    ''' Built once from the KullaniciAdi and Sifre app settings, then assigned to mServis again
    ''' before each of the two service calls.
    ''' </summary>
    Dim LogonCredentials As New System.Net.NetworkCredential(ConfigurationManager.AppSettings("KullaniciAdi"), ConfigurationManager.AppSettings("Sifre"))
    Dim virtualPathOfServer As String = "/Velvoro/VelvoroDaltenor.asmx"

    ''' <summary>
    ''' Replaced in full by the server's reply in OkunacakEkstraWmiAlanlariniOgren. Only its "Liste"
    ''' table is read, using the columns grup, degerler and tablo.
    ''' </summary>
    Dim dsGlobal As DataSet = New DataSet
    ''' <summary>
    ''' Receives the base tables first and the extra WMI tables after them. Table names must be
    ''' unique within a DataSet, so an extra table named like a base table fails on Add, and only
    ''' that row is logged and skipped.
    ''' </summary>
    Dim dsWmi As DataSet = New DataSet

    ''' <summary>
    ''' One proxy instance serves both calls. Its URL, credentials and timeout are set again right
    ''' before each call, because mUrl is only known after the registry read.
    ''' </summary>
    Dim mServis As New TalviDor.xmlServisDaltenor.Velvoro
    Dim mUrl As String = ""
    Dim daltenorSID As String = ""
    Dim sistemProfili As DalteNorSistemProfili
    ''' <summary>
    ''' Holds WmiBilgisi errors, each ending with "~", until they are split into GenelHataMesajlari.
    ''' </summary>
    Dim hatalar As String = ""


    ''' <summary>
    ''' Set to True only after the server answers "1" to the upload.
    ''' </summary>
    Dim islemsonucu As Boolean = False

    ''' <summary>
    ''' The empty Catch and the End in Finally make the program a one-shot run: whether the steps
    ''' succeed or throw, the whole process stops here and the form is never left open.
    ''' </summary>
    Private Sub MAINMENU_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' TLS 1.2 is selected before any request, so both service calls negotiate with it.
            Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            ' sistemProfili must exist before any step runs, because every log message, including
            ' those in the Catch blocks, reads sistemProfili.BilgisayarAdi.
            sistemProfili = New DalteNorSistemProfili
            ' Every later log write uses this source name, so it is registered up front. If this
            ' line throws, the empty Catch skips WmiDataOku entirely and End runs.
            If Not EventLog.SourceExists("VelvoroDalteNor") Then
                EventLog.CreateEventSource("VelvoroDalteNor", "Application")
            End If
            WmiDataOku()
        Catch
        Finally
            End
        End Try
    End Sub

    ''' <summary>
    ''' Order matters. Settings supply mUrl and daltenorSID for every service call, and the field list
    ''' must be fetched before the extra WMI tables are built. Each step handles its own errors, so
    ''' later steps still run after an earlier one fails.
    ''' </summary>
    Private Function WmiDataOku() As String
        Dim sonuc As String = ""
        Try
            AyarlarDosyasiniOku()
            OkunacakEkstraWmiAlanlariniOgren()
            TemelSistemBilgileriniDataseteKaydet()
            OkunacakEkstraWmiAlanlariniDataseteKaydet()
            DerlenenBilgiyiKaydet()
        Catch ex As Exception
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            ' Reached only when an exception escapes a step's own handlers, for instance from code
            ' a step runs outside its Try or from one of its Catch blocks.
            daltenorEventLogger.WriteEntry("VelvoroDalteNor WMI Derleyici Hatası!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & "HATA=" & vbNewLine & ex.Message, EventLogEntryType.Warning)
        End Try
        Return sonuc
    End Function

    Sub AyarlarDosyasiniOku()
        Try
            ' mUrl is assigned before the SID is read. If the SID read throws, mUrl is already set
            ' but daltenorSID stays "". If the host read throws, both stay "" and later calls use
            ' an empty URL.
            mUrl = RegisterdanOku(RegisteryKey.host, "Software\Velvoro\VelvoroDaltenor") & virtualPathOfServer
            daltenorSID = RegisterdanOku(RegisteryKey.sid, "Software\Velvoro\VelvoroDaltenor")
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            daltenorEventLogger.WriteEntry("Okunan VelvoroDalteNor Registry Bilgileri:" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "OKUNAN ADRES=" & mUrl, EventLogEntryType.Information)
        Catch ex As Exception
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            daltenorEventLogger.WriteEntry("Registry VelvoroDalteNor Ayarları Okunamadı!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "HATA=" & vbNewLine & ex.Message, EventLogEntryType.Warning)
        End Try
    End Sub

    Sub OkunacakEkstraWmiAlanlariniOgren()
        ' 180000 ms gives each attempt a three-minute timeout. PreAuthenticate sends the
        ' credentials with the first request instead of waiting for a challenge.
        mServis.Credentials = LogonCredentials
        mServis.Url = mUrl
        mServis.PreAuthenticate = True
        mServis.EnableDecompression = True
        mServis.Timeout = 180000
        Try
            Dim sayac As Integer = 0
            Do
                sayac += 1
                ' This check runs before each call, so attempts 1 through 5 reach the service. On
                ' the sixth pass the throw goes to the outer Catch, which aborts the proxy and
                ' leaves dsGlobal as an empty DataSet.
                If sayac >= 6 Then Throw New Exception(sayac.ToString & " Denemede WMI alanları tespit edilemedi!")
                Try
                    ' The reply passes through TarihDuzeltStringToDate with True before it
                    ' replaces dsGlobal. On success, Exit Do leaves the loop before the sleep.
                    dsGlobal = TarihDuzeltStringToDate(mServis.ff_wmiAlanlariniOku(ConfigurationManager.AppSettings("OkumaSifresi"), ConfigurationManager.AppSettings("WsAnahtari")), True)
                    Exit Do
                Catch ex As Exception
                    Dim daltenorEventLogger As New EventLog
                    If Not EventLog.SourceExists("VelvoroDalteNor") Then
                        EventLog.CreateEventSource("VelvoroDalteNor", "Application")
                    End If
                    daltenorEventLogger.Source = "VelvoroDalteNor"
                    daltenorEventLogger.WriteEntry("VelvoroDalteNor Okunacak WMI Alanlarını Tespit Edemedi!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & "HATA=" & vbNewLine & ex.Message, EventLogEntryType.Warning)
                End Try
                ' Random.Next excludes the upper bound, so each wait is 450000 to 899999 ms (7.5
                ' to 15 minutes). The fifth failure also sleeps before the sixth pass throws, so
                ' the worst case is about 5 × 15 + 5 × 3 = 90 minutes.
                System.Threading.Thread.Sleep(New Random().Next(450000, 900000))
            Loop

            Dim daltenorEventLoggerSuccess As New EventLog
            daltenorEventLoggerSuccess.Source = "VelvoroDalteNor"
            daltenorEventLoggerSuccess.WriteEntry("VelvoroDalteNor Okunacak WMI Alanlarını Sunucudan Aldı!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl, EventLogEntryType.Information)
        Catch ex As Exception
            ' Cancels any request still pending on the shared proxy before the failure is logged.
            mServis.Abort()
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            daltenorEventLogger.WriteEntry("VelvoroDalteNor WMI Derleyici Hatası!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & "HATA=" & vbNewLine & ex.Message, EventLogEntryType.Warning)
        End Try
    End Sub

    Sub OkunacakEkstraWmiAlanlariniDataseteKaydet()
        Try
            ' If the field list was never fetched, Tables("Liste") is Nothing and this line
            ' throws. The outer Catch then logs the failure, and the already-built base tables are
            ' still uploaded without the extra tables or the hatalar entries.
            For Each row As DataRow In dsGlobal.Tables("Liste").Rows()
                Try
                    ' grup is the WMI class and degerler is the property list. The table is
                    ' copied, given the tablo name, and copied again on Add, so dsWmi holds its
                    ' own instance.
                    Dim vTable As DataTable = WmiBilgisi(row("grup"), row("degerler")).Copy
                    vTable.TableName = row("tablo")
                    dsWmi.Tables.Add(vTable.Copy)
                Catch ex As Exception
                    Dim daltenorEventLogger As New EventLog
                    daltenorEventLogger.Source = "VelvoroDalteNor"
                    ' No entry type is passed, so this per-row failure is written with
                    ' WriteEntry's default Information type, unlike the other warnings.
                    daltenorEventLogger.WriteEntry("VelvoroDalteNor WMI Derleyici Sunucudan Ekstra Okunması Beklenen Aşağıdaki WMI Bilgilerini Yerel Bilgisayardan Derleyemedi!" & vbNewLine & "Ekstra WMI bilgisi eksik derlendi ya da derlenemedi." & vbNewLine & "Genel sistem bilgileri tam olarak kaydedilecek." & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & vbNewLine & "WMI SINIFI=" & row("grup") & vbNewLine & "HATA=" & vbNewLine & ex.Message)
                End Try
            Next

            ' WmiBilgisi fills hatalar only here, after the base tables are in dsWmi, so its
            ' entries join the GenelHataMesajlari table there.
            Dim hataBilgileri As DataTable = dsWmi.Tables("GenelHataMesajlari")
            ' For example, "A~B~" is trimmed to "A~B" and split into "A" and "B". An empty hatalar
            ' splits into one "" entry, which the check below skips. If the base step failed,
            ' hataBilgileri is Nothing and NewRow throws to the outer Catch.
            For Each hataMesaji As String In hatalar.TrimEnd("~").Split("~")
                If hataMesaji <> "" Then
                    Dim row = hataBilgileri.NewRow()
                    row("Hata") = hataMesaji
                    hataBilgileri.Rows.Add(row)
                End If
            Next

            Dim daltenorEventLoggerSuccess As New EventLog
            daltenorEventLoggerSuccess.Source = "VelvoroDalteNor"
            daltenorEventLoggerSuccess.WriteEntry("VelvoroDalteNor Ekstra Okunacak WMI Sınıflarından Bilgileri Derledi!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl, EventLogEntryType.Information)
        Catch ex As Exception
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            daltenorEventLogger.WriteEntry("VelvoroDalteNor WMI Derleyici Sunucudan Ekstra Okunması Beklenen WMI Bilgilerini Yerel Bilgisayardan Derleyemedi!" & vbNewLine & "Ekstra WMI bilgisi eksik derlendi ya da derlenemedi." & vbNewLine & "Genel sistem bilgileri tam olarak kaydedilecek." & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & vbNewLine & "HATA=" & vbNewLine & ex.Message, EventLogEntryType.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' All twelve tables are built first and added to dsWmi only at the end. An exception from any
    ''' sistemProfili property therefore leaves dsWmi with no base tables, including the
    ''' GenelHataMesajlari table that the extra-table step appends to.
    ''' </summary>
    Sub TemelSistemBilgileriniDataseteKaydet()
        Try
            'Genel Sistem Bilgisi
            Dim genelSistemBilgileri As DataTable = New DataTable("GenelSistemBilgisi")
                genelSistemBilgileri.Columns.Add("BilgisayarAdi", GetType(String))
                genelSistemBilgileri.Columns.Add("OS", GetType(String))
                genelSistemBilgileri.Columns.Add("OSGuid", GetType(String))
                genelSistemBilgileri.Columns.Add("OSSeriNo", GetType(String))
                genelSistemBilgileri.Columns.Add("MainBoard", GetType(String))
                genelSistemBilgileri.Columns.Add("MainBoardSeriNo", GetType(String))

            ' This table always holds exactly one row, describing the whole machine.
            Dim genelSistemSatiri As DataRow = genelSistemBilgileri.NewRow()

            genelSistemSatiri("BilgisayarAdi") = sistemProfili.BilgisayarAdi
            genelSistemSatiri("OS") = sistemProfili.IsletimSistemi
            genelSistemSatiri("OSGuid") = sistemProfili.IsletimSistemiUUID
            genelSistemSatiri("OSSeriNo") = sistemProfili.IsletimSistemiSeriNo
            genelSistemSatiri("MainBoard") = sistemProfili.MainBoard
            genelSistemSatiri("MainBoardSeriNo") = sistemProfili.MainBoardSeriNo
            genelSistemBilgileri.Rows.Add(genelSistemSatiri)

            'Bilgisayara kurulu yazılımlar
            Dim kurulumBilgileri As DataTable = New DataTable("GenelYazilimBilgisi")
            kurulumBilgileri.Columns.Add("Software", GetType(String))


                ' Each sistemProfili list becomes a one-column table with one row per string, in
                ' the list's own order. A list that is Nothing makes For Each throw, which lands
                ' in this method's Catch.
                For Each kurulum As String In sistemProfili.Yazilimlar
                Dim row = kurulumBilgileri.NewRow()
                row("Software") = kurulum
                kurulumBilgileri.Rows.Add(row)
                Next

            'RAM DATAVIEW

            Dim ramBilgileri As DataTable = New DataTable("GenelMemoryBilgisi")
            ramBilgileri.Columns.Add("Ram", GetType(String))


                For Each ram As String In sistemProfili.MemoryBilgileri
                Dim row = ramBilgileri.NewRow()
                row("Ram") = ram
                ramBilgileri.Rows.Add(row)
                Next


            'CPU DATAVIEW

            Dim cpuBilgileri As DataTable = New DataTable("GenelCpuBilgisi")
            cpuBilgileri.Columns.Add("Cpu", GetType(String))

            For Each cpu As String In sistemProfili.CpuBilgileri
                Dim row = cpuBilgileri.NewRow()
                row("Cpu") = cpu
                cpuBilgileri.Rows.Add(row)
            Next


            'DISK DATAVIEW

            Dim diskBilgileri As DataTable = New DataTable("GenelDiskBilgisi")
            diskBilgileri.Columns.Add("Disk", GetType(String))

            For Each diskBilgisi As String In sistemProfili.DiskBilgileri
                Dim row = diskBilgileri.NewRow()
                row("Disk") = diskBilgisi
                diskBilgileri.Rows.Add(row)
            Next

            'CDDVD DATAVIEW

            Dim cddvdBilgileri As DataTable = New DataTable("GenelCdDvdBilgisi")
            cddvdBilgileri.Columns.Add("CdDvd", GetType(String))

            For Each cddvdBilgisi As String In sistemProfili.CdDvdBilgileri
                Dim row = cddvdBilgileri.NewRow()
                row("CdDvd") = cddvdBilgisi
                cddvdBilgileri.Rows.Add(row)
            Next


            'SESKARTI DATAVIEW

            Dim seskartiBilgileri As DataTable = New DataTable("GenelSesKartiBilgisi")
            seskartiBilgileri.Columns.Add("Sound", GetType(String))

            For Each seskartiBilgisi As String In sistemProfili.SesKartiBilgileri
                Dim row = seskartiBilgileri.NewRow()
                row("Sound") = seskartiBilgisi
                seskartiBilgileri.Rows.Add(row)
            Next


            'VIDEOKARTI DATAVIEW

            Dim videokartiBilgileri As DataTable = New DataTable("GenelEkranKartiBilgisi")
            videokartiBilgileri.Columns.Add("Video", GetType(String))

            For Each videokartiBilgisi As String In sistemProfili.EkranKartiBilgileri
                Dim row = videokartiBilgileri.NewRow()
                row("Video") = videokartiBilgisi
                videokartiBilgileri.Rows.Add(row)
            Next

            'NETWORKKARTI DATAVIEW

            Dim networkkartiBilgileri As DataTable = New DataTable("GenelNetworkKartiBilgisi")
            networkkartiBilgileri.Columns.Add("Ethernet", GetType(String))

            For Each networkkartiBilgisi As String In sistemProfili.NetworkKartiBilgileri
                Dim row = networkkartiBilgileri.NewRow()
                row("Ethernet") = networkkartiBilgisi
                networkkartiBilgileri.Rows.Add(row)
            Next


            'MONITOR DATAVIEW

            Dim monitorBilgileri As DataTable = New DataTable("GenelMonitorBilgisi")
            monitorBilgileri.Columns.Add("Monitor", GetType(String))

            For Each monitorBilgisi As String In sistemProfili.MonitorBilgileri
                Dim row = monitorBilgileri.NewRow()
                row("Monitor") = monitorBilgisi
                monitorBilgileri.Rows.Add(row)
            Next

            'PRINTER DATAVIEW

            Dim printerBilgileri As DataTable = New DataTable("GenelPrinterBilgisi")
            printerBilgileri.Columns.Add("Printer", GetType(String))

            For Each printerBilgisi As String In sistemProfili.PrinterBilgileri
                Dim row = printerBilgileri.NewRow()
                row("Printer") = printerBilgisi
                printerBilgileri.Rows.Add(row)
            Next

            'HATA DATAVIEW

            Dim hataBilgileri As DataTable = New DataTable("GenelHataMesajlari")
            hataBilgileri.Columns.Add("Hata", GetType(String))

            ' Only this list filters out empty strings. Every other list keeps each entry as a
            ' row, even an empty one.
            For Each hataMesaji As String In sistemProfili.Hatalar
                If hataMesaji <> "" Then
                    Dim row = hataBilgileri.NewRow()
                    row("Hata") = hataMesaji
                    hataBilgileri.Rows.Add(row)
                End If
            Next

            ' Added in a fixed order under fixed names. These names are what the server receives,
            ' and what the extra-table step looks up for GenelHataMesajlari.
            dsWmi.Tables.Add(genelSistemBilgileri.Copy)
            dsWmi.Tables.Add(kurulumBilgileri.Copy)
            dsWmi.Tables.Add(ramBilgileri.Copy)
            dsWmi.Tables.Add(cpuBilgileri.Copy)
            dsWmi.Tables.Add(diskBilgileri.Copy)
            dsWmi.Tables.Add(cddvdBilgileri.Copy)
            dsWmi.Tables.Add(seskartiBilgileri.Copy)
            dsWmi.Tables.Add(videokartiBilgileri.Copy)
            dsWmi.Tables.Add(networkkartiBilgileri.Copy)
            dsWmi.Tables.Add(monitorBilgileri.Copy)
            dsWmi.Tables.Add(printerBilgileri.Copy)
            dsWmi.Tables.Add(hataBilgileri.Copy)
        Catch ex As Exception
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            daltenorEventLogger.WriteEntry("VelvoroDalteNor Genel Sistem Bilgilerini Tabloya Ekleyemedi!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & vbNewLine & "HATA=" & vbNewLine & ex.Message, EventLogEntryType.Warning)
        End Try
    End Sub

    Sub DerlenenBilgiyiKaydet()
        Dim AdSoyad As String = ""
        Dim AdSoyadAciklama As String = ""
        Try
            ' If either read throws, both values keep whatever was read before the failure (at
            ' least ""), and the upload below still runs.
            AdSoyad = RegisterdanOku(RegisteryKey.username, "Software\Velvoro\VelvoroDaltenor")
            AdSoyadAciklama = RegisterdanOku(RegisteryKey.info, "Software\Velvoro\VelvoroDaltenor")
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            daltenorEventLogger.WriteEntry("Kullanıcı adı okundu. Ad Soyad: " & AdSoyad, EventLogEntryType.Information)
        Catch ex As Exception
            Dim daltenorEventLogger As New EventLog
            daltenorEventLogger.Source = "VelvoroDalteNor"
            daltenorEventLogger.WriteEntry("Kullanıcı adı okunamadı." & vbNewLine & ex.Message, EventLogEntryType.Warning)
        End Try
        ' Attempts 1 through 5 call the service. The sixth pass logs and returns without throwing,
        ' so WmiDataOku's handler never sees an upload failure.
        Dim sayac As Integer = 0
        Do
            sayac += 1
            If sayac >= 6 Then
                Dim daltenorEventLogger As New EventLog
                daltenorEventLogger.Source = "VelvoroDalteNor"
                daltenorEventLogger.WriteEntry("VelvoroDalteNor Bilgileri Toplam " & sayac.ToString & " Denemede Kaydedemedi!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl, EventLogEntryType.Warning)
                Exit Sub
            End If
            ' daltenorSID is copied before the upload so the check below can tell whether the service
            ' call changed it. The registry SID is rewritten only when it did.
            Dim DaltenorSidTampon As String = daltenorSID
            ' The proxy settings are reapplied on every attempt, since a failed attempt calls
            ' Abort on the same instance.
            mServis.Credentials = LogonCredentials
            mServis.Url = mUrl
            mServis.PreAuthenticate = True
            mServis.EnableDecompression = True
            mServis.Timeout = 180000
            Try
                ' Arguments in order: write password, OS UUID, computer name, local IP, OS name,
                ' SID, user name, user info, the whole dsWmi, and the service key. Any reply other
                ' than "1" becomes the exception message and is logged as that attempt's error.
                Dim kayitSonucu As String = mServis.ff_wmiAlanlariniKaydet(ConfigurationManager.AppSettings("YazmaSifresi"), sistemProfili.IsletimSistemiUUID, sistemProfili.BilgisayarAdi, sistemProfili.YerelIpAdresi, sistemProfili.IsletimSistemi, daltenorSID, AdSoyad, AdSoyadAciklama, dsWmi, ConfigurationManager.AppSettings("WsAnahtari"))
                If kayitSonucu <> "1" Then Throw New Exception(kayitSonucu)
                Dim daltenorEventLoggerSuccess As New EventLog
                daltenorEventLoggerSuccess.Source = "VelvoroDalteNor"
                ' The next run time is only text: Now plus one day, formatted as dd/MM/yyyy
                ' HH:mm:ss.
                daltenorEventLoggerSuccess.WriteEntry("VelvoroDalteNor WMI Bilgilerini Sunucuya Kaydetti!" & vbNewLine & "Bu mesajdan hemen öncesinde uyarı mesajı alınmışsa kaydedilen içerik hatalı ya da eksik olabilir." & vbNewLine & "Bir sonraki çalışma zamanı " & Now.AddDays(1).ToString("dd/MM/yyyy HH:mm:ss") & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & vbNewLine & "AD SOYAD=" & AdSoyad, EventLogEntryType.Information)
                islemsonucu = True

                ' When the SID differs from the copy taken before the call, the new value is
                ' written back to the registry so AyarlarDosyasiniOku reads it on the next run.
                ' The old value is logged as HATALISID.
                If DaltenorSidTampon <> daltenorSID Then
                    RegisteraYaz(RegisteryKey.sid, daltenorSID, "Software\Velvoro\VelvoroDaltenor")
                    Dim daltenorEventLoggerEsitlendi As New EventLog
                    daltenorEventLoggerEsitlendi.Source = "VelvoroDalteNor"
                    daltenorEventLoggerEsitlendi.WriteEntry("VelvoroDalteNor SID Registry'e Kaydedildi!" & vbNewLine & "HATALISID=" & DaltenorSidTampon & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & vbNewLine & "AD SOYAD=" & AdSoyad, EventLogEntryType.Information)
                End If

                ' On success, Exit Do leaves the loop before the sleep.
                Exit Do
            Catch ex As Exception
                mServis.Abort()
                Dim daltenorEventLogger As New EventLog
                daltenorEventLogger.Source = "VelvoroDalteNor"
                daltenorEventLogger.WriteEntry("VelvoroDalteNor Bilgileri " & sayac.ToString & ".Denemede Kaydedemedi!" & vbNewLine & "SID=" & daltenorSID & vbNewLine & "BİLGİSAYAR=" & sistemProfili.BilgisayarAdi & vbNewLine & "ADRES=" & mUrl & vbNewLine & "HATA=" & vbNewLine & ex.Message, EventLogEntryType.Warning)
            End Try
            ' Each wait is 120000 to 359999 ms (2 to 6 minutes) and follows every failed attempt,
            ' including the fifth.
            System.Threading.Thread.Sleep(New Random().Next(120000, 360000))
        Loop
    End Sub

    ''' <summary>
    ''' degerler has the form "Name/Type,Name/Type". For example, "Caption/String,Capacity/Int64"
    ''' gives a String column defaulting to "" and an Int64 column defaulting to 0. An entry without
    ''' "/" or a repeated name throws here, outside the Try, so the caller's per-row handler catches
    ''' it.
    ''' </summary>
    Private Function WmiBilgisi(wmi As String, degerler As String) As DataTable
        ' Columns come from degerler before any query runs. Int16, Int32 and Int64 columns default
        ' to 0 and String columns to "", so a row still adds when a property fails. Unknown type
        ' names give an Object column with no default.
        Dim dtWmi As New DataTable
        For Each degerVe_Tipi In degerler.Split(",")
            Dim deger As String = degerVe_Tipi.Split("/")(0)
            Dim vTipi As String = degerVe_Tipi.Split("/")(1)
            Select Case vTipi
                Case "Int16"
                    dtWmi.Columns.Add(deger, GetType(Int16))
                    dtWmi.Columns.Item(deger).DefaultValue = 0
                Case "Int32"
                    dtWmi.Columns.Add(deger, GetType(Int32))
                    dtWmi.Columns.Item(deger).DefaultValue = 0
                Case "Int64"
                    dtWmi.Columns.Add(deger, GetType(Int64))
                    dtWmi.Columns.Item(deger).DefaultValue = 0
                Case "String"
                    dtWmi.Columns.Add(deger, GetType(String))
                    dtWmi.Columns.Item(deger).DefaultValue = ""
                Case Else
                    dtWmi.Columns.Add(deger, GetType(Object))
            End Select
        Next

        Try
            Dim oConn As New System.Management.ConnectionOptions
            ' Connects to the root\cimv2 namespace on the local machine with impersonation and
            ' packet-level authentication.
            oConn.Impersonation = System.Management.ImpersonationLevel.Impersonate
            oConn.Authentication = System.Management.AuthenticationLevel.Packet
            Dim oMs As New System.Management.ManagementScope("\\LOCALHOST\root\cimv2", oConn)
            oMs.Connect()
            ' Stops here with a readable message if the connection did not open. The Catch below
            ' records it in hatalar, and the table is returned without rows.
            If Not oMs.IsConnected Then Throw New Exception("WMI Sorgusu yapılamadı; servisin çalıştığından emin olunuz!")
            Dim oEnum As New System.Management.EnumerationOptions
            ' Results stream as they arrive, with a one-minute timeout on the enumeration.
            oEnum.ReturnImmediately = True
            oEnum.Timeout = New TimeSpan(0, 1, 0)
            ' grup is used verbatim as the class in the WQL text. For example, "Win32_BIOS" gives
            ' "select * from Win32_BIOS".
            Dim oSearcher As New System.Management.ManagementObjectSearcher(oMs.Path.ToString(), "select * from " & wmi, oEnum)
            Dim oResult As System.Management.ManagementObjectCollection = oSearcher.Get
            If Not oResult Is Nothing Then
                ' Adds one DataRow per WMI instance, filling each listed property in the order
                ' degerler gives.
                For Each oRes As System.Management.ManagementObject In oResult
                    Dim drWmi As DataRow = dtWmi.NewRow
                    For Each degerVe_Tipi In degerler.Split(",")
                        Try
                            Dim deger As String = degerVe_Tipi.Split("/")(0)
                            Try
                                ' The value is turned into a String, and the DataRow converts it
                                ' to the column's type. A missing property or a value that will
                                ' not convert adds an entry such as "Win32_BIOS\Foo Sorgulanırken
                                ' hata: ...~" and leaves that column at its default.
                                drWmi(deger) = CStr(oRes(deger))
                            Catch ex As Exception
                                hatalar = hatalar & wmi & "\" & deger & " Sorgulanırken hata: " & ex.Message & "~"
                            End Try
                        Catch ex As Exception
                            hatalar = hatalar & wmi & " Sorgulanırken hata: " & ex.Message & "~"
                        End Try
                    Next
                    dtWmi.Rows.Add(drWmi)
                Next
            End If
        Catch ex As Exception
            ' A failure of the connection, the query or the enumeration is recorded once for the
            ' whole class. Rows added before the failure stay in dtWmi.
            hatalar = hatalar & wmi & " Sorgulanırken hata: " & ex.Message & "~"
        End Try
        ' The table is returned even after errors, so the caller always gets the columns and
        ' whatever rows were collected.
        Return dtWmi
    End Function
End Class
