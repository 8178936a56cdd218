''' <summary>
''' The library's jobs against the Velvoro stand-in, started once for this class.
''' </summary>
Public Class KutuphaneTestleri
    Implements IClassFixture(Of KutuphaneTestleri.Sunucu)

    ''' <summary>
    ''' xUnit builds one Sunucu for the whole class and hands it to the constructor, so all tests
    ''' share one server and its stored SIDs.
    ''' </summary>
    Public Class Sunucu
        Inherits StandIn
        Public Sub New()
            MyBase.New(OrnekListe)
        End Sub
    End Class

    ''' <summary>Names a web method that the service does not have.</summary>
    <Web.Services.WebServiceBinding(Name:="VelvoroSoap", [Namespace]:="https://root.velvoro.example")>
    Public Class BilinmeyenYontemli
        Inherits Velvoro
        ''' <summary>
        ''' The server looks methods up by the request element name, so this call reaches it but
        ''' matches none and gets a fault.
        ''' </summary>
        <Web.Services.Protocols.SoapDocumentMethod("https://root.velvoro.example/ff_bilinmeyen", RequestNamespace:="https://root.velvoro.example", ResponseNamespace:="https://root.velvoro.example", Use:=Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ff_bilinmeyen(ByVal sNo As String) As String
            Return CStr(Me.Invoke("ff_bilinmeyen", New Object() {sNo})(0))
        End Function
    End Class

    ''' <summary>
    ''' Each test instance gets its own proxy, and only its Url is changed.
    ''' </summary>
    Private ReadOnly servis As New Velvoro

    Public Sub New(sunucu As Sunucu)
        ' The server answers on any path; this suffix only mirrors the service's path.
        servis.Url = sunucu.Adres & "Velvoro/VelvoroDaltenor.asmx"
    End Sub

    <Fact>
    Public Sub AdresAyarlardanGelir()
        Assert.Equal("https://root.example/Velvoro/VelvoroDaltenor.asmx", New Velvoro().Url)
    End Sub

    <Fact>
    Public Sub ArgumanlarAdlariylaGider_BaytVeMetinCevaplari()
        ' Byte() methods come back as one row with a text cell per parameter name: the String()
        ' joins with commas, and the Integer 7 becomes "7".
        Dim kayit = DataSetAc(servis.ff_kayitGunluguOku(New String() {"terminal", "kullanici"}, "01.01.2024", "31.01.2024", 7, "tr", "S1")).Tables("ff_kayitGunluguOku").Rows(0)
        Assert.Equal("terminal,kullanici", kayit("tablolar"))
        Assert.Equal("31.01.2024", kayit("bitisTarihi"))
        Assert.Equal("7", kayit("y"))
        Dim uid = Guid.NewGuid
        Assert.Equal(uid.ToString, DataSetAc(servis.ff_dokumanIcerigiOku(uid, "S1", 1, "tr")).Tables(0).Rows(0)("dokumanuid"))
        Assert.Equal("Kart", DataSetAc(servis.ff_kartSinifBilgisiOku(KartTipleri.Kart, "S1", 1, "tr")).Tables(0).Rows(0)("kartTipi"))
        ' Methods that return a String answer "1".
        Assert.Equal("1", servis.ff_terminalSil("T", 3, "S1"))
    End Sub

    <Fact>
    Public Sub ByRefCiktilarGuncellenir()
        ' A fresh GUID is used because the server keeps the first bakxsid of each terminalguid for
        ' its whole life.
        Dim guid = System.Guid.NewGuid.ToString
        Dim sid = "ilk-sid"
        Assert.Equal("1", servis.ff_wmiAlanlariniKaydet("T", guid, "pc", "10.0.0.1", "os", sid, "ad", "acik", New DataSet, "S1"))
        sid = "baska-sid"
        ' The second save sends another sid, but the ByRef comes back holding the one stored by
        ' the first call.
        servis.ff_wmiAlanlariniKaydet("T", guid, "pc", "10.0.0.1", "os", sid, "ad", "acik", New DataSet, "S1")
        Assert.Equal("ilk-sid", sid)

        Dim sablonId = 5
        ' Other methods echo ByRef arguments unchanged: 5 goes out and 5 comes back.
        Assert.Equal("1", servis.ff_sablonKaydet("T", 1, "sablon", "k", True, sablonId, "S1"))
        Assert.Equal(5, sablonId)

        Dim dt As New DataTable("YeniIdler")
        dt.Columns.Add("id", GetType(Integer))
        dt.Rows.Add(42)
        Dim gonderilen = dt
        Assert.Equal("1", servis.ff_kartSinifKaydet(New Byte() {1, 2}, dt, KartTipleri.Kart, "S1", 1, "tr"))
        ' The ByRef DataTable is replaced by a deserialized copy, a different object, yet it keeps
        ' its row.
        Assert.NotSame(gonderilen, dt)
        Assert.Equal(42, dt.Rows(0)("id"))
    End Sub

    <Fact>
    Public Sub AsyncCagriCompletedOlayiniDoldurur()
        Dim bitti As New Threading.ManualResetEvent(False)
        Dim sonuc As ff_wmiAlanlariniKaydetCompletedEventArgs = Nothing
        AddHandler servis.ff_wmiAlanlariniKaydetCompleted, Sub(s, e)
                                                              sonuc = e
                                                              bitti.Set()
                                                          End Sub
        ' The Completed event carries Result and the ByRef bakxsid; the test waits up to 30
        ' seconds for it on another thread.
        servis.ff_wmiAlanlariniKaydetAsync("T", Guid.NewGuid.ToString, "pc", "ip", "os", "async-sid", "ad", "acik", New DataSet, "S1")
        Assert.True(bitti.WaitOne(30000))
        Assert.Null(sonuc.Error)
        Assert.Equal("1", sonuc.Result)
        Assert.Equal("async-sid", sonuc.bakxsid)
    End Sub

    <Fact>
    Public Sub HataSoapExceptionOlarakGelir()
        Dim bilinmeyen As New BilinmeyenYontemli With {.Url = servis.Url}
        ' The server's HTTP 500 fault, whose faultstring names the method, surfaces as a
        ' SoapException.
        Dim ex = Assert.Throws(Of Web.Services.Protocols.SoapException)(Sub() bilinmeyen.ff_bilinmeyen("S1"))
        Assert.Contains("ff_bilinmeyen", ex.Message)

        Dim bitti As New Threading.ManualResetEvent(False)
        Dim hata As Exception = Nothing
        AddHandler bilinmeyen.ff_terminalSilCompleted, Sub(s, e)
                                                          hata = e.Error
                                                          bitti.Set()
                                                      End Sub
        ' With no server answering on that port, the async call fails in transport, and the error
        ' arrives in e.Error as a WebException instead of being thrown.
        bilinmeyen.Url = "http://127.0.0.1:" & BosPort() & "/Velvoro/VelvoroDaltenor.asmx"
        bilinmeyen.ff_terminalSilAsync("T", 3, "S1")
        Assert.True(bitti.WaitOne(30000))
        Assert.IsType(Of Net.WebException)(hata)
    End Sub
End Class
