' Edits a save slot's gil, steps, play time, map, vehicle, party and vehicle positions, visited
' locales and per-enemy bestiary counts by copying between the Pandora.IO buffer and this form's
' controls. GetData and SetData choose the path by Pandora.IO.SaveType: type 0 adds
' Library(CurSlot) to slot-relative offsets, and any other type uses fixed offsets. Init runs on
' Load and must create the 195 bestiary rows before GetBestiary indexes them. The grid holds the
' working counts, tbBestiary mirrors the selected row and sends edits back to it, and SetBestiary
' writes the grid to the buffer.
Namespace Pelnorix
Public Class GBA_FF1_Misc
    Public Sub Init()

        ' Makes one row per enemy, indices 0 to 194, to match the 195 two-byte bestiary entries.
        ' The count column holds 0 until GetBestiary fills it.
        For i = 0 To 194
            dgvBestiary.Rows.Add(EnemyNames(i), 0)
        Next

        Pandora.IO.AddItems(LocaleNames, clbLocales)
        Pandora.IO.AddItems(MapNames, cmbMap)
        clbLocales.ContextMenuStrip = My.Forms.Main.cms
    End Sub
    Public Sub GetData()
        If Pandora.IO.SaveType = 0 Then
            GetSRAM()
        Else
            GetVBA()
        End If
    End Sub
    Public Sub SetData()
        If Pandora.IO.SaveType = 0 Then
            SetSRAM()
        Else
            SetVBA()
        End If
    End Sub
    Public Sub GetSRAM()
        ' Gil and steps are 24-bit values. Every address in this method adds the slot base from
        ' Library(CurSlot).
        Pandora.IO.Read.Number(&H430 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbGil, &H0, False)
        Pandora.IO.Read.Number(&H438 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbSteps, &H0, False)

        Pandora.IO.GetTimeFromFrames(&H434 + Pandora.IO.Library(Pandora.IO.CurSlot), tbHours, tbMins, tbSecs)

        Pandora.IO.Read.Index(&H5D8 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbMap, &HFFFF)
        Pandora.IO.Read.Index(&H5E8 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbVehicle, &HFFFF)
        ' The stored word holds the tile in bits 4 to 11. Masking with &HFF0 and dividing by 16
        ' extracts it, so &H58 gives 5, and the result always falls between 0 and 255.
        tbX.Value = (Pandora.IO.Read.Number(&H5E0 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, &H0, False) And &HFF0) \ &H10
        tbY.Value = (Pandora.IO.Read.Number(&H5E2 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, &H0, False) And &HFF0) \ &H10
        tbShipX.Value = (Pandora.IO.Read.Number(&H5EC + Pandora.IO.Library(Pandora.IO.CurSlot), 16, &H0, False) And &HFF0) \ &H10
        tbShipY.Value = (Pandora.IO.Read.Number(&H5EE + Pandora.IO.Library(Pandora.IO.CurSlot), 16, &H0, False) And &HFF0) \ &H10
        tbAirshipX.Value = (Pandora.IO.Read.Number(&H5F4 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, &H0, False) And &HFF0) \ &H10
        tbAirshipY.Value = (Pandora.IO.Read.Number(&H5F6 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, &H0, False) And &HFF0) \ &H10

        ' Maps four bytes of flags onto the locale checklist.
        Pandora.IO.Read.Bitfield(&H758 + Pandora.IO.Library(Pandora.IO.CurSlot), clbLocales, 4)

        GetBestiary()
    End Sub
    Public Sub SetSRAM()
        Pandora.IO.Write.Number(&H430 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbGil, &H0)
        Pandora.IO.Write.Number(&H438 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbSteps, &H0)

        Pandora.IO.SetTimeInFrames(&H434 + Pandora.IO.Library(Pandora.IO.CurSlot), tbHours, tbMins, tbSecs)

        Pandora.IO.Write.Index(&H5D8 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbMap, &HFFFF)
        ' Reverses the read: tile 5 is written as 5 * 16 + 8 = 88 (&H58). It reads back as 5
        ' because the mask drops the low nibble 8.
        Pandora.IO.Write.Number(&H5E0 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, (tbX.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H5E2 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, (tbY.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H5EC + Pandora.IO.Library(Pandora.IO.CurSlot), 16, (tbShipX.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H5EE + Pandora.IO.Library(Pandora.IO.CurSlot), 16, (tbShipY.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H5F4 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, (tbAirshipX.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H5F6 + Pandora.IO.Library(Pandora.IO.CurSlot), 16, (tbAirshipY.Value * &H10) + &H8, &H0, False)

        Pandora.IO.Write.Bitfield(&H758 + Pandora.IO.Library(Pandora.IO.CurSlot), clbLocales, 4)

        SetBestiary()
    End Sub
    Public Sub GetVBA()
        ' Reads the same fields as GetSRAM, but at fixed offsets with no slot base.
        Pandora.IO.Read.Number(&H2AB4, 24, tbGil, &H0, False)
        Pandora.IO.Read.Number(&H2ABC, 24, tbSteps, &H0, False)
        Pandora.IO.GetTimeFromFrames(&H2AB8, tbHours, tbMins, tbSecs)

        Pandora.IO.Read.Index(&H1F20, cmbMap, &HFFFF)
        Pandora.IO.Read.Index(&H1F30, cmbVehicle, &HFFFF)
        tbX.Value = (Pandora.IO.Read.Number(&H1F28, 16, &H0, False) And &HFF0) \ &H10
        tbY.Value = (Pandora.IO.Read.Number(&H1F2A, 16, &H0, False) And &HFF0) \ &H10
        tbShipX.Value = (Pandora.IO.Read.Number(&H1F34, 16, &H0, False) And &HFF0) \ &H10
        tbShipY.Value = (Pandora.IO.Read.Number(&H1F36, 16, &H0, False) And &HFF0) \ &H10
        tbAirshipX.Value = (Pandora.IO.Read.Number(&H1F3C, 16, &H0, False) And &HFF0) \ &H10
        tbAirshipY.Value = (Pandora.IO.Read.Number(&H1F3E, 16, &H0, False) And &HFF0) \ &H10

        Pandora.IO.Read.Bitfield(&H20A0, clbLocales, 4)

        GetBestiary()
    End Sub
    Public Sub SetVBA()
        Pandora.IO.Write.Number(&H2AB4, 24, tbGil, &H0)
        Pandora.IO.Write.Number(&H2ABC, 24, tbSteps, &H0)
        Pandora.IO.SetTimeInFrames(&H2AB8, tbHours, tbMins, tbSecs)

        Pandora.IO.Write.Index(&H1F20, cmbMap, &HFFFF)
        Pandora.IO.Write.Number(&H1F28, 16, (tbX.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H1F2A, 16, (tbY.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H1F34, 16, (tbShipX.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H1F36, 16, (tbShipY.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H1F3C, 16, (tbAirshipX.Value * &H10) + &H8, &H0, False)
        Pandora.IO.Write.Number(&H1F3E, 16, (tbAirshipY.Value * &H10) + &H8, &H0, False)

        Pandora.IO.Write.Bitfield(&H20A0, clbLocales, 4)

        SetBestiary()
    End Sub

    Public Sub GetBestiary()
        Dim offset As Integer
        If Pandora.IO.SaveType = 0 Then
            ' Slot-relative like gil and steps, which the emulator file holds &H2684 further on
            ' (gil &H430 here, &H2AB4 there), so its counts at &H2AD4 sit at &H450 here.
            offset = &H450 + Pandora.IO.Library(Pandora.IO.CurSlot)
        Else
            offset = &H2AD4
        End If

        For i = 0 To 194
            ' Each entry is a 16-bit word at offset + i * 2, so entry 194 sits at offset + &H184.
            ' Only the low 15 bits count, so &H8005 reads as 5.
            Dim c As Integer = Pandora.IO.Read.Number(offset + (i * 2), 16, &H0, False) And &H7FFF
            dgvBestiary.Rows(i).Cells(1).Value = c
        Next
        ' Refreshes tbBestiary from the selected row, because the grid values changed without
        ' raising a selection event.
        ChangeBeastSelection()
    End Sub
    Public Sub SetBestiary()
        Dim offset As Integer
        If Pandora.IO.SaveType = 0 Then
            ' Must use the same offsets as GetBestiary so each count returns to the entry it was
            ' read from.
            offset = &H450 + Pandora.IO.Library(Pandora.IO.CurSlot)
        Else
            offset = &H2AD4
        End If

        For i = 0 To 194
            ' Writes the whole 16-bit word from the grid cell.
            Pandora.IO.Write.Number(offset + (i * 2), 16, CLng(dgvBestiary.Rows(i).Cells(1).Value), &H0, False)
        Next
    End Sub
    Public Sub ChangeBeastSelection()
        ' Setting the value can raise tbBestiary.ValueChanged, whose handler writes the same
        ' number back into the row and leaves it unchanged.
        tbBestiary.Value = CInt(dgvBestiary.CurrentRow.Cells(1).Value)
    End Sub
    Public Sub ChangeBeastAmt()
        dgvBestiary.CurrentRow.Cells(1).Value = tbBestiary.Value
    End Sub
    Public Sub CompleteBestiary()
        For i = 0 To 194
            ' 999 fits within the 15 bits that GetBestiary reads back.
            dgvBestiary.Rows(i).Cells(1).Value = 999
        Next
    End Sub
    Public Sub EmptyBestiary()
        For i = 0 To 194
            dgvBestiary.Rows(i).Cells(1).Value = 0
        Next
    End Sub

    Private Sub GBA_FF1_Misc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rows and list items must exist before any GetData call, because GetBestiary addresses
        ' rows 0 to 194 by index.
        Init()
    End Sub
    Private Sub dgvBestiary_SelectionChanged(sender As Object, e As EventArgs) Handles dgvBestiary.SelectionChanged
        ChangeBeastSelection()
    End Sub
    Private Sub tbBestiary_ValueChanged(sender As Object, e As EventArgs) Handles tbBestiary.ValueChanged
        ' Keeps the selected row's count in step with the number box, so SetBestiary saves the
        ' edit.
        ChangeBeastAmt()
    End Sub
    Private Sub btnAllBeast_Click(sender As Object, e As EventArgs) Handles btnAllBeast.Click
        CompleteBestiary()
    End Sub
    Private Sub btnNoBeast_Click(sender As Object, e As EventArgs) Handles btnNoBeast.Click
        EmptyBestiary()
    End Sub
End Class
End Namespace
