Imports Pandora

Namespace Pelnorix
''' <summary>
''' Windows Forms editor page for a save's general data: play time, gil, party slots, location, a
''' 32-entry map cache and a 24-slot magic list per category. Grid edits are held in the grids and
''' only reach the save when the Set methods run.
''' </summary>
Public Class GBA_FF4_Misc
    ' The magic category the grid shows, which SetMagic writes back.
    Private ShownCat As Integer

    Sub GetSRAM()
        'Basic
        IO.Read.Number(37 + IO.Library(IO.CurSlot), 8, tbHours, 0, False)
        IO.Read.Number(36 + IO.Library(IO.CurSlot), 8, tbMins, 0, False)

        IO.Read.Number(2028 + IO.Library(IO.CurSlot), 32, tbGil, 0, False)
        IO.Read.Number(2021 + IO.Library(IO.CurSlot), 8, tbMapCacheSize, 0, False)

        'Party Info
        IO.Read.Index(38 + IO.Library(IO.CurSlot), cmbParty1, &HFFFF)
        IO.Read.Index(39 + IO.Library(IO.CurSlot), cmbParty2, &HFFFF)
        IO.Read.Index(40 + IO.Library(IO.CurSlot), cmbParty3, &HFFFF)
        IO.Read.Index(41 + IO.Library(IO.CurSlot), cmbParty4, &HFFFF)
        IO.Read.Index(42 + IO.Library(IO.CurSlot), cmbParty5, &HFFFF)

        'Location
        IO.Read.Index(2012 + IO.Library(IO.CurSlot), cmbMap, &HFFFF)
        IO.Read.Index(2014 + IO.Library(IO.CurSlot), cmbVehicle, &HFFFF)
        IO.Read.Number(2016 + IO.Library(IO.CurSlot), 8, tbPosX, 0, False)
        IO.Read.Number(2017 + IO.Library(IO.CurSlot), 8, tbPosY, 0, False)
        IO.Read.Number(2020 + IO.Library(IO.CurSlot), 8, tbFacing, 0, False)

        ' These two run last, so they fill the grids from the same source as the fields above.
        GetMapCache()
        GetMagic()
    End Sub

    Sub SetSRAM()

    End Sub

    Private Sub GBA_FF4_Misc_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        'Party Member Dropdowns
        Dim TempArr() As String = GBA_FF4.CharacterList

        ' The same character list fills all five party dropdowns.
        IO.AddItems(TempArr, cmbParty1, cmbParty2, cmbParty3, cmbParty4, cmbParty5)

        'Map info
        Dim TempDic As Dictionary(Of Integer, String) = GBA_FF4.Map
        IO.AddItems(TempDic, cmbMap, cmbMapCache)
        ' The rows must exist before ChangeMapCacheSelection and GetMapCache index them by number.
        ' There are 32 map cache rows and 24 magic rows.
        dgvMapCache.Rows.Add(32)
        ChangeMapCacheSelection()

        'Category info
        dgvMagic.Rows.Add(24)
        ' This raises ChangeCategory. During load it does nothing unless IO.Loaded is already
        ' true.
        cmbCat.SelectedIndex = 0

        'Magic info
        TempDic = GBA_FF4.ActiveMagic
        IO.AddItems(TempDic, cmbMagic)
        TempArr = GBA_FF4.VehicleList
        IO.AddItems(TempArr, cmbVehicle)

        'Empty Magic List
        RemoveAllMagic()
    End Sub

    Sub GetVBA()
        'Basic
        IO.Read.Number(&H69E5, 8, tbHours, 0, False)
        IO.Read.Number(&H69E4, 8, tbMins, 0, False)

        IO.Read.Number(&H72BC, 32, tbGil, 0, False)
        IO.Read.Number(&H71B5, 8, tbMapCacheSize, 0, False)
        'Party Info
        IO.Read.Index(&H69E6, cmbParty1, &HFFFF)
        IO.Read.Index(&H69E7, cmbParty2, &HFFFF)
        IO.Read.Index(&H69E8, cmbParty3, &HFFFF)
        IO.Read.Index(&H69E9, cmbParty4, &HFFFF)
        IO.Read.Index(&H69EA, cmbParty5, &HFFFF)
        'Location
        IO.Read.Index(&H719C, cmbMap, &HFFFF)
        IO.Read.Index(&H719E, cmbVehicle, &HFFFF)
        IO.Read.Number(&H71A0, 8, tbPosX, 0, False)
        IO.Read.Number(&H71A1, 8, tbPosY, 0, False)
        IO.Read.Number(&H71B4, 8, tbFacing, 0, False)

        GetMapCache()
        GetMagic()
    End Sub

    Sub SetVBA()
        'Basic
        IO.Write.Number(&H69E5, 8, tbHours, 0)
        IO.Write.Number(&H69E4, 8, tbMins, 0)

        IO.Write.Number(&H72BC, 32, tbGil, 0)
        'Party Info
        IO.Write.Index(&H69E6, cmbParty1, &HFFFF)
        IO.Write.Index(&H69E7, cmbParty2, &HFFFF)
        IO.Write.Index(&H69E8, cmbParty3, &HFFFF)
        IO.Write.Index(&H69E9, cmbParty4, &HFFFF)
        IO.Write.Index(&H69EA, cmbParty5, &HFFFF)
        'Location
        IO.Write.Index(&H719C, cmbMap, &HFFFF)
        IO.Write.Number(&H71A0, 8, tbPosX, 0)
        IO.Write.Number(&H71A1, 8, tbPosY, 0)
        IO.Write.Number(&H71B4, 8, tbFacing, 0)
        ' The map cache size is written here, although GetVBA reads it earlier, alongside gil.
        IO.Write.Number(&H71B5, 8, tbMapCacheSize, 0)

        SetMapCache()
        SetMagic()
    End Sub

    ''' <summary>
    ''' Reads the 24 one-byte magic IDs of the selected category from &amp;H6DC4 + category * 24 +
    ''' row. For example, category 2 and row 5 read &amp;H6DF9. Each ID is shown as its ActiveMagic
    ''' entry.
    ''' </summary>
    Sub GetMagic()
        'Get All Commands
        Dim startoffset As Integer = &H6DC4
        Dim tempvalue As Integer
        ' Records which category the grid now holds, so that SetMagic writes back to that same
        ' block.
        ShownCat = cmbCat.SelectedIndex
        For i = 0 To 23
            tempvalue = IO.Read.Number(startoffset + i + cmbCat.SelectedIndex * 24, 8, 0, False)
            dgvMagic.Rows(i).Cells(0).Value = GBA_FF4.ActiveMagic(tempvalue)
        Next
        ChangeMagicSelection()
    End Sub

    Sub SetMagic()
        'Set All Commands
        Dim startoffset As Integer = &H6DC4
        Dim tempid As Integer
        For i = 0 To 23
            ' Recovers the numeric ID from the cell's display text, using a space as the
            ' separator.
            tempid = IO.GetID(dgvMagic.Rows(i).Cells(0).Value, " "c)
            IO.Write.Number(startoffset + i + ShownCat * 24, 8, tempid, 0, False)
        Next
    End Sub

    ''' <summary>
    ''' The map cache is 32 records of 8 bytes each, starting at &amp;H71B8. Each record holds a
    ''' 16-bit map ID at +0, an X byte at +2 and a Y byte at +3. For example, record 3 starts at
    ''' &amp;H71D0 and its X byte is at &amp;H71D2.
    ''' </summary>
    Sub GetMapCache()
        Dim startoffset As Integer = &H71B8
        Dim tempbyte0 As Integer
        Dim tempbyte2 As Integer
        Dim tempbyte3 As Integer

        For i = 0 To 31
            tempbyte0 = IO.Read.Number(startoffset + i * 8, 16, 0, False)
            tempbyte2 = IO.Read.Number(startoffset + i * 8 + 2, 8, 0, False)
            tempbyte3 = IO.Read.Number(startoffset + i * 8 + 3, 8, 0, False)
            With dgvMapCache.Rows(i)
                ' The body runs at most once because of Exit For, so each row is set once from the
                ' bytes read above.
                For Each line In GBA_FF4.Map
                    .Cells(0).Value = GBA_FF4.Map(tempbyte0)
                    .Cells(1).Value = tempbyte2
                    .Cells(2).Value = tempbyte3
                    Exit For
                Next
            End With
        Next

        ChangeMapCacheSelection()
    End Sub

    Sub SetMapCache()
        Dim startoffset As Integer = &H71B8
        For i = 0 To 31
            IO.Write.Number(startoffset + i * 8, 16, IO.GetID(dgvMapCache.Rows(i).Cells(0).Value, " "c), 0, False)
            IO.Write.Number(startoffset + i * 8 + 2, 8, dgvMapCache.Rows(i).Cells(1).Value, 0, False)
            IO.Write.Number(startoffset + i * 8 + 3, 8, dgvMapCache.Rows(i).Cells(2).Value, 0, False)
        Next
    End Sub

    Sub ChangeCategory() Handles cmbCat.SelectedIndexChanged
        If IO.Loaded Then
            ' The order matters. SetMagic saves the grid to the old category, using ShownCat,
            ' before GetMagic loads the new one. Reversed, edits would be lost or written to the
            ' wrong category.
            SetMagic()
            GetMagic()
        End If
    End Sub

    Sub ChangeMagic() Handles cmbMagic.SelectedIndexChanged
        ' Writes to whichever magic cell is current, so a click in the grid picks the slot to
        ' change.
        dgvMagic.CurrentCell.Value = cmbMagic.SelectedItem
    End Sub

    Sub ChangeMagicSelection() Handles dgvMagic.Click
        cmbMagic.SelectedItem = dgvMagic.CurrentRow.Cells(0).Value
    End Sub

    Sub ChangeMap() Handles cmbMapCache.SelectedIndexChanged
        dgvMapCache.CurrentRow.Cells(0).Value = cmbMapCache.SelectedItem
    End Sub

    Sub ChangeX() Handles tbMapCacheX.ValueChanged
        dgvMapCache.CurrentRow.Cells(1).Value = tbMapCacheX.Value
    End Sub

    Sub ChangeY() Handles tbMapCacheY.ValueChanged
        dgvMapCache.CurrentRow.Cells(2).Value = tbMapCacheY.Value
    End Sub

    Sub ChangeMapCacheSize() Handles tbMapCacheSize.ValueChanged

    End Sub

    Sub ChangeMapCacheSelection() Handles dgvMapCache.SelectionChanged
        ' Guards against events that fire while no row is current, such as during setup.
        If dgvMapCache.CurrentRow Is Nothing Then Return
        ' Setting these controls raises ChangeMap, ChangeX and ChangeY, which write the same
        ' values back to the current row.
        cmbMapCache.SelectedItem = dgvMapCache.CurrentRow.Cells(0).Value
        tbMapCacheX.Value = dgvMapCache.CurrentRow.Cells(1).Value
        tbMapCacheY.Value = dgvMapCache.CurrentRow.Cells(2).Value
    End Sub
    'Autofill Commands
    Sub GetAllBlackMagic() Handles btnBlack.Click
        RemoveAllMagic()

        ' IDs 25 to 48 fill rows 0 to 23.
        For i = 25 To 48
            dgvMagic.Rows(i - 25).Cells(0).Value = GBA_FF4.ActiveMagic(i)
        Next
    End Sub

    Sub GetAllSummonMagic() Handles btnSummon.Click
        RemoveAllMagic()

        ' Only 15 IDs, 49 to 63, are placed, in rows 0 to 14. Rows 15 to 23 keep entry 0 from
        ' RemoveAllMagic.
        For i = 49 To 63
            dgvMagic.Rows(i - 49).Cells(0).Value = GBA_FF4.ActiveMagic(i)
        Next
    End Sub

    Sub GetAllWhiteMagic() Handles btnWhite.Click
        RemoveAllMagic()

        ' IDs 1 to 24 fill rows 0 to 23.
        For i = 1 To 24
            dgvMagic.Rows(i - 1).Cells(0).Value = GBA_FF4.ActiveMagic(i)
        Next
    End Sub

    Sub RemoveAllMagic() Handles btnEmpty.Click
        For i = 0 To dgvMagic.RowCount - 1
            ' Entry 0 of ActiveMagic serves as the empty slot value.
            dgvMagic.Rows(i).Cells(0).Value = GBA_FF4.ActiveMagic(0)
        Next
    End Sub
End Class
End Namespace
