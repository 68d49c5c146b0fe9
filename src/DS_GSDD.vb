Namespace Pelnorix
''' <summary>Golden Sun: Dark Dawn lists for the DS_GSDD_* forms (another version's editor; no menu opens it): declarations only, no data.</summary>
Public Module DS_GSDD
    Public CharacterClassDS As String()
    Public EquipableItemsDS As String()
    Public TheDjinn As String()
    Public PsynergyTypesDS As String()
End Module
End Namespace
