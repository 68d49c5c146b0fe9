Namespace Pelnorix
''' <summary>
''' Final Fantasy V's lists, read from XML/GBA_FF5.xml beside the program.
''' </summary>
Public Module GBA_FF5
    Private ReadOnly x As New GameXml("GBA_FF5")

    ' Magic bitfields (GBA_FF5_Magic); SB_Black fills both Black Magic and Spellblade.
    Public SB_Black As String() = x.Strings("SB_Black")
    Public SB_Blue As String() = x.Strings("SB_Blue")
    Public SB_Warrior As String() = x.Strings("SB_Warrior")
    Public SB_Mime As String() = x.Strings("SB_Mime")
    Public SB_Summoner As String() = x.Strings("SB_Summoner")
    Public SB_TimeMage As String() = x.Strings("SB_TimeMage")
    Public SB_White As String() = x.Strings("SB_White")

    ' Misc page.
    Public vFF5_Play_Map_Models As String() = x.Strings("vFF5_Play_Map_Models")
    Public FF5_Play_Locations As String() = x.Strings("FF5_Play_Locations")
    Public vFF5_Key_Items As String() = x.Strings("vFF5_Key_Items")
    Public vFF5_Play_Vehicles As String() = x.Strings("vFF5_Play_Vehicles")
    Public FF5_Jobs As String() = x.Strings("FF5_Jobs")

    ' Story rows, "event;location".
    Public GBA_FF5_Story As String() = x.Strings("GBA_FF5_Story")

    ' Treasure rows: SRAM offset, state offset (hex), bit, tile and map ID (hex), split on
    ' stringSeparator; MapArray holds "ID Category - Place" by map ID.
    Public CurrentTreasure As String() = x.Strings("CurrentTreasure")
    Public stringSeparator As String = ","
    Public MapArray As String() = x.Strings("MapArray")

    ' Inventory: entry i carries ID i; entry 0 is "No Item".
    Public InventoryItem As String() = x.Strings("InventoryItem")
    Public ValuableItem As String() = x.Strings("ValuableItem")
End Module
End Namespace
