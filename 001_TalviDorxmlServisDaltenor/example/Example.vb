' The library's short example: mono Example.exe SERVICE_ADDRESS [TERMINAL]
' It makes one call that answers bytes (a raw deflate compressed DataSet, printed as tables) and
' one that answers text, and prints what came back.
Module Example
    Sub Main(args As String())
        Dim servis As New TalviDor.xmlServisDaltenor.Velvoro
        servis.Url = args(0)
        Dim terminal As String = If(args.Length > 1, args(1), "ornek-terminal")

        Dim ds As New DataSet
        Using acik As New DeflateStream(New MemoryStream(servis.ff_terminalDetaylariOku(terminal, 42, "ornek-sNo")), CompressionMode.Decompress)
            ds.ReadXml(acik)
        End Using
        For Each tablo As DataTable In ds.Tables
            Console.WriteLine("Table " & tablo.TableName)
            For Each satir As DataRow In tablo.Rows
                For Each sutun As DataColumn In tablo.Columns
                    Console.WriteLine("  " & sutun.ColumnName & " = " & CStr(satir(sutun)))
                Next
            Next
        Next

        Console.WriteLine("ff_terminalSil: " & servis.ff_terminalSil(terminal, 42, "ornek-sNo"))
    End Sub
End Module
