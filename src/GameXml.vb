Namespace Pelnorix
''' <summary>
''' Reads a game's lists from XML/&lt;game&gt;.xml beside the program: each &lt;list name="..."&gt; holds
''' &lt;i&gt; entries in order; an entry's k attribute (hex) is its key where a list is keyed.
''' </summary>
Friend NotInheritable Class GameXml
    Private ReadOnly lists As Dictionary(Of String, XElement)

    Public Sub New(ByVal game As String)
        Dim path As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(New Uri(GetType(GameXml).Assembly.CodeBase).LocalPath), "XML", game & ".xml")
        lists = XDocument.Load(path, LoadOptions.PreserveWhitespace).Root.Elements("list").ToDictionary(Function(e) e.@name)
    End Sub

    Public Function List(ByVal name As String) As List(Of String)
        Return lists(name).Elements("i").Select(Function(i) i.Value).ToList()
    End Function

    Public Function Strings(ByVal name As String) As String()
        Return List(name).ToArray()
    End Function

    ''' <summary>Entries by their hex k attribute, or by their place where they have none.</summary>
    Public Function Dict(ByVal name As String) As Dictionary(Of Integer, String)
        Dim result As New Dictionary(Of Integer, String)
        For Each i As XElement In lists(name).Elements("i")
            result.Add(If(i.@k Is Nothing, result.Count, Convert.ToInt32(i.@k, 16)), i.Value)
        Next
        Return result
    End Function
End Class
End Namespace
