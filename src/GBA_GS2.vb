Namespace Pelnorix
''' <summary>Golden Sun: The Lost Age lists for the GBA_GS2_* forms (another version's editor; no menu opens it): declarations only, no data.</summary>
Public Module GBA_GS2
    Public ClassList As String()
    Public ItemList As String()
    Public PsyList As String()
    Public Facings As String()
End Module
End Namespace
