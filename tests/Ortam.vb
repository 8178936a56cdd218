''' <summary>
''' What the tests share: the checkout's sample files, temporary folders, a free loopback port,
''' the Velvoro stand-in and RenroTo.exe run as child processes under mono.
''' </summary>
Public Module Ortam
    ''' <summary>
    ''' Folder holding the test assembly, taken from CodeBase as a local path; RenroTo.exe and
    ''' VelvoroStandIn.exe are started from here, so they must be built next to the tests.
    ''' </summary>
    Public ReadOnly Cikti As String = Path.GetDirectoryName(New Uri(GetType(Ortam).Assembly.CodeBase).LocalPath)
    ''' <summary>
    ''' Uses Cikti, so Cikti must stay declared above it because module fields are initialised in
    ''' the order written.
    ''' </summary>
    Public ReadOnly Kok As String = KokuBul()
    Public ReadOnly OrnekWmi As String = Path.Combine(Kok, "stubs", "WmiStandIn", "machine.xml")
    Public ReadOnly OrnekListe As String = Path.Combine(Kok, "stubs", "VelvoroStandIn", "liste.xml")
    Public ReadOnly OrnekRegistry As String = Path.Combine(Kok, "stubs", "registry")

    ''' <summary>
    ''' Walks up from Cikti to the first folder that has a "stubs" subfolder; if none exists,
    ''' d.Parent becomes Nothing past the root and the next d.FullName throws
    ''' NullReferenceException.
    ''' </summary>
    Private Function KokuBul() As String
        Dim d = New DirectoryInfo(Cikti)
        Do Until Directory.Exists(Path.Combine(d.FullName, "stubs"))
            d = d.Parent
        Loop
        Return d.FullName
    End Function

    Public Function GeciciKlasor() As String
        ' The "N" format gives 32 hex digits without dashes, so each call gets a new, distinct
        ' folder; nothing here deletes it afterwards.
        Dim yol = Path.Combine(Path.GetTempPath(), "renroto-test-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(yol)
        Return yol
    End Function

    Public Function BosPort() As Integer
        ' Port 0 makes the OS pick a free loopback port. The port is released at once, so it is
        ' only known to be free at that moment, not when the child process binds it.
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Return port
    End Function

    Public Sub KlasorKopyala(kaynak As String, hedef As String)
        For Each dosya In Directory.GetFiles(kaynak, "*", SearchOption.AllDirectories)
            ' Relative path example: kaynak "/x/registry" and file
            ' "/x/registry/LocalMachine/a.xml" give "LocalMachine/a.xml"; this needs kaynak
            ' without a trailing separator. File.Copy does not overwrite, so hedef should be a new
            ' folder.
            Dim yeni = Path.Combine(hedef, dosya.Substring(kaynak.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(yeni))
            File.Copy(dosya, yeni)
        Next
    End Sub

    Public Function Sikistir(veri As Byte()) As Byte()
        Dim ms As New MemoryStream
        ' Raw deflate with no zlib header; leaveOpen True keeps ms open after End Using, which
        ' flushes the last block before ToArray.
        Using ds As New DeflateStream(ms, CompressionMode.Compress, True)
            ds.Write(veri, 0, veri.Length)
        End Using
        Return ms.ToArray()
    End Function

    ''' <summary>Reads a Byte() reply of the service: raw deflate of a DataSet's XML.</summary>
    Public Function DataSetAc(veri As Byte()) As DataSet
        Dim ds As New DataSet
        ' RenroTo.ByteDecompress must undo the service's raw deflate so ReadXml sees plain DataSet
        ' XML.
        ds.ReadXml(New MemoryStream(RenroTo.ByteDecompress(veri)))
        Return ds
    End Function

    ''' <summary>The Velvoro stand-in on a free loopback port, writing uploads into Klasor.</summary>
    Public Class StandIn
        Implements IDisposable
        Public ReadOnly Adres As String
        ''' <summary>
        ''' Initialised before the constructor body runs, so the upload folder exists before the
        ''' process is started with it.
        ''' </summary>
        Public ReadOnly Klasor As String = GeciciKlasor()
        Private ReadOnly surec As Process

        Public Sub New(liste As String)
            Adres = "http://127.0.0.1:" & BosPort() & "/"
            ' Arguments are the exe, the address, the list file and the upload folder. Output is
            ' redirected so the startup line can be read below.
            surec = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""", Path.Combine(Cikti, "VelvoroStandIn.exe"), Adres, liste, Klasor)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Blocks until the first output line; Nothing means the process ended without output.
            Dim satir = surec.StandardOutput.ReadLine()
            If satir Is Nothing OrElse Not satir.Contains("listening") Then Throw New Exception("The Velvoro stand-in did not start: " & satir)
            ' Keeps draining stdout so the child cannot block on a full pipe; IsBackground lets
            ' the test host exit without waiting for it.
            Dim okuyucu As New Threading.Thread(Sub() surec.StandardOutput.ReadToEnd()) With {.IsBackground = True}
            okuyucu.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If Not surec.HasExited Then surec.Kill()
        End Sub
    End Class

    ''' <summary>
    ''' Runs RenroTo.exe as README does: its own registry copy, the WMI data, a local event log,
    ''' and a display from Xvfb (DISPLAY is inherited). MAINMENU's Load ends the process.
    ''' </summary>
    Public Sub RenroToCalistir(registry As String, wmi As String, olayKlasoru As String)
        ' UseShellExecute False is required for the EnvironmentVariables set below to reach the
        ' child.
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(Cikti, "RenroTo.exe") & """") With {.UseShellExecute = False}
        psi.EnvironmentVariables("MONO_REGISTRY_PATH") = registry
        psi.EnvironmentVariables("WMI_DATA_FILE") = wmi
        ' The local event log type writes entries as files under olayKlasoru, which OlayKayitlari
        ' reads afterwards.
        psi.EnvironmentVariables("MONO_EVENTLOG_TYPE") = "local:" & olayKlasoru
        Using p = Process.Start(psi)
            ' 120000 ms is two minutes; a run that hangs is killed so the test fails instead of
            ' stalling.
            If Not p.WaitForExit(120000) Then
                p.Kill()
                Throw New Exception("RenroTo.exe did not end within two minutes.")
            End If
        End Using
    End Sub

    ''' <summary>The text of every entry that the run logged.</summary>
    Public Function OlayKayitlari(olayKlasoru As String) As String
        Dim klasor = Path.Combine(olayKlasoru, "Application")
        ' Returns "" when nothing was logged, so the later Assert.Contains fails with a message
        ' rather than an exception. Files are joined with "----" lines, in whatever order GetFiles
        ' returns them.
        If Not Directory.Exists(klasor) Then Return ""
        Return String.Join(vbLf & "----" & vbLf, Directory.GetFiles(klasor, "*.log").Select(Function(f) File.ReadAllText(f)))
    End Function

    ''' <summary>The host value of a registry copy, pointed at the stand-in.</summary>
    Public Sub RegistryHazirla(registry As String, adres As String, Optional sid As String = Nothing)
        Dim dosya = Path.Combine(registry, "LocalMachine", "software", "velvoro", "velvorodaltenor", "values.xml")
        Dim x = XDocument.Load(dosya)
        ' Removes old host and sId values so exactly one host remains; when sid is Nothing, any
        ' earlier sId is dropped.
        x.Root.Elements("value").Where(Function(e) e.Attribute("name").Value = "host" OrElse e.Attribute("name").Value = "sId").Remove()
        x.Root.Add(New XElement("value", New XAttribute("name", "host"), New XAttribute("type", "string"), adres.TrimEnd("/"c)))
        If sid IsNot Nothing Then x.Root.Add(New XElement("value", New XAttribute("name", "sId"), New XAttribute("type", "string"), sid))
        x.Save(dosya)
    End Sub

    Public Function RegistrySid(registry As String) As String
        Dim x = XDocument.Load(Path.Combine(registry, "LocalMachine", "software", "velvoro", "velvorodaltenor", "values.xml"))
        ' Nothing when no sId value exists; the first one if there are several.
        Return x.Root.Elements("value").Where(Function(e) e.Attribute("name").Value = "sId").Select(Function(e) e.Value).FirstOrDefault()
    End Function
End Module
