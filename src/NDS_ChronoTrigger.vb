Namespace Pelnorix
''' <summary>Chrono Trigger lists for the NDS_ChronoTrigger_* forms (another version's editor; no menu opens it): declarations only, no data.</summary>
Public Module NDS_ChronoTrigger
    Public ZCollectables As String()
    Public ZSpecials As String()
    Public ZCharacterItems As String()
    Public ZConsumables As String()
    Public WeaponList As String()
    Public ArmorList As String()
    Public HelmList As String()
    Public AccessoryList As String()
    Public ConsumableList As String()
    Public KeyItemList As String()
    Public Technicals As String()
End Module
End Namespace
