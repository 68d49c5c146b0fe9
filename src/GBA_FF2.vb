Namespace Pelnorix
''' <summary>Final Fantasy II's lists, read from XML/GBA_FF2.xml beside the program.</summary>
Public Module GBA_FF2
    Private ReadOnly x As New GameXml("GBA_FF2")

    Public rpgGBACharModel As String() = x.Strings("rpgGBACharModel")
    Public rpgGBACharRow As String() = x.Strings("rpgGBACharRow")
    Public rpgGBACharMagic As String() = x.Strings("rpgGBACharMagic")
    Public charAddRPG As Dictionary(Of Integer, String) = x.Dict("charAddRPG")

    Public GBA_FF2_Items As List(Of String) = x.List("GBA_FF2_Items")

    Public Locales As String() = x.Strings("Locales")
    Public KeyTermList As List(Of String) = x.List("KeyTermList")

    ' The treasure list ("address,x,bit,note,dictHex") and its item dictionary ("ID Text").
    Public GBA_Array_File As String() = x.Strings("GBA_Array_File")
    Public Dictionary_Array_File As String() = x.Strings("Dictionary_Array_File")
End Module
End Namespace
