Namespace Pelnorix
''' <summary>
''' Reads a game's lists from XML/&lt;game&gt;.xml beside the program: each &lt;list name="..."&gt; holds
''' &lt;i&gt; entries in order; an entry's k attribute (hex) is its key where a list is keyed. A
''' &lt;range from="hex" to="hex"&gt; stands for one plainly numbered entry a number, its text the format.
''' </summary>
Friend NotInheritable Class GameXml
    Private ReadOnly lists As Dictionary(Of String, XElement)

    Public Sub New(ByVal game As String)
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(New Uri(GetType(GameXml).Assembly.CodeBase).LocalPath), "XML", game & ".xml")
        lists = XDocument.Load(path, LoadOptions.PreserveWhitespace).Root.Elements("list").ToDictionary(Function(e) e.@name)
    End Sub

    Public Function List(ByVal name As String) As List(Of String)
        Return Entries(name).Select(Function(e) e.Value).ToList()
    End Function

    Public Function Strings(ByVal name As String) As String()
        Return List(name).ToArray()
    End Function

    ''' <summary>Entries by their hex k attribute (a range's by their number), or by their place where they have none.</summary>
    Public Function Dict(ByVal name As String) As Dictionary(Of Integer, String)
        Dim result As New Dictionary(Of Integer, String)
        For Each e As KeyValuePair(Of Integer?, String) In Entries(name)
            result.Add(If(e.Key, result.Count), e.Value)
        Next
        Return result
    End Function

    Private Iterator Function Entries(ByVal name As String) As IEnumerable(Of KeyValuePair(Of Integer?, String))
        For Each e As XElement In lists(name).Elements()
            If e.Name = "range" Then
                For n As Integer = Convert.ToInt32(e.@from, 16) To Convert.ToInt32(e.@to, 16)
                    Yield New KeyValuePair(Of Integer?, String)(n, String.Format(e.Value, n))
                Next
            Else
                Yield New KeyValuePair(Of Integer?, String)(If(e.@k Is Nothing, CType(Nothing, Integer?), Convert.ToInt32(e.@k, 16)), e.Value)
            End If
        Next
    End Function
End Class
End Namespace
