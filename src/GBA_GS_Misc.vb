' Moves one fixed set of save values (coins, map, previous exit, X and Y position, play time and
' facing) between the form's fields and the loaded save data. It handles two layouts, SRAM and
' VBA. The Get methods fill the fields and the Set methods write them back at the same offsets.
' Facing is stored as a single byte and translated through the GBA_GS.Facing entries, each split
' at a space by Prefix and Suffix.
Namespace Pelnorix
Public Class GBA_GS_Misc

    ''' <summary>
    ''' Every SRAM offset is 16 above its VBA counterpart: coins at 608 against 592, time at 596
    ''' against 580, and facing at 1081 against the default 1065.
    ''' </summary>
    Public Sub GetSRAM()
        Pandora.IO.Read.Number(608, 32, tbCoins, 0, False)
        Pandora.IO.Read.Number(1040, 16, tbMap, 0, False)
        Pandora.IO.Read.Number(1042, 16, tbPrevExit, 0, False)
        Pandora.IO.Read.Number(1070, 16, tbX, 0, False)
        Pandora.IO.Read.Number(1078, 16, tbY, 0, False)

        ' Play time is held as a frame count and split into the hours, minutes and seconds fields.
        Pandora.IO.GetTimeFromFrames(596, tbHours, tbMin, tbSec)
        Call GetFacing(1081)
    End Sub
    Public Sub SetSRAM()
        Pandora.IO.Write.Number(608, 32, tbCoins, 0)
        Pandora.IO.Write.Number(1040, 16, tbMap, 0)
        Pandora.IO.Write.Number(1042, 16, tbPrevExit, 0)
        Pandora.IO.Write.Number(1070, 16, tbX, 0)
        Pandora.IO.Write.Number(1078, 16, tbY, 0)

        Pandora.IO.SetTimeInFrames(596, tbHours, tbMin, tbSec)
        Call SetFacing(1081)
    End Sub
    Public Sub GetVBA()
        Pandora.IO.Read.Number(592, 32, tbCoins, 0, False)
        Pandora.IO.Read.Number(1024, 16, tbMap, 0, False)
        Pandora.IO.Read.Number(1026, 16, tbPrevExit, 0, False)
        Pandora.IO.Read.Number(1054, 16, tbX, 0, False)
        Pandora.IO.Read.Number(1062, 16, tbY, 0, False)

        Pandora.IO.GetTimeFromFrames(580, tbHours, tbMin, tbSec)
        ' With no argument, the default offset 1065 is used, which belongs to the VBA layout.
        Call GetFacing()
    End Sub
    Public Sub SetVBA()
        Pandora.IO.Write.Number(592, 32, tbCoins, 0)
        Pandora.IO.Write.Number(1024, 16, tbMap, 0)
        Pandora.IO.Write.Number(1026, 16, tbPrevExit, 0)
        Pandora.IO.Write.Number(1054, 16, tbX, 0)
        Pandora.IO.Write.Number(1062, 16, tbY, 0)

        Pandora.IO.SetTimeInFrames(580, tbHours, tbMin, tbSec)
        Call SetFacing()
    End Sub

    ''' <summary>
    ''' If no GBA_GS.Facing entry matches the stored byte, tbFacing keeps its old text; if several
    ''' match, the last one wins.
    ''' </summary>
    Public Sub GetFacing(Optional ByVal offset As Integer = 1065)
        For Each item In GBA_GS.Facing
            ' The stored byte is read again for every entry, not once before the loop.
            If Pandora.IO.ToDec(Pandora.IO.Prefix(item, " "c)) = Pandora.IO.Read.Number(offset, 8, 0, False) Then tbFacing.Text = Pandora.IO.Suffix(item, " "c)
        Next
    End Sub
    ''' <summary>
    ''' If no entry's Suffix equals tbFacing.Text, nothing is written. If several match, each one
    ''' writes and the last wins.
    ''' </summary>
    Public Sub SetFacing(Optional ByVal offset As Integer = 1065)
        For Each item In GBA_GS.Facing
            If Pandora.IO.Suffix(item, " "c) = tbFacing.Text Then Pandora.IO.Write.Number(offset, 8, CLng(Pandora.IO.ToDec(Pandora.IO.Prefix(item, " "c))), 0, False)
        Next
    End Sub


End Class
End Namespace
