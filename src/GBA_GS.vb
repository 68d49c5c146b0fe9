Namespace Pelnorix
''' <summary>Golden Sun lists for the GBA_GS_* forms (another version's editor; no menu opens it): declarations only, no data.</summary>
Public Module GBA_GS
    Public Classes As String()
    Public Items As String()
    Public Psy As String()
    Public Facing As String()
End Module
End Namespace
