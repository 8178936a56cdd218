' Shared helpers that load a deflate-compressed XML payload into a DataSet, turn an exception into
' readable text, and read or write string settings under a LocalMachine registry subkey. The
' DataSet loader first calls ByteDecompress, then uses stringToDate to rebuild DateTime columns
' from text companion columns. The registry methods use the RegisteryKey value as an index into
' the two private arrays, so the enum order must stay aligned with both arrays.
Imports System.IO
Imports System.IO.Compression

Public Module MODULE_GENEL

    Public Enum RegisteryKey
        host
        sid
        username
        info
    End Enum

    ''' <summary>
    ''' Registry value names, indexed by RegisteryKey ordinal; "sId" is the stored name for the sid
    ''' member.
    ''' </summary>
    Private RegisterDegerleriString() As String = New String() {"host", "sId", "username", "info"}
    ''' <summary>
    ''' Defaults, in the same order; the sid default is a GUID generated once, when the module is
    ''' first initialized.
    ''' </summary>
    Private RegisterDefaultDegerleriString() As String = New String() {"https://root.example", Guid.NewGuid.ToString, "", ""}
    ''' <summary>
    ''' For each DateTime column with a companion column named "æ" plus its name, each non-null
    ''' value is replaced by the parsed companion text. All "æ" columns are then dropped. When
    ''' StringTarihEkle is False, neither step runs and the companions remain. Example: column Tarih
    ''' with æTarih "05/03/2021" becomes 5 March 2021, day first.
    ''' </summary>
    Public Function TarihDuzeltStringToDate(dsByte As Byte(), Optional StringTarihEkle As Boolean = True) As DataSet
        Dim dataS As New DataSet
        Dim dsByte1 As Byte() = ByteDecompress(dsByte)
        Dim ms As MemoryStream = New MemoryStream(dsByte1)
        dataS.ReadXml(ms)
        dsByte1 = Nothing
        ms.Flush()
        ms.Close()
        ms.Dispose()
        If StringTarihEkle AndAlso dataS IsNot Nothing Then
            For Each dt As DataTable In dataS.Tables
                For Each dc As DataColumn In dt.Columns
                    If dc.DataType Is GetType(DateTime) Then
                        For Each dr As DataRow In dt.Rows
                            ' A DBNull in the DateTime column stays DBNull even if its companion
                            ' has text.
                            If Not IsDBNull(dr(dc.ColumnName)) AndAlso dt.Columns.Contains("æ" & dc.ColumnName) Then
                                dr(dc.ColumnName) = stringToDate(dr("æ" & dc.ColumnName))
                            End If
                        Next
                    End If
                Next
            Next
            For Each dt As DataTable In dataS.Tables
                ' Walks backwards so RemoveAt does not shift columns that have not been checked
                ' yet.
                For a = dt.Columns.Count - 1 To 0 Step -1
                    If dt.Columns.Item(a).ColumnName.StartsWith("æ") Then dt.Columns.RemoveAt(a)
                Next
            Next
        End If
        Return dataS
    End Function

    ''' <summary>
    ''' Inflates raw deflate data, without a gzip header, by reading chunks until Read returns zero.
    ''' Any failure surfaces as a new Exception whose message starts with the Turkish prefix and
    ''' carries the original text. The result is copied out with ToArray before Finally disposes the
    ''' output stream.
    ''' </summary>
    Public Function ByteDecompress(ByVal bytDS As Byte()) As Byte()
        Dim msOutput As MemoryStream = New MemoryStream
        msOutput.Capacity = bytDS.Length
        Try
            Dim msNew As MemoryStream = New MemoryStream(bytDS)
            msNew.Seek(0, SeekOrigin.Begin)
            Using decompressStream As New DeflateStream(msNew, CompressionMode.Decompress, True)
            ' A VB array bound is inclusive, so this buffer holds 32769 bytes.
            Dim bytBuffer(32 * 1024) As Byte
            Dim okunan As Integer = 0
            Do
                Try
                    okunan = decompressStream.Read(bytBuffer, 0, bytBuffer.Length)
                    If okunan <= 0 Then Exit Do
                    msOutput.Write(bytBuffer, 0, okunan)
                Catch ex As Exception
                    Throw New Exception(ex.ToString)
                End Try
            Loop
            Return msOutput.ToArray
            End Using
        Catch ex As Exception
            Throw New Exception("Sıkıştırılmış bilgi açılamadı. " & ex.ToString)
        Finally
            Try
                msOutput.Close()
                msOutput.Dispose()
            Catch
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Builds the exception message, a blank line, then one "file line" entry per stack frame that
    ''' carries source file information.
    ''' </summary>
    Public Function Hata(ex As Exception) As String
        Dim Veri = ex.Message & vbCrLf & vbCrLf
        Dim st = New StackTrace(ex, True)
        For i As Integer = 0 To st.FrameCount - 1
            Dim sf = st.GetFrame(i)
            Dim fileName As String = sf.GetFileName
            If fileName IsNot Nothing Then
                ' Keeps only the text after the last backslash, dropping the directory.
                fileName = fileName.Split("\")(fileName.Split("\").Length - 1)
                Veri = Veri & fileName & " " & sf.GetFileLineNumber.ToString & vbCrLf
            End If
        Next
        Return Veri
    End Function

    ''' <summary>
    ''' Slashes count as dots. Three parts are read as day.month.year, and six add hour, minute and
    ''' second, so "05.03.2021.14.30.00" gives 14:30:00 on 5 March 2021. An empty string or any
    ''' other part count returns the default Date, 01/01/0001. A non-numeric part makes CInt throw.
    ''' </summary>
    Private Function stringToDate(tarih As String) As Date
        If tarih = "" Then Return Nothing
        Select Case tarih.Replace("/", ".").Split(".").Length
            Case 3
                Dim tarihArr As String() = tarih.Replace("/", ".").Split(".")
                Dim gun As String = tarihArr(0)
                Dim ay As String = tarihArr(1)
                Dim yil As String = tarihArr(2)
                Dim dt As New DateTime(CInt(yil), CInt(ay), CInt(gun))
                Return dt
            Case 6
                Dim tarihArr As String() = tarih.Replace("/", ".").Split(".")
                Dim gun As String = tarihArr(0)
                Dim ay As String = tarihArr(1)
                Dim yil As String = tarihArr(2)
                Dim saat As String = tarihArr(3)
                Dim dakika As String = tarihArr(4)
                Dim sec As String = tarihArr(5)
                Dim dt As New DateTime(CInt(yil), CInt(ay), CInt(gun), CInt(saat), CInt(dakika), CInt(sec))
                Return dt
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Opens the key read-only at the given path, then at its Wow6432Node form. A missing value
    ''' returns the default for that key.
    ''' </summary>
    Public Function RegisterdanOku(key As RegisteryKey, Optional keyPath As String = "Software\Velvoro\VelvoroDaltenor") As String
        Dim reg As Microsoft.Win32.RegistryKey = Nothing
        Dim deger As String = ""
        Try
            reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyPath, False)
            If reg Is Nothing Then
                reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyPath.Replace("Software\", "Software\Wow6432Node\"), False)
            End If
            ' A key absent at both paths reads as the defaults.
            If reg Is Nothing Then Return RegisterDefaultDegerleriString(key)
            deger = reg.GetValue(RegisterDegerleriString(key), RegisterDefaultDegerleriString(key))
            Return deger
        Catch ex As Exception
            Throw ex
        Finally
            If reg IsNot Nothing Then reg.Close()
        End Try
    End Function

    ''' <summary>
    ''' Opens the key writable at the given path, then at its Wow6432Node form, before falling back
    ''' to creating it.
    ''' </summary>
    Public Sub RegisteraYaz(key As RegisteryKey, deger As String, Optional keyPath As String = "Software\Velvoro\VelvoroDaltenor")
        Dim reg As Microsoft.Win32.RegistryKey = Nothing
        Try
            reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyPath, True)
            If reg Is Nothing Then
                reg = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(keyPath.Replace("Software\", "Software\Wow6432Node\"), True)
            End If
            ' A key absent at both paths is created at the given path.
            If reg Is Nothing Then reg = Microsoft.Win32.Registry.LocalMachine.CreateSubKey(keyPath)
            reg.SetValue(RegisterDegerleriString(key), deger)
        Catch ex As Exception
            Throw ex
        Finally
            If reg IsNot Nothing Then reg.Close()
        End Try
    End Sub

End Module
