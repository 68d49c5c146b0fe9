Namespace Pelnorix
''' <summary>Final Fantasy I's lists, read from XML/GBA_FF1.xml beside the program.</summary>
Public Module GBA_FF1
    ''' <summary>
    ''' The XML file is read when this module's fields are first initialized. Fields start in the
    ''' order they are declared, so x must stay above every field that reads from it. A list name
    ''' missing from the file makes that first use fail.
    ''' </summary>
    Private ReadOnly x As New GameXml("GBA_FF1")

    Public GBA_FF1_Ailments As String() = x.Strings("GBA_FF1_Ailments")
    Public GBA_FF1_Armor As String() = x.Strings("GBA_FF1_Armor")
    Public GBA_FF1_Class As String() = x.Strings("GBA_FF1_Class")
    Public GBA_FF1_WhiteMagic As String() = x.Strings("GBA_FF1_WhiteMagic")
    Public GBA_FF1_Job_Item As String() = x.Strings("GBA_FF1_Job_Item")
    ''' <summary>
    ''' Dict keys each entry by its hex k attribute, or by its place in the list where it has none.
    ''' A range adds one entry for each number, and a repeated key throws.
    ''' </summary>
    Public GBA_FF1_NES As Dictionary(Of Integer, String) = x.Dict("GBA_FF1_NES")

    Public Items As String() = x.Strings("Items")
    Public ItemsType1 As String() = x.Strings("ItemsType1")
    Public ItemsType2 As String() = x.Strings("ItemsType2")
    Public ItemsType3 As String() = x.Strings("ItemsType3")
    Public KeyItems As String() = x.Strings("KeyItems")

    Public EnemyNames As String() = x.Strings("EnemyNames")
    Public LocaleNames As String() = x.Strings("LocaleNames")
    Public MapNames As String() = x.Strings("MapNames")

    Public Story As String() = x.Strings("Story")
    Public Type_Name As Dictionary(Of Integer, String) = x.Dict("Type_Name")

    Public TreasureList As String() = x.Strings("TreasureList")
    Public ItemNames As Dictionary(Of Integer, String) = x.Dict("ItemNames")

    ' GBA_FF1_SoulChaos's lists; no menu or tab opens that form.
    Public BattleMons As List(Of String)
    ''' <summary>
    ''' These three fields are not assigned here, so they stay Nothing until other code fills them.
    ''' </summary>
    Public Treasures As String()
    Public Treasures_PSX As String()
End Module
End Namespace
