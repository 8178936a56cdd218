' Stand-in for WMI, the machine's management service, whose System.Management answers every
' query with NotImplementedException under Mono. It holds only the members that RenroTo calls.
' It serves the instances in the XML data file that the environment variable WMI_DATA_FILE
' names: each element under the root is one instance, named after its class, and its child
' elements are that instance's properties. machine.xml beside this file describes one machine.
Namespace System.Management

    Public Enum ImpersonationLevel
        [Default]
        Impersonate
    End Enum

    Public Enum AuthenticationLevel
        [Default]
        Packet
    End Enum

    Public Class ConnectionOptions
        Public Property Impersonation As ImpersonationLevel
        Public Property Authentication As AuthenticationLevel
    End Class

    Public Class EnumerationOptions
        Public Property ReturnImmediately As Boolean
        Public Property Timeout As Global.System.TimeSpan
    End Class

    Public Class ManagementPath
        Private ReadOnly yol As String
        Public Sub New(path As String)
            yol = path
        End Sub
        Public Overrides Function ToString() As String
            Return yol
        End Function
    End Class

    Public Class ManagementScope
        Public ReadOnly Property Path As ManagementPath
        Public ReadOnly Property IsConnected As Boolean

        Public Sub New(path As String, options As ConnectionOptions)
            Me.Path = New ManagementPath(path)
        End Sub

        ''' <summary>Connects only where the data file is there.</summary>
        Public Sub Connect()
            _IsConnected = VeriDosyasi() <> "" AndAlso Global.System.IO.File.Exists(VeriDosyasi())
        End Sub

        Friend Shared Function VeriDosyasi() As String
            Return If(Global.System.Environment.GetEnvironmentVariable("WMI_DATA_FILE"), "")
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly ozellikler As New Global.System.Collections.Generic.Dictionary(Of String, Object)(Global.System.StringComparer.OrdinalIgnoreCase)

        Friend Sub New(instance As Global.System.Xml.XmlElement)
            For Each ozellik As Global.System.Xml.XmlNode In instance.ChildNodes
                If TypeOf ozellik Is Global.System.Xml.XmlElement Then ozellikler(ozellik.LocalName) = ozellik.InnerText
            Next
        End Sub

        ''' <summary>A property that the instance lacks throws, as WMI's "Not found" does.</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                If Not ozellikler.ContainsKey(propertyName) Then Throw New Global.System.Exception("Not found")
                Return ozellikler(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectCollection
        Implements Global.System.Collections.IEnumerable

        Private ReadOnly nesneler As New Global.System.Collections.Generic.List(Of ManagementObject)

        Friend Sub New(items As Global.System.Collections.Generic.IEnumerable(Of ManagementObject))
            nesneler.AddRange(items)
        End Sub

        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return nesneler.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly sorgu As String

        Public Sub New(scope As String, queryString As String, options As EnumerationOptions)
            sorgu = queryString
        End Sub

        ''' <summary>Answers "select * from CLASS" with the instances of CLASS in the data file.</summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim m = Global.System.Text.RegularExpressions.Regex.Match(sorgu, "^\s*select\s+\*\s+from\s+(\w+)\s*$", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New Global.System.Exception("Invalid query")
            Dim doc As New Global.System.Xml.XmlDocument
            doc.Load(ManagementScope.VeriDosyasi())
            Dim bulunanlar As New Global.System.Collections.Generic.List(Of ManagementObject)
            For Each instance As Global.System.Xml.XmlNode In doc.DocumentElement.ChildNodes
                If TypeOf instance Is Global.System.Xml.XmlElement AndAlso String.Equals(instance.LocalName, m.Groups(1).Value, Global.System.StringComparison.OrdinalIgnoreCase) Then
                    bulunanlar.Add(New ManagementObject(CType(instance, Global.System.Xml.XmlElement)))
                End If
            Next
            Return New ManagementObjectCollection(bulunanlar)
        End Function
    End Class

End Namespace
