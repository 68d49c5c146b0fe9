Namespace Pelnorix
''' <summary>
''' Final Fantasy IV's lists, read from XML/GBA_FF4.xml: the character tab's equipment combos and
''' bitfields and its name table, the inventory's items, the treasure rows and their maps, and the
''' Misc tab's party, vehicle, map and magic lists.
''' </summary>
Public Module GBA_FF4
    Private ReadOnly x As New GameXml("GBA_FF4")

    ' Equipment combos, entry i for ID i (one byte).
    Public ItemTable As String() = x.Strings("GBA_FF4_Equipment")
    Public MagicTable As String() = x.Strings("GBA_FF4_Equipment")
    Public EquipmentTable As String() = x.Strings("GBA_FF4_Equipment")
    Public ArmorTable As String() = x.Strings("GBA_FF4_Equipment")
    Public WeaponTable As String() = x.Strings("GBA_FF4_Equipment")
    ' Bitfields: item i is bit i.
    Public AddedElementsTable As String() = x.Strings("GBA_FF4_AddedElements")
    Public ElementsTable As String() = x.Strings("GBA_FF4_Elements")
    Public AuraStatusTable As String() = x.Strings("GBA_FF4_AuraStatus")
    ' The name's text table, code to character.
    Public Names As Dictionary(Of Integer, String) = x.Dict("GBA_FF4_Names")

    ' "ID Name", entry i for item ID i; entry 0 is "No Item".
    Public Items As List(Of String) = x.List("GBA_FF4_Items")
    Public Armor As List(Of String) = x.List("GBA_FF4_Armor")
    Public Weapons As List(Of String) = x.List("GBA_FF4_Weapons")
    ' Treasure rows "SRAMhex VBAhex bit Name MapIDhex"; ChestMaps gives "ID Category - Place" by map ID.
    Public Chests As String() = x.Strings("GBA_FF4_Chests")
    Public ChestMaps As Dictionary(Of Integer, String) = x.Dict("GBA_FF4_ChestMaps")

    Public CharacterList As String() = x.Strings("GBA_FF4_CharacterList")
    Public VehicleList As String() = x.Strings("GBA_FF4_VehicleList")
    Public Map As Dictionary(Of Integer, String) = x.Dict("GBA_FF4_Map")
    Public ActiveMagic As Dictionary(Of Integer, String) = x.Dict("GBA_FF4_ActiveMagic")
End Module
End Namespace
