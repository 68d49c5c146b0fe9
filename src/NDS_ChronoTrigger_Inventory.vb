Namespace Pelnorix
Public Class NDS_ChronoTrigger_Inventory
    
    ''' <summary>
    ''' Runs on form load, before GetData can work. It fills each picker with its name list, then
    ''' pre-creates exactly as many grid rows as the GetData and SetData loops index, so Rows(i)
    ''' exists for every i they touch.
    ''' </summary>
    Public Sub Init(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Pandora.IO.AddItems(NDS_ChronoTrigger.WeaponList, cmbWeapon)
        Pandora.IO.AddItems(NDS_ChronoTrigger.ArmorList, cmbArmor)
        Pandora.IO.AddItems(NDS_ChronoTrigger.HelmList, cmbHelms)
        Pandora.IO.AddItems(NDS_ChronoTrigger.AccessoryList, cmbAccessories)
        Pandora.IO.AddItems(NDS_ChronoTrigger.ConsumableList, cmbConsumable)
        Pandora.IO.AddItems(NDS_ChronoTrigger.KeyItemList, cmbKeyItems)
        ' Each row count must equal its loop's upper bound plus one, for example 111 weapon rows
        ' for i = 0 To 110. With fewer rows, Rows(i) throws during load or save.
        dgvWeapons.Rows.Add(111)
        dgvArmor.Rows.Add(50)
        dgvHelms.Rows.Add(39)
        dgvAccessories.Rows.Add(59)
        dgvConsumables.Rows.Add(43)
        dgvKeyItems.Rows.Add(45)
    End Sub

    ''' <summary>
    ''' Reads six fixed-length tables, one per category, each made of 4-byte records starting at a
    ''' fixed offset. Record i holds the item id at offset + 4i and the amount at offset + 4i + 2,
    ''' and both are read as 8-bit values.
    ''' </summary>
    Public Sub GetData()
        Dim offset As Integer = &H72BB4
        For i As Integer = 0 To 110
            ' For weapon row 3, the id is read at &H72BB4 + 12 = &H72BC0 and the amount at
            ' &H72BC2.
            Dim num As Integer = Pandora.IO.Read.Number(offset + (i * 4), 8, 0, False)
            Dim amt As Integer = Pandora.IO.Read.Number(offset + ((i * 4) + 2), 8, 0, False)
            ' The id is used directly as an index into the name list, so the list needs an entry
            ' for every id stored in the table, or this line throws.
            dgvWeapons.Rows(i).Cells(0).Value = NDS_ChronoTrigger.WeaponList(num)
            dgvWeapons.Rows(i).Cells(1).Value = amt
        Next
        offset = &H72D70
        For i As Integer = 0 To 49
            Dim num As Integer = Pandora.IO.Read.Number(offset + (i * 4), 8, 0, False)
            Dim amt As Integer = Pandora.IO.Read.Number(offset + ((i * 4) + 2), 8, 0, False)
            dgvArmor.Rows(i).Cells(0).Value = NDS_ChronoTrigger.ArmorList(num)
            dgvArmor.Rows(i).Cells(1).Value = amt
        Next
        offset = &H72E38
        For i As Integer = 0 To 38
            Dim num As Integer = Pandora.IO.Read.Number(offset + (i * 4), 8, 0, False)
            Dim amt As Integer = Pandora.IO.Read.Number(offset + ((i * 4) + 2), 8, 0, False)
            dgvHelms.Rows(i).Cells(0).Value = NDS_ChronoTrigger.HelmList(num)
            dgvHelms.Rows(i).Cells(1).Value = amt
        Next
        offset = &H72ED4
        For i As Integer = 0 To 58
            Dim num As Integer = Pandora.IO.Read.Number(offset + (i * 4), 8, 0, False)
            Dim amt As Integer = Pandora.IO.Read.Number(offset + ((i * 4) + 2), 8, 0, False)
            dgvAccessories.Rows(i).Cells(0).Value = NDS_ChronoTrigger.AccessoryList(num)
            dgvAccessories.Rows(i).Cells(1).Value = amt
        Next
        offset = &H72FC0
        For i As Integer = 0 To 42
            Dim num As Integer = Pandora.IO.Read.Number(offset + (i * 4), 8, 0, False)
            Dim amt As Integer = Pandora.IO.Read.Number(offset + ((i * 4) + 2), 8, 0, False)
            dgvConsumables.Rows(i).Cells(0).Value = NDS_ChronoTrigger.ConsumableList(num)
            dgvConsumables.Rows(i).Cells(1).Value = amt
        Next
        offset = &H7306C
        For i As Integer = 0 To 44
            Dim num As Integer = Pandora.IO.Read.Number(offset + (i * 4), 8, 0, False)
            Dim amt As Integer = Pandora.IO.Read.Number(offset + ((i * 4) + 2), 8, 0, False)
            dgvKeyItems.Rows(i).Cells(0).Value = NDS_ChronoTrigger.KeyItemList(num)
            dgvKeyItems.Rows(i).Cells(1).Value = amt
        Next
        ' Once every grid is filled, these calls copy each grid's current row into its picker and
        ' amount control, so the editors show the loaded data rather than earlier values.
        ChangeSelectedAccessory()
        ChangeSelectedArmor()
        ChangeSelectedConsumable()
        ChangeSelectedHelm()
        ChangeSelectedKeyItem()
        ChangeSelectedWeapon()
    End Sub

    ''' <summary>
    ''' Writes the grids back to the same tables GetData reads, using the same offsets, record size
    ''' and row counts. Each record gets the id at its start, a per-category constant one byte
    ''' later, and the amount at +2.
    ''' </summary>
    Public Sub SetData()
        Dim offset As Integer = &H72BB4
        For i As Integer = 0 To 110
            ' The id is recovered from the cell's list text by Pandora.IO.GetID, so the cell
            ' should hold an entry taken from the list for the matching id to be written.
            Dim num As Integer = Pandora.IO.GetID(dgvWeapons.Rows(i).Cells(0).Value, " "c)
            ' CInt turns an empty cell into 0, so a blank amount is written as zero.
            Dim amt As Integer = CInt(dgvWeapons.Rows(i).Cells(1).Value)
            Pandora.IO.Write.Number(offset + (i * 4), 32, num, 0, False)
            ' Each category writes its own fixed value here: 0 for weapons, then &H10, &H20, &H30,
            ' &H40 and &H50 for armor, helms, accessories, consumables and key items.
            Pandora.IO.Write.Number(offset + ((i * 4) + 1), 32, 0&, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 2), 32, amt, 0, False)
        Next
        offset = &H72D70
        For i As Integer = 0 To 49
            Dim num As Integer = Pandora.IO.GetID(dgvArmor.Rows(i).Cells(0).Value, " "c)
            Dim amt As Integer = CInt(dgvArmor.Rows(i).Cells(1).Value)
            Pandora.IO.Write.Number(offset + (i * 4), 32, num, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 1), 32, &H10&, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 2), 32, amt, 0, False)
        Next
        offset = &H72E38
        For i As Integer = 0 To 38
            Dim num As Integer = Pandora.IO.GetID(dgvHelms.Rows(i).Cells(0).Value, " "c)
            Dim amt As Integer = CInt(dgvHelms.Rows(i).Cells(1).Value)
            Pandora.IO.Write.Number(offset + (i * 4), 32, num, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 1), 32, &H20&, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 2), 32, amt, 0, False)
        Next
        offset = &H72ED4
        For i As Integer = 0 To 58
            Dim num As Integer = Pandora.IO.GetID(dgvAccessories.Rows(i).Cells(0).Value, " "c)
            Dim amt As Integer = CInt(dgvAccessories.Rows(i).Cells(1).Value)
            Pandora.IO.Write.Number(offset + (i * 4), 32, num, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 1), 32, &H30&, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 2), 32, amt, 0, False)
        Next
        offset = &H72FC0
        For i As Integer = 0 To 42
            Dim num As Integer = Pandora.IO.GetID(dgvConsumables.Rows(i).Cells(0).Value, " "c)
            Dim amt As Integer = CInt(dgvConsumables.Rows(i).Cells(1).Value)
            Pandora.IO.Write.Number(offset + (i * 4), 32, num, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 1), 32, &H40&, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 2), 32, amt, 0, False)
        Next
        offset = &H7306C
        For i As Integer = 0 To 44
            Dim num As Integer = Pandora.IO.GetID(dgvKeyItems.Rows(i).Cells(0).Value, " "c)
            Dim amt As Integer = CInt(dgvKeyItems.Rows(i).Cells(1).Value)
            Pandora.IO.Write.Number(offset + (i * 4), 32, num, 0, False)
            ' Key item records pass widths of 8 and 16 for the constant and the amount, where the
            ' other categories pass 32.
            Pandora.IO.Write.Number(offset + ((i * 4) + 1), 8, &H50&, 0, False)
            Pandora.IO.Write.Number(offset + ((i * 4) + 2), 16, amt, 0, False)
        Next
    End Sub

    ''' <summary>
    ''' Mirrors the newly selected row into the picker and amount control. The Try swallows any
    ''' exception, for example when the grid has no current row, and leaves both controls unchanged.
    ''' </summary>
    Public Sub ChangeSelectedConsumable() Handles dgvConsumables.SelectionChanged
        Try
            ' Setting SelectedItem raises SelectedIndexChanged, so ChangeConsumable writes the
            ' same item straight back into this row, and the cell keeps its value.
            cmbConsumable.SelectedItem = dgvConsumables.CurrentRow.Cells(0).Value
            tbConsumable.Value = CInt(dgvConsumables.CurrentRow.Cells(1).Value)
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Pushes the picker choice into the highlighted row, so it needs a current row to exist when
    ''' the picker changes.
    ''' </summary>
    Public Sub ChangeConsumable() Handles cmbConsumable.SelectedIndexChanged
        dgvConsumables.CurrentRow.Cells(0).Value = cmbConsumable.SelectedItem
    End Sub

    ''' <summary>
    ''' Keeps the row's amount in step with the amount control whenever its value changes, including
    ''' when ChangeSelectedConsumable sets it.
    ''' </summary>
    Public Sub ChangeConsumableAmt() Handles tbConsumable.ValueChanged
        dgvConsumables.CurrentRow.Cells(1).Value = tbConsumable.Value
    End Sub

    ''' <summary>
    ''' Does the same sync as ChangeSelectedConsumable but without a Try, so any exception here
    ''' reaches the caller, including GetData during loading.
    ''' </summary>
    Public Sub ChangeSelectedWeapon() Handles dgvWeapons.SelectionChanged
        cmbWeapon.SelectedItem = dgvWeapons.CurrentRow.Cells(0).Value
        tbWeapon.Value = CInt(dgvWeapons.CurrentRow.Cells(1).Value)
    End Sub

    ''' <summary>
    ''' Writes the picked weapon into the current row; SetData later turns that text back into an
    ''' id.
    ''' </summary>
    Public Sub ChangeWeapon() Handles cmbWeapon.SelectedIndexChanged
        dgvWeapons.CurrentRow.Cells(0).Value = cmbWeapon.SelectedItem
    End Sub

    Public Sub ChangeWeaponAmt() Handles tbWeapon.ValueChanged
        dgvWeapons.CurrentRow.Cells(1).Value = tbWeapon.Value
    End Sub

    ''' <summary>
    ''' Has no Try, like the weapon version; GetData calls it only after all grids are filled.
    ''' </summary>
    Public Sub ChangeSelectedHelm() Handles dgvHelms.SelectionChanged
        cmbHelms.SelectedItem = dgvHelms.CurrentRow.Cells(0).Value
        tbHelms.Value = CInt(dgvHelms.CurrentRow.Cells(1).Value)
    End Sub

    Public Sub ChangeHelm() Handles cmbHelms.SelectedIndexChanged
        dgvHelms.CurrentRow.Cells(0).Value = cmbHelms.SelectedItem
    End Sub

    Public Sub ChangeHelmAmt() Handles tbHelms.ValueChanged
        dgvHelms.CurrentRow.Cells(1).Value = tbHelms.Value
    End Sub

    ''' <summary>
    ''' Has no Try either, so an exception here stops GetData before the remaining ChangeSelected
    ''' calls that follow it.
    ''' </summary>
    Public Sub ChangeSelectedArmor() Handles dgvArmor.SelectionChanged
        cmbArmor.SelectedItem = dgvArmor.CurrentRow.Cells(0).Value
        tbArmor.Value = CInt(dgvArmor.CurrentRow.Cells(1).Value)
    End Sub

    Public Sub ChangeArmor() Handles cmbArmor.SelectedIndexChanged
        dgvArmor.CurrentRow.Cells(0).Value = cmbArmor.SelectedItem
    End Sub

    Public Sub ChangeArmorAmt() Handles tbArmor.ValueChanged
        dgvArmor.CurrentRow.Cells(1).Value = tbArmor.Value
    End Sub

    ''' <summary>
    ''' Guarded by Try like the consumable version, so a grid without a current row is ignored here.
    ''' </summary>
    Public Sub ChangeSelectedAccessory() Handles dgvAccessories.SelectionChanged
        Try
            cmbAccessories.SelectedItem = dgvAccessories.CurrentRow.Cells(0).Value
            tbAccessories.Value = CInt(dgvAccessories.CurrentRow.Cells(1).Value)
        Catch : End Try
    End Sub

    Public Sub ChangeAccessory() Handles cmbAccessories.SelectedIndexChanged
        dgvAccessories.CurrentRow.Cells(0).Value = cmbAccessories.SelectedItem
    End Sub

    Public Sub ChangeAccessoryAmt() Handles tbAccessories.ValueChanged
        dgvAccessories.CurrentRow.Cells(1).Value = tbAccessories.Value
    End Sub

    ''' <summary>
    ''' Guarded the same way. GetData calls it alongside the other five after every table is read.
    ''' </summary>
    Public Sub ChangeSelectedKeyItem() Handles dgvKeyItems.SelectionChanged
        Try
            cmbKeyItems.SelectedItem = dgvKeyItems.CurrentRow.Cells(0).Value
            tbKeyItems.Value = CInt(dgvKeyItems.CurrentRow.Cells(1).Value)
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Picker and amount edits land in the current key item row, which SetData writes back starting
    ''' at &amp;H7306C.
    ''' </summary>
    Public Sub ChangeKeyItem() Handles cmbKeyItems.SelectedIndexChanged
        dgvKeyItems.CurrentRow.Cells(0).Value = cmbKeyItems.SelectedItem
    End Sub

    Public Sub ChangeKeyItemAmt() Handles tbKeyItems.ValueChanged
        dgvKeyItems.CurrentRow.Cells(1).Value = tbKeyItems.Value
    End Sub

End Class
End Namespace
