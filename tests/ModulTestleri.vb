''' <summary>The rules in MODULE_GENEL and DalteNorSistemProfili that the program's jobs rest on.</summary>
Public Class ModulTestleri

    ''' <summary>
    ''' Mono reads MONO_REGISTRY_PATH once, at the process's first registry access, so it is set
    ''' here before any test of this process touches the registry.
    ''' </summary>
    Shared Sub New()
        ' The registry then lives under a temporary folder, so the keys these tests create don't
        ' reach the machine's own store.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", GeciciKlasor())
    End Sub

    <Fact>
    Public Sub TarihlerEsSutunlardanKurulur()
        ' tarih holds a DateTime and ætarih its text twin. The test expects the twin's text to
        ' replace tarih and the twin column to be dropped.
        Dim ds As New DataSet
        Dim t = ds.Tables.Add("Liste")
        t.Columns.Add("tarih", GetType(DateTime))
        t.Columns.Add("ætarih", GetType(String))
        t.Rows.Add(New DateTime(2000, 1, 1), "05/03/2021")
        t.Rows.Add(New DateTime(2000, 1, 1), "05.03.2021.14.07.09")
        ' A DBNull tarih stays DBNull even though its twin holds a date.
        t.Rows.Add(DBNull.Value, "06.03.2021")
        Dim ms As New MemoryStream
        ds.WriteXml(ms, XmlWriteMode.WriteSchema)

        ' The DataSet is compressed first, since TarihDuzeltStringToDate takes compressed bytes.
        Dim sonuc = TarihDuzeltStringToDate(Sikistir(ms.ToArray())).Tables("Liste")
        Assert.Equal(New DateTime(2021, 3, 5), sonuc.Rows(0)("tarih"))
        Assert.Equal(New DateTime(2021, 3, 5, 14, 7, 9), sonuc.Rows(1)("tarih"))
        Assert.True(IsDBNull(sonuc.Rows(2)("tarih")))
        Assert.Equal({"tarih"}, sonuc.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray())
    End Sub

    <Fact>
    Public Sub DeflateOlmayanVeriAcilamaz()
        ' Plain XML bytes are not deflate data, so opening them fails.
        Dim ex = Assert.ThrowsAny(Of Exception)(Function() ByteDecompress(Text.Encoding.ASCII.GetBytes("<NewDataSet />")))
        Assert.StartsWith("Sıkıştırılmış bilgi açılamadı.", ex.Message)
    End Sub

    <Fact>
    Public Sub RegistryOkumaYazma()
        Dim anahtar = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Velvoro\Test")
        anahtar.SetValue("username", "Ayşe")
        anahtar.Close()
        Assert.Equal("Ayşe", RegisterdanOku(RegisteryKey.username, "Software\Velvoro\Test"))
        Assert.Equal("https://root.example", RegisterdanOku(RegisteryKey.host, "Software\Velvoro\Test"))
        Assert.Equal("", RegisterdanOku(RegisteryKey.info, "Software\Velvoro\Test"))

        RegisteraYaz(RegisteryKey.sid, "yeni-sid", "Software\Velvoro\Test")
        Assert.Equal("yeni-sid", RegisterdanOku(RegisteryKey.sid, "Software\Velvoro\Test"))

        ' Only the Wow6432Node key exists for Yalniz32, so the write lands there and no native key
        ' is created.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Wow6432Node\Velvoro\Yalniz32").Close()
        RegisteraYaz(RegisteryKey.host, "http://127.0.0.1:1", "Software\Velvoro\Yalniz32")
        Assert.Equal("http://127.0.0.1:1", RegisterdanOku(RegisteryKey.host, "Software\Velvoro\Yalniz32"))
        Assert.Null(Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\Velvoro\Yalniz32"))

        ' Where neither key exists, reading host still gives the default, and the write makes the
        ' value readable afterwards.
        Assert.Equal("https://root.example", RegisterdanOku(RegisteryKey.host, "Software\Velvoro\Yok"))
        RegisteraYaz(RegisteryKey.sid, "ilk-sid", "Software\Velvoro\Yok")
        Assert.Equal("ilk-sid", RegisterdanOku(RegisteryKey.sid, "Software\Velvoro\Yok"))
    End Sub

    <Fact>
    Public Sub SistemProfiliWmiVerisindenDerlenir()
        ' System.Management here serves its instances from the XML file that WMI_DATA_FILE names.
        Environment.SetEnvironmentVariable("WMI_DATA_FILE", OrnekWmi)
        Dim sistemProfili As New DalteNorSistemProfili
        Assert.Equal("Microsoft Windows 10 Pro", sistemProfili.IsletimSistemi)
        Assert.Equal("4C4C4544-0042-3510-8051-B7C04F4B3332", sistemProfili.IsletimSistemiUUID)
        Assert.Equal({"HP LaserJet Pro M404dn", "Microsoft Print to PDF"}, sistemProfili.PrinterBilgileri)
        ' No Win32_ message means every class query and property read in the constructor succeeded
        ' on that data.
        Assert.DoesNotContain(sistemProfili.Hatalar, Function(h) h.Contains("Win32_"))

        ' A file that does not exist makes Connect report not connected, so each query logs the
        ' connection message and leaves its field empty, and the constructor still returns.
        Environment.SetEnvironmentVariable("WMI_DATA_FILE", Path.Combine(GeciciKlasor(), "yok.xml"))
        sistemProfili = New DalteNorSistemProfili
        Assert.Equal("", sistemProfili.IsletimSistemi)
        Assert.Empty(sistemProfili.PrinterBilgileri)
        Assert.Contains("Win32_OperatingSystem Sorgulanırken hata: WMI Sorgusu yapılamadı; servisin çalıştığından emin olunuz!", sistemProfili.Hatalar)
    End Sub
End Class
