Namespace Pelnorix
''' <summary>
''' Declares a public class in the Pelnorix namespace that defines no members.
''' </summary>
Public Class GBA_GS_Main

End Class
End Namespace
