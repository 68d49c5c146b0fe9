Imports Pandora

Namespace Pelnorix
Public Class GBA_GS2_Misc

    Public Sub GetVBA()

        IO.Read.Number(&H250, 32, tbCoins, 0, False)

        'used door facing
        IO.Read.Number(&H420, 16, tbMap, 0, False)
        IO.Read.Number(&H422, 16, tbPrevExit, 0, False)
        ' X and Y are 16-bit fields, so their boxes cap at 65535.
        IO.Read.Number(&H43C, 16, tbX, 0, False)
        IO.Read.Number(&H444, 16, tbY, 0, False)

        IO.GetTimeFromFrames(&HFFFF8D7C, tbHours, tbMins, tbSecs)

        GetFacing()


    End Sub

    Public Sub SetVBA()

        IO.Write.Number(&H250, 32, tbCoins, 0)

        'used door facing
        IO.Write.Number(&H420, 16, tbMap, 0)
        IO.Write.Number(&H422, 16, tbPrevExit, 0)
        IO.Write.Number(&H43C, 16, tbX, 0)
        IO.Write.Number(&H444, 16, tbY, 0)

        IO.SetTimeInFrames(&HFFFF8D7C, tbHours, tbMins, tbSecs)

        SetFacing()


    End Sub

    Public Sub GetFacing()

        For Each Line As String In GBA_GS2.Facings
            ' Facings lines hold a byte value and a name separated by a space; if several values
            ' match, the last one's name wins.
            If IO.ToDec(IO.Prefix(Line, " "c)) = IO.Read.Number(&H449, 8, 0, False) Then
                tbFacing.Text = IO.Suffix(Line, " "c)
            End If
        Next

    End Sub

    Public Sub SetFacing()

        For Each Line As String In GBA_GS2.Facings
            ' If no Facings name matches tbFacing.Text, the byte at &H449 is left unchanged.
            If IO.Suffix(Line, " "c) = tbFacing.Text Then
                IO.Write.Number(&H449, 8, IO.ToDec(IO.Prefix(Line, " "c)), 0, False)
            End If
        Next

    End Sub

End Class
End Namespace
