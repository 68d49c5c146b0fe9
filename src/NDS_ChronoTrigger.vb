Namespace Pelnorix
''' <summary>Chrono Trigger lists for the NDS_ChronoTrigger_* forms (another version's editor; no menu opens it): declarations only, no data.</summary>
Public Module NDS_ChronoTrigger
    Public ZCollectables As String()
    Public ZSpecials As String()
    Public ZCharacterItems As String()
    Public ZConsumables As String()
    Public CVerd1 As String()
    Public CVerd2 As String()
    Public CVerd3 As String()
    Public CVerd4 As String()
    Public CVerd5 As String()
    Public CVerd6 As String()
    Public Technicals As String()
End Module
End Namespace
