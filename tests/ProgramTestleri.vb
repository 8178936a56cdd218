''' <summary>
''' RenroTo's jobs, each run as README starts it: RenroTo.exe as a child process under
''' Xvfb, against the Velvoro stand-in, with its own registry copy, WMI data and event log.
''' </summary>
Public Class ProgramTestleri

    ''' <summary>
    ''' One isolated run: its own temp folder with a registry copy and an event log folder, plus a
    ''' StandIn serving the given list. Callers dispose Sunucu through Using.
    ''' </summary>
    Private Class Calisma
        Public ReadOnly Klasor As String = GeciciKlasor()
        Public ReadOnly Registry As String = Path.Combine(Klasor, "registry")
        Public ReadOnly Olaylar As String = Path.Combine(Klasor, "eventlog")
        Public ReadOnly Sunucu As StandIn

        Public Sub New(liste As String)
            Sunucu = New StandIn(liste)
            ' The StandIn starts first and throws if it is not listening. The registry folder does
            ' not exist yet, so the copy cannot collide.
            KlasorKopyala(OrnekRegistry, Registry)
        End Sub

        ''' <summary>
        ''' Rewrites host and sId, runs the exe, then reads the upload the StandIn wrote. The file
        ''' name is the OSGuid of the sample WMI data, the same value asserted below.
        ''' </summary>
        Public Function Calistir(Optional sid As String = Nothing) As DataSet
            RegistryHazirla(Registry, Sunucu.Adres, sid)
            RenroToCalistir(Registry, OrnekWmi, Olaylar)
            Dim ds As New DataSet
            ds.ReadXml(Path.Combine(Sunucu.Klasor, "4C4C4544-0042-3510-8051-B7C04F4B3332.xml"))
            Return ds
        End Function
    End Class

    Private Shared Function Sutun(ds As DataSet, tablo As String, sutunAdi As String) As String()
        ' Values in row order. CStr throws on DBNull, so this is only for columns known to be
        ' filled.
        Return ds.Tables(tablo).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(sutunAdi))).ToArray()
    End Function

    <Fact>
    Public Sub EnvanterYuklenir_ServisinVerdigiSidRegistryeYazilir()
        Dim c As New Calisma(OrnekListe)
        Using c.Sunucu
            ' Two runs with different sId values. After the second run, the registry holds
            ' "ilk-sid" again, and the log shows the rejected "baska-sid" beside it.
            c.Calistir("ilk-sid")
            Dim ds = c.Calistir("baska-sid")
            Dim genel = ds.Tables("GenelSistemBilgisi").Rows(0)
            Assert.Equal("Microsoft Windows 10 Pro", genel("OS"))
            Assert.Equal("4C4C4544-0042-3510-8051-B7C04F4B3332", genel("OSGuid"))
            Assert.Equal("00330-80000-00000-AA123", genel("OSSeriNo"))
            Assert.Equal("Dell Inc. 0X8DXD", genel("MainBoard"))
            Assert.Equal("/7B5QKF2/CN1296372A0123/", genel("MainBoardSeriNo"))
            Assert.Equal(Environment.MachineName, genel("BilgisayarAdi"))
            ' Software names are sorted before comparing; the other columns are compared in row
            ' order.
            Assert.Equal({"7-Zip 23.01 (x64)", "LibreOffice 7.6.4.1", "Mozilla Firefox (x64 tr)"}, Sutun(ds, "GenelYazilimBilgisi", "Software").OrderBy(Function(x) x).ToArray())
            ' Two memory rows of 8589934592 bytes, which is 2^33 each.
            Assert.Equal({"8589934592", "8589934592"}, Sutun(ds, "GenelMemoryBilgisi", "Ram"))
            Assert.Equal({"Intel(R) Core(TM) i5-9500 CPU @ 3.00GHz"}, Sutun(ds, "GenelCpuBilgisi", "Cpu"))
            Assert.Equal({"SAMSUNG MZVLB256HBHQ-000L7"}, Sutun(ds, "GenelDiskBilgisi", "Disk"))
            Assert.Equal({"HL-DT-ST DVD+-RW GU90N"}, Sutun(ds, "GenelCdDvdBilgisi", "CdDvd"))
            Assert.Equal({"Realtek Audio"}, Sutun(ds, "GenelSesKartiBilgisi", "Sound"))
            Assert.Equal({"Intel(R) UHD Graphics 630"}, Sutun(ds, "GenelEkranKartiBilgisi", "Video"))
            Assert.Equal({"Intel(R) Ethernet Connection (7) I219-LM"}, Sutun(ds, "GenelNetworkKartiBilgisi", "Ethernet"))
            Assert.Equal({"Generic PnP Monitor"}, Sutun(ds, "GenelMonitorBilgisi", "Monitor"))
            Assert.Equal({"HP LaserJet Pro M404dn", "Microsoft Print to PDF"}, Sutun(ds, "GenelPrinterBilgisi", "Printer"))
            Assert.Empty(Sutun(ds, "GenelHataMesajlari", "Hata"))
            Dim disk = ds.Tables("EkstraMantiksalDisk")
            ' Size is Int64 because of the list's type, and 255369228288 needs more than Int32.
            Assert.Equal(GetType(Int64), disk.Columns("Size").DataType)
            Assert.Equal(255369228288L, disk.Rows(0)("Size"))
            Assert.Equal("C:", disk.Rows(0)("DeviceID"))
            Assert.Equal("1.21.0", ds.Tables("EkstraBios").Rows(0)("SMBIOSBIOSVersion"))

            Assert.Equal("ilk-sid", RegistrySid(c.Registry))
            Dim log = OlayKayitlari(c.Olaylar)
            Assert.Contains("Okunacak WMI Alanlarını Sunucudan Aldı", log)
            Assert.Contains("WMI Bilgilerini Sunucuya Kaydetti", log)
            ' vbCr is stripped so the check works whether entries use CRLF or LF.
            Assert.Contains("SID Registry'e Kaydedildi!" & vbLf & "HATALISID=baska-sid" & vbLf & "SID=ilk-sid", log.Replace(vbCr, ""))
        End Using
    End Sub

    <Fact>
    Public Sub EkstraListe_TiplerVarsayilanlarVeHataliSatirlar()
        Dim liste As New DataSet
        Dim t = liste.Tables.Add("Liste")
        t.Columns.Add("grup")
        t.Columns.Add("degerler")
        t.Columns.Add("tablo")
        ' Each row holds a WMI class, comma-separated "property/type" pairs and the target table
        ' name.
        t.Rows.Add("Win32_LogicalDisk", "DeviceID/String,Size/Int64,DriveType/Int32,Access/Int16,VolumeName/String,Compressed/Boolean", "Diskler")
        t.Rows.Add("Win32_BIOS", "Manufacturer", "Bozuk")
        ' Targets an existing Genel table, whose first column stays "Cpu" rather than "Name".
        t.Rows.Add("Win32_Processor", "Name/String", "GenelCpuBilgisi")
        t.Rows.Add("Win32_Printer", "Name/String", "Yazicilar")
        Dim dosya = Path.Combine(GeciciKlasor(), "liste.xml")
        ' WriteSchema lets the reader rebuild the Liste table and its columns.
        liste.WriteXml(dosya, XmlWriteMode.WriteSchema)

        Dim c As New Calisma(dosya)
        Using c.Sunucu
            Dim ds = c.Calistir()
            Dim diskler = ds.Tables("Diskler")
            ' Take(5) stops before Compressed, whose value is checked as DBNull below.
            Assert.Equal({GetType(String), GetType(Int64), GetType(Int32), GetType(Int16), GetType(String)}, diskler.Columns.Cast(Of DataColumn).Take(5).Select(Function(col) col.DataType).ToArray())
            Dim disk = diskler.Rows(0)
            ' Missing properties get type defaults: Int16 0 and String "". Boolean stays DBNull,
            ' and errors are logged for VolumeName and Access.
            Assert.Equal(3, disk("DriveType"))
            Assert.Equal(0S, disk("Access"))
            Assert.Equal("", disk("VolumeName"))
            Assert.True(IsDBNull(disk("Compressed")))
            Dim hatalar = Sutun(ds, "GenelHataMesajlari", "Hata")
            ' Assert.Single checks that this message appears exactly once.
            Assert.Single(hatalar, "Win32_LogicalDisk\VolumeName Sorgulanırken hata: Not found")
            Assert.Contains("Win32_LogicalDisk\Access Sorgulanırken hata: Not found", hatalar)

            Assert.Null(ds.Tables("Bozuk"))
            Assert.Equal("Cpu", ds.Tables("GenelCpuBilgisi").Columns(0).ColumnName)
            Assert.Equal({"HP LaserJet Pro M404dn", "Microsoft Print to PDF"}, Sutun(ds, "Yazicilar", "Name"))
            Dim log = OlayKayitlari(c.Olaylar)
            Assert.Contains("WMI SINIFI=Win32_BIOS", log)
            Assert.Contains("WMI SINIFI=Win32_Processor", log)
        End Using
    End Sub
End Class
