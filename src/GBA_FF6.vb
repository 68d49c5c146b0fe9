Namespace Pelnorix
''' <summary>
''' Final Fantasy VI's lists, read from XML/GBA_FF6.xml, and its magic stride. A class with Shared
''' members rather than a Module, so that CharMod is not promoted over Pandora.IO.CharMod, which
''' other editors use bare; callers write GBA_FF6.Inv, GBA_FF6.CharMod and so on.
''' </summary>
Public NotInheritable Class GBA_FF6
    Private Shared ReadOnly x As New GameXml("GBA_FF6")

    ''' <summary>The current character's magic block: 64 bytes a character (the slot base added for a battery save).</summary>
    Public Shared CharMod As Integer

    ' Character tab combos, entry i for byte value i.
    Public Shared CharID As String() = x.Strings("GBA_FF6_CharID")
    Public Shared ModelID As String() = x.Strings("GBA_FF6_ModelID")
    Public Shared EsperID As String() = x.Strings("GBA_FF6_EsperID")
    Public Shared HandID As String() = x.Strings("GBA_FF6_HandID")
    Public Shared BodyID As String() = x.Strings("GBA_FF6_BodyID")
    Public Shared HeadID As String() = x.Strings("GBA_FF6_HeadID")
    Public Shared RelicID As String() = x.Strings("GBA_FF6_RelicID")
    Public Shared AbiList As String() = x.Strings("GBA_FF6_AbiList")
    ' Bitfields and magic: item i is bit i (ailments, 2 bytes) or magic byte i.
    Public Shared Spells As String() = x.Strings("GBA_FF6_Spells")
    Public Shared MagicList As String() = x.Strings("GBA_FF6_MagicList")
    ' The names' text table, code to character.
    Public Shared CharName As Dictionary(Of Integer, String) = x.Dict("GBA_FF6_CharName")

    ' Abilities tab bitfields.
    Public Shared Blitz_Abilities As String() = x.Strings("GBA_FF6_Blitz_Abilities")
    Public Shared Bushido_Abilities As String() = x.Strings("GBA_FF6_Bushido_Abilities")
    Public Shared Dance_Abilities As String() = x.Strings("GBA_FF6_Dance_Abilities")
    Public Shared Lore_Abilities As String() = x.Strings("GBA_FF6_Lore_Abilities")
    Public Shared Rage_Abilities As String() = x.Strings("GBA_FF6_Rage_Abilities")
    Public Shared Esper_Abilities As String() = x.Strings("GBA_FF6_Esper_Abilities")

    ' "ID Name", entry i for item ID i (up to &H1FF); entry 0 is "---", the empty slot.
    Public Shared Inv As String() = x.Strings("GBA_FF6_Inv")
    Public Shared RareFF6 As String() = x.Strings("GBA_FF6_RareFF6")
    ' Misc's locations, "Name/XXYYMM".
    Public Shared Locations As String() = x.Strings("GBA_FF6_Locations")
    ' Treasure rows "SRAMhex VBAhex bit Name MapIDhex", one a chest flag; ChestMaps gives "ID Category" by map ID.
    Public Shared Chests As String() = x.Strings("GBA_FF6_Chests")
    Public Shared ChestMaps As String() = x.Strings("GBA_FF6_ChestMaps")

    ''' <summary>
    ''' Battery layout, by slot: where the inventory starts (its 16 esper bytes just before it), as
    ''' in a state (espers &amp;H39000, inventory &amp;H39010): 16 bytes into the slot's first
    ''' &amp;H3FE-byte block of the Checksum.
    ''' </summary>
    Public Shared SRAM_End As Integer() = {&H2010, &H2410, &H2810, &H4210}
End Class
End Namespace
