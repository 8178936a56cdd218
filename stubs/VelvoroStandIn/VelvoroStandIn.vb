' Stand-in for the Velvoro web service, which manages other machines and cannot be had here: a
' small HTTP server on this machine that answers the SOAP 1.1 calls of
' TalviDor.xmlServisDaltenor.Velvoro, reading each method's parameters, return type and ByRef
' parameters off that class.
'   mono VelvoroStandIn.exe ADDRESS LIST_FILE OUTPUT_FOLDER
' ADDRESS (such as http://127.0.0.1:8765/) is where it listens, on any path. LIST_FILE is the
' DataSet XML (table Liste: grup, degerler, tablo) that ff_wmiAlanlariniOku hands out, raw
' deflate compressed. ff_wmiAlanlariniKaydet writes the received DataSet into OUTPUT_FOLDER as
' TERMINALGUID.xml and hands back in bakxsid the SID that the terminalguid first came with.
' Every other method answers a Byte() with such a compressed DataSet holding its parameters, a
' String with "1". Each call is written to the console.
Module VelvoroStandIn
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private listeDosyasi As String
    Private kayitKlasoru As String
    Private ReadOnly sidler As New Dictionary(Of String, String)

    Sub Main(args As String())
        listeDosyasi = args(1)
        kayitKlasoru = args(2)
        Directory.CreateDirectory(kayitKlasoru)
        Dim dinleyici As New Net.HttpListener
        dinleyici.Prefixes.Add(args(0))
        dinleyici.Start()
        Console.WriteLine("Velvoro stand-in listening on " & args(0))
        Do
            Cevapla(dinleyici.GetContext())
        Loop
    End Sub

    Private Sub Cevapla(baglam As Net.HttpListenerContext)
        Dim cevap As New MemoryStream
        Dim yazici As XmlWriter = XmlWriter.Create(cevap, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
        yazici.WriteStartElement("soap", "Envelope", SoapNs)
        yazici.WriteStartElement("soap", "Body", SoapNs)
        Try
            Dim istek As New XmlDocument
            istek.Load(baglam.Request.InputStream)
            Dim nsm As New XmlNamespaceManager(istek.NameTable)
            nsm.AddNamespace("soap", SoapNs)
            Dim cagri As XmlElement = CType(istek.SelectSingleNode("/soap:Envelope/soap:Body/*", nsm), XmlElement)
            If cagri Is Nothing Then Throw New Exception("The request holds no call in a SOAP Body.")
            Dim yontem = GetType(TalviDor.xmlServisDaltenor.Velvoro).GetMethods().FirstOrDefault(Function(m) m.Name = cagri.LocalName AndAlso m.IsDefined(GetType(Web.Services.Protocols.SoapDocumentMethodAttribute), False))
            If yontem Is Nothing Then Throw New Exception("Unknown method: " & cagri.LocalName)
            Dim parametreler = yontem.GetParameters()
            Dim degerler = CType(Serilestirici(cagri.LocalName, cagri.NamespaceURI, parametreler.Select(Function(p) Uye(p.Name, p.ParameterType))).Deserialize(New XmlNodeReader(cagri)), Object())
            Console.WriteLine(yontem.Name & "(" & String.Join(", ", parametreler.Select(Function(p, i) p.Name & "=" & Metin(degerler(i)))) & ")")
            Dim sonuc As Object = Isle(yontem, parametreler, degerler)
            Dim byRefler = parametreler.Where(Function(p) p.ParameterType.IsByRef)
            Dim uyeler = {Uye(yontem.Name & "Result", yontem.ReturnType)}.Concat(byRefler.Select(Function(p) Uye(p.Name, p.ParameterType)))
            Dim cikti = {sonuc}.Concat(byRefler.Select(Function(p) degerler(p.Position))).ToArray()
            Serilestirici(yontem.Name & "Response", cagri.NamespaceURI, uyeler).Serialize(yazici, cikti)
        Catch ex As Exception
            Console.WriteLine("Fault: " & ex.Message)
            baglam.Response.StatusCode = 500
            yazici.WriteStartElement("soap", "Fault", SoapNs)
            yazici.WriteElementString("faultcode", "soap:Client")
            yazici.WriteElementString("faultstring", ex.Message)
            yazici.WriteElementString("detail", "")
            yazici.WriteEndElement()
        End Try
        yazici.WriteEndElement()
        yazici.WriteEndElement()
        yazici.Flush()
        baglam.Response.ContentType = "text/xml; charset=utf-8"
        baglam.Response.ContentLength64 = cevap.Length
        baglam.Response.OutputStream.Write(cevap.ToArray(), 0, CInt(cevap.Length))
        baglam.Response.Close()
    End Sub

    Private Function Isle(yontem As Reflection.MethodInfo, parametreler As Reflection.ParameterInfo(), degerler As Object()) As Object
        Dim sira = Function(ad As String) Array.FindIndex(parametreler, Function(p) p.Name = ad)
        Select Case yontem.Name
            Case "ff_wmiAlanlariniOku"
                Return Sikistir(File.ReadAllBytes(listeDosyasi))
            Case "ff_wmiAlanlariniKaydet"
                Dim guid As String = CStr(degerler(sira("terminalguid")))
                CType(degerler(sira("degerler")), DataSet).WriteXml(Path.Combine(kayitKlasoru, guid & ".xml"), XmlWriteMode.WriteSchema)
                If Not sidler.ContainsKey(guid) Then sidler(guid) = CStr(degerler(sira("bakxsid")))
                degerler(sira("bakxsid")) = sidler(guid)
                Return "1"
        End Select
        If yontem.ReturnType IsNot GetType(Byte()) Then Return "1"
        Dim tablo As New DataTable(yontem.Name)
        For Each p In parametreler
            tablo.Columns.Add(p.Name, GetType(String))
        Next
        tablo.Rows.Add(degerler.Select(Function(d) CObj(Metin(d))).ToArray())
        Dim ds As New DataSet
        ds.Tables.Add(tablo)
        Dim ms As New MemoryStream
        ds.WriteXml(ms, XmlWriteMode.WriteSchema)
        Return Sikistir(ms.ToArray())
    End Function

    Private Function Metin(deger As Object) As String
        If TypeOf deger Is Byte() Then Return Convert.ToBase64String(CType(deger, Byte()))
        If TypeOf deger Is String() Then Return String.Join(",", CType(deger, String()))
        If TypeOf deger Is DataSet Then Return "DataSet(" & String.Join(",", CType(deger, DataSet).Tables.Cast(Of DataTable).Select(Function(t) t.TableName)) & ")"
        Return If(deger Is Nothing, "", deger.ToString())
    End Function

    Private Function Uye(ad As String, tip As Type) As XmlReflectionMember
        Return New XmlReflectionMember With {.MemberName = ad, .MemberType = If(tip.IsByRef, tip.GetElementType(), tip)}
    End Function

    Private Function Serilestirici(ad As String, ns As String, uyeler As IEnumerable(Of XmlReflectionMember)) As XmlSerializer
        Dim eslesme = New XmlReflectionImporter().ImportMembersMapping(ad, ns, uyeler.ToArray(), True)
        Return XmlSerializer.FromMappings({eslesme})(0)
    End Function

    ''' <summary>Raw deflate, as MODULE_GENEL.ByteDecompress reads it.</summary>
    Private Function Sikistir(veri As Byte()) As Byte()
        Dim ms As New MemoryStream
        Using ds As New DeflateStream(ms, CompressionMode.Compress, True)
            ds.Write(veri, 0, veri.Length)
        End Using
        Return ms.ToArray()
    End Function
End Module
