Namespace Pelnorix
''' <summary>Zelda: A Link to the Past lists for the GBA_LZ3_* forms (another version's editor; no menu opens it): declarations only, no data.</summary>
Public Module GBA_LZ3
    Public ArrowLimit As String()
    Public BombLimit As String()
    Public Boomerang As String()
    Public Bottle As String()
    Public Bow As String()
    Public Abilities As String()
    Public Dungeons As String()
    Public Flute As String()
    Public Lift As String()
    Public MagicMod As String()
    Public Mirror As String()
    Public Powder As String()
    Public Shield As String()
    Public Sword As String()
    Public Tunic As String()
End Module
End Namespace
