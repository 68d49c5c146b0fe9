' Stand-in: the program hides some designer captions behind Pandora.m.et(key). This stand-in
' decodes nothing; it returns an empty string for every key, so those captions show blank.
Namespace Pandora
Public Module m
    Public Function et(ByVal key As Integer) As String
        Return ""
    End Function
End Module
End Namespace
