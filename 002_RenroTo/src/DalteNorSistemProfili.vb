''' <summary>
''' The machine's base inventory, gathered on creation: WMI classes of root\cimv2, the installed
''' programs from the registry, and the computer name and local IPv4 address from .NET. A query
''' or read that fails adds its message to Hatalar, and the rest goes on.
''' </summary>
Public Class DalteNorSistemProfili
    ''' <summary>
    ''' Every string field starts as "" so that a read that fails leaves an empty string rather than
    ''' Nothing; the lists fill only inside the constructor.
    ''' </summary>
    Public BilgisayarAdi As String = ""
    Public IsletimSistemi As String = ""
    Public IsletimSistemiUUID As String = ""
    Public IsletimSistemiSeriNo As String = ""
    Public MainBoard As String = ""
    Public MainBoardSeriNo As String = ""
    Public YerelIpAdresi As String = ""
    Public Yazilimlar As New List(Of String)
    Public MemoryBilgileri As New List(Of String)
    Public CpuBilgileri As New List(Of String)
    Public DiskBilgileri As New List(Of String)
    Public CdDvdBilgileri As New List(Of String)
    Public SesKartiBilgileri As New List(Of String)
    Public EkranKartiBilgileri As New List(Of String)
    Public NetworkKartiBilgileri As New List(Of String)
    Public MonitorBilgileri As New List(Of String)
    Public PrinterBilgileri As New List(Of String)
    ''' <summary>
    ''' Gets one message for each failed step, prefixed with what was being read, because the
    ''' constructor catches failures instead of throwing. If WMI cannot connect, that gives one
    ''' entry for each of the twelve queried classes.
    ''' </summary>
    Public Hatalar As New List(Of String)

    ''' <summary>
    ''' Each source sits in its own guard, so a down WMI service still lets the registry and DNS
    ''' steps run. The object is complete once New returns; no later call refreshes it.
    ''' </summary>
    Public Sub New()
        Try
            BilgisayarAdi = Environment.MachineName
        Catch ex As Exception
            Hatalar.Add("Bilgisayar adı okunamadı: " & ex.Message)
        End Try
        ' If several instances come back, each one overwrites these fields, so the last one wins.
        ' With none, the fields stay "".
        WmiOku("Win32_OperatingSystem", Sub(o)
                                            IsletimSistemi = Deger(o, "Win32_OperatingSystem", "Caption")
                                            IsletimSistemiSeriNo = Deger(o, "Win32_OperatingSystem", "SerialNumber")
                                        End Sub)
        WmiOku("Win32_ComputerSystemProduct", Sub(o) IsletimSistemiUUID = Deger(o, "Win32_ComputerSystemProduct", "UUID"))
        WmiOku("Win32_BaseBoard", Sub(o)
                                      ' Trim drops the joining space when one part is empty:
                                      ' Manufacturer "ABC" with an empty Product gives "ABC".
                                      MainBoard = (Deger(o, "Win32_BaseBoard", "Manufacturer") & " " & Deger(o, "Win32_BaseBoard", "Product")).Trim
                                      MainBoardSeriNo = Deger(o, "Win32_BaseBoard", "SerialNumber")
                                  End Sub)
        ' Each list gets one entry for each instance, even when the property read fails (then ""
        ' is added). Memory lists each module's Capacity as returned, not a sum.
        WmiListeyeEkle("Win32_PhysicalMemory", "Capacity", MemoryBilgileri)
        WmiListeyeEkle("Win32_Processor", "Name", CpuBilgileri)
        WmiListeyeEkle("Win32_DiskDrive", "Model", DiskBilgileri)
        WmiListeyeEkle("Win32_CDROMDrive", "Name", CdDvdBilgileri)
        WmiListeyeEkle("Win32_SoundDevice", "Name", SesKartiBilgileri)
        WmiListeyeEkle("Win32_VideoController", "Name", EkranKartiBilgileri)
        WmiListeyeEkle("Win32_NetworkAdapter", "Name", NetworkKartiBilgileri)
        WmiListeyeEkle("Win32_DesktopMonitor", "Name", MonitorBilgileri)
        WmiListeyeEkle("Win32_Printer", "Name", PrinterBilgileri)
        Try
            ' Only this one Uninstall key is read, read-only, through the process's registry view.
            Dim reg As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", False)
            ' Throwing here sends a missing key to the same Hatalar message as any other registry
            ' failure.
            If reg Is Nothing Then Throw New Exception("Uninstall anahtarı bulunamadı.")
            For Each altAnahtar As String In reg.GetSubKeyNames()
                Dim program As Microsoft.Win32.RegistryKey = reg.OpenSubKey(altAnahtar, False)
                ' Subkeys without a DisplayName give "" and are skipped. A name found under two
                ' subkeys is added twice.
                Dim ad As String = CStr(program.GetValue("DisplayName", ""))
                If ad <> "" Then Yazilimlar.Add(ad)
                program.Close()
            Next
            reg.Close()
        Catch ex As Exception
            Hatalar.Add("Kurulu yazılımlar okunamadı: " & ex.Message)
        End Try
        Try
            For Each adres As Net.IPAddress In Net.Dns.GetHostAddresses(Net.Dns.GetHostName())
                If adres.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then
                    YerelIpAdresi = adres.ToString
                    If Not Net.IPAddress.IsLoopback(adres) Then Exit For
                End If
            Next
        Catch ex As Exception
            Hatalar.Add("Yerel IP adresi okunamadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The lambda captures sinif and ozellik so that Deger can name them in its error messages.
    ''' </summary>
    Private Sub WmiListeyeEkle(sinif As String, ozellik As String, liste As List(Of String))
        WmiOku(sinif, Sub(o) liste.Add(Deger(o, sinif, ozellik)))
    End Sub

    ''' <summary>
    ''' A missing property or a failed conversion yields "" and logs CLASS\property, so one bad
    ''' field stops neither its instance nor the enumeration. A property that exists but is null
    ''' comes back as Nothing from CStr.
    ''' </summary>
    Private Function Deger(o As System.Management.ManagementObject, sinif As String, ozellik As String) As String
        Try
            Return CStr(o(ozellik))
        Catch ex As Exception
            Hatalar.Add(sinif & "\" & ozellik & " Sorgulanırken hata: " & ex.Message)
            Return ""
        End Try
    End Function

    ''' <summary>Queries root\cimv2 on the local machine the way MAINMENU.WmiBilgisi does.</summary>
    Private Sub WmiOku(sinif As String, isle As Action(Of System.Management.ManagementObject))
        Try
            Dim oConn As New System.Management.ConnectionOptions
            oConn.Impersonation = System.Management.ImpersonationLevel.Impersonate
            oConn.Authentication = System.Management.AuthenticationLevel.Packet
            Dim oMs As New System.Management.ManagementScope("\\LOCALHOST\root\cimv2", oConn)
            ' A fresh scope is built and connected for every class queried; nothing is shared
            ' between calls.
            oMs.Connect()
            ' A scope that reports not connected becomes an exception, so it is logged under the
            ' class name like any other failure.
            If Not oMs.IsConnected Then Throw New Exception("WMI Sorgusu yapılamadı; servisin çalıştığından emin olunuz!")
            Dim oEnum As New System.Management.EnumerationOptions
            oEnum.ReturnImmediately = True
            ' Results are pulled as the loop runs, and a stalled read fails after one minute,
            ' which the Catch then logs.
            oEnum.Timeout = New TimeSpan(0, 1, 0)
            Dim oSearcher As New System.Management.ManagementObjectSearcher(oMs.Path.ToString(), "select * from " & sinif, oEnum)
            ' The callback runs inside the Try, so an exception it raises skips the remaining
            ' instances of this class but not the other queries.
            For Each oRes As System.Management.ManagementObject In oSearcher.Get
                isle(oRes)
            Next
        Catch ex As Exception
            Hatalar.Add(sinif & " Sorgulanırken hata: " & ex.Message)
        End Try
    End Sub
End Class
