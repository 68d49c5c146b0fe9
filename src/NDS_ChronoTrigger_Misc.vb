' Reads two 32-bit numbers at fixed offsets into text boxes and writes them back there.
Namespace Pelnorix
Public Class NDS_ChronoTrigger_Misc

    Public Sub GetData()
        Pandora.IO.Read.Number(&H731FC, 32, tbGil, 0, False)
        Pandora.IO.Read.Number(&H1C0052, 32, tbSilverPoints, 0, False)
    End Sub
    Public Sub SetData()
        ' Offsets match GetData, so each edited value returns to where it was read.
        Pandora.IO.Write.Number(&H731FC, 32, tbGil, 0)
        Pandora.IO.Write.Number(&H1C0052, 32, tbSilverPoints, 0)
    End Sub
End Class
End Namespace
