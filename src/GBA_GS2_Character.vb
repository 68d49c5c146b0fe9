' Edits one character record inside a loaded save buffer through a form with stat boxes, a class
' combo, four djinn checklists and grids for 15 inventory slots and 32 psynergy slots. Every
' address is a fixed displacement added to CharMod. GetData and SetData compute CharMod from the
' outside values SaveType, CurSlot, CurChar and CharSkip, then call GetVBA or SetVBA. GetVBA fills
' the controls and then the grids, and SetVBA packs them back. The editor controls mirror the
' selected grid row in both directions.
Imports Pelnorix
Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_GS2_Character
    ''' <summary>
    ''' Creates exactly the 15 and 32 rows that the item and psynergy loops index by position; those
    ''' loops assume the rows already exist.
    ''' </summary>
    Sub CharacterLoad() Handles Me.Load

        AddItems(ClassList, cmbClass)
        AddItems(ItemList, cmbInv)
        AddItems(PsyList, cmbPsy)

        dgvInv.Rows.Add(15)
        dgvPsy.Rows.Add(32)

    End Sub
    ''' <summary>
    ''' CharMod must be set before GetVBA, since every read adds it. With SaveType 0 the characters
    ''' follow Library(CurSlot); otherwise they start at zero. Either way they are CharSkip bytes
    ''' apart, so character 2 starts 2 * CharSkip further in.
    ''' </summary>
    Sub GetData()
        If SaveType = 0 Then
            CharMod = Library(CurSlot) + CurChar * CharSkip

            GetVBA()
        Else
            CharMod = CurChar * CharSkip

            GetVBA()
        End If
    End Sub
    ''' <summary>
    ''' Uses the same address rule as GetData, so writes land on the record that was read as long as
    ''' CurSlot and CurChar have not changed.
    ''' </summary>
    Sub SetData()
        If SaveType = 0 Then
            CharMod = Library(CurSlot) + CurChar * CharSkip

            SetVBA()
        Else
            CharMod = CurChar * CharSkip

            SetVBA()
        End If
    End Sub
    Sub GetVBA()
        ' The second argument is the field width in bits, so level and luck take one byte, most
        ' stats two and experience four.
        Read.AsciiText(1312 + CharMod, 14, tbName, 1, False)
        Read.Number(1327 + CharMod, 8, tbLevel, 0, False)
        Read.Number(1328 + CharMod, 16, tbBaseHP, 0, False)
        Read.Number(1330 + CharMod, 16, tbBasePP, 0, False)
        Read.Number(1336 + CharMod, 16, tbBaseAtk, 0, False)
        Read.Number(1338 + CharMod, 16, tbBaseDef, 0, False)
        Read.Number(1340 + CharMod, 16, tbBaseAgi, 0, False)
        Read.Number(1342 + CharMod, 8, tbBaseLuck, 0, False)
        Read.Number(1348 + CharMod, 16, tbBaseEarthPower, 0, False)
        Read.Number(1350 + CharMod, 16, tbBaseEarthResist, 0, False)
        Read.Number(1352 + CharMod, 16, tbBaseFirePower, 0, False)
        Read.Number(1354 + CharMod, 16, tbBaseFireResist, 0, False)
        Read.Number(1356 + CharMod, 16, tbBaseWindPower, 0, False)
        Read.Number(1358 + CharMod, 16, tbBaseWindResist, 0, False)
        Read.Number(1360 + CharMod, 16, tbBaseWaterPower, 0, False)
        Read.Number(1362 + CharMod, 16, tbBaseWaterResist, 0, False)
        Read.Number(1364 + CharMod, 16, tbMaxHP, 0, False)
        Read.Number(1366 + CharMod, 16, tbMaxPP, 0, False)
        Read.Number(1368 + CharMod, 16, tbCurHP, 0, False)
        Read.Number(1370 + CharMod, 16, tbCurPP, 0, False)
        Read.Number(1372 + CharMod, 16, tbCurAtk, 0, False)
        Read.Number(1374 + CharMod, 16, tbCurDef, 0, False)
        Read.Number(1376 + CharMod, 16, tbCurAgi, 0, False)
        Read.Number(1378 + CharMod, 8, tbCurLuck, 0, False)
        Read.Number(1384 + CharMod, 16, tbCurEarthPower, 0, False)
        Read.Number(1386 + CharMod, 16, tbCurEarthResist, 0, False)
        Read.Number(1388 + CharMod, 16, tbCurFirePower, 0, False)
        Read.Number(1390 + CharMod, 16, tbCurFireResist, 0, False)
        Read.Number(1392 + CharMod, 16, tbCurWindPower, 0, False)
        Read.Number(1394 + CharMod, 16, tbCurWindResist, 0, False)
        Read.Number(1396 + CharMod, 16, tbCurWaterPower, 0, False)
        Read.Number(1398 + CharMod, 16, tbCurWaterResist, 0, False)
        Read.Number(1604 + CharMod, 32, tbExp, 0, False)

        Read.Index(1609 + CharMod, cmbClass, 65535)

        ' Each element's djinn are a 4-byte bitfield loaded into its checklist.
        Read.Bitfield(1560 + CharMod, clbVenus, 0)
        Read.Bitfield(1564 + CharMod, clbMercury, 0)
        Read.Bitfield(1568 + CharMod, clbMars, 0)
        Read.Bitfield(1572 + CharMod, clbJupiter, 0)

        ' The grids are filled last, and each fill ends by syncing its editor controls to the
        ' current row.
        GetItems()
        GetPsynergy()
    End Sub
    Sub SetVBA()
        ' Only the name, level, base stats, experience, class, djinn, items and psynergy are
        ' written; the maximum and current values read at 1364 to 1398 are not written here.
        Write.AsciiText(1312 + CharMod, 14, tbName, 1, 0)
        Write.Number(1327 + CharMod, 8, tbLevel, 0)
        Write.Number(1328 + CharMod, 16, tbBaseHP, 0)
        Write.Number(1330 + CharMod, 16, tbBasePP, 0)
        Write.Number(1336 + CharMod, 16, tbBaseAtk, 0)
        Write.Number(1338 + CharMod, 16, tbBaseDef, 0)
        Write.Number(1340 + CharMod, 16, tbBaseAgi, 0)
        Write.Number(1342 + CharMod, 8, tbBaseLuck, 0)
        Write.Number(1348 + CharMod, 16, tbBaseEarthPower, 0)
        Write.Number(1350 + CharMod, 16, tbBaseEarthResist, 0)
        Write.Number(1352 + CharMod, 16, tbBaseFirePower, 0)
        Write.Number(1354 + CharMod, 16, tbBaseFireResist, 0)
        Write.Number(1356 + CharMod, 16, tbBaseWindPower, 0)
        Write.Number(1358 + CharMod, 16, tbBaseWindResist, 0)
        Write.Number(1360 + CharMod, 16, tbBaseWaterPower, 0)
        Write.Number(1362 + CharMod, 16, tbBaseWaterResist, 0)
        Write.Number(1604 + CharMod, 32, tbExp, 0)

        Write.Index(1609 + CharMod, cmbClass, 65535)

        SetDjinn()
        SetItems()
        SetPsynergy()
    End Sub
    Sub SetDjinn()
        Dim offset As Integer = 0

        ' With SaveType 0 every djinn address below is 16 bytes further than the one GetVBA reads.
        If SaveType = 0 Then offset = 16

        Write.Bitfield(1560 + CharMod + offset, clbVenus, 0)
        Write.Bitfield(1564 + CharMod + offset, clbMercury, 0)
        Write.Bitfield(1568 + CharMod + offset, clbMars, 0)
        Write.Bitfield(1572 + CharMod + offset, clbJupiter, 0)

        ' The same four checklists are written again into the next 16 bytes, so both groups hold
        ' identical bits.
        Write.Bitfield(1576 + CharMod + offset, clbVenus, 0)
        Write.Bitfield(1580 + CharMod + offset, clbMercury, 0)
        Write.Bitfield(1584 + CharMod + offset, clbMars, 0)
        Write.Bitfield(1588 + CharMod + offset, clbJupiter, 0)

        ' The per-element counts are one byte each, taken from the number of checked djinn, and
        ' are likewise written twice.
        Write.Number(1592 + CharMod + offset, 8, clbVenus.CheckedItems.Count, 0, False)
        Write.Number(1593 + CharMod + offset, 8, clbMercury.CheckedItems.Count, 0, False)
        Write.Number(1594 + CharMod + offset, 8, clbMars.CheckedItems.Count, 0, False)
        Write.Number(1595 + CharMod + offset, 8, clbJupiter.CheckedItems.Count, 0, False)

        Write.Number(1596 + CharMod + offset, 8, clbVenus.CheckedItems.Count, 0, False)
        Write.Number(1597 + CharMod + offset, 8, clbMercury.CheckedItems.Count, 0, False)
        Write.Number(1598 + CharMod + offset, 8, clbMars.CheckedItems.Count, 0, False)
        Write.Number(1599 + CharMod + offset, 8, clbJupiter.CheckedItems.Count, 0, False)
    End Sub
    Sub GetItems()
        Dim i As Integer
        Dim j As Integer = 1528 + CharMod
        Dim v As Integer
        Dim k As Integer
        Dim b As Integer
        Dim q As Boolean
        Dim p As Integer

        ' Each slot is a 16-bit word, 2 bytes apart. Bits 0-8 hold the item id, bit 9 holds the
        ' equipped flag and bits 11-15 hold the quantity minus one; bit 10 is ignored. For
        ' example, 4611 gives id 3, the flag set, and quantity (4611 >> 11) + 1 = 3.
        For i = 0 To 14
            k = i * 2
            v = Read.Number(j + k, 16, 0, False)
            b = v And 511
            q = Read.Bitflag(v, 9)
            p = (v >> 11) + 1

            ' Clearing the cell first keeps a slot with an unmatched id from showing the previous
            ' character's item.
            dgvInv.Rows(i).Cells(0).Value = Nothing
            dgvInv.Rows(i).Cells(1).Value = p
            dgvInv.Rows(i).Cells(2).Value = q

            For Each itm As String In ItemList

                ' If no list entry has id b, the row's item cell is left empty.
                If GetID(itm, " "c) = b Then
                    dgvInv.Rows(i).Cells(0).Value = itm
                    dgvInv.Rows(i).Cells(1).Value = p
                    dgvInv.Rows(i).Cells(2).Value = q
                    Exit For
                End If
            Next
        Next

        SelectedItemChanged()
    End Sub
    Sub SetItems()
        Dim i As Integer
        Dim j As Integer = 1528 + CharMod
        Dim r As Integer
        Dim b As Integer
        Dim p As Integer
        Dim k As Integer
        Dim w As Integer

        ' Does the reverse of GetItems. VB subtracts before shifting, so quantity 3, equipped and
        ' id 3 pack to 3 Or 4096 Or 512 = 4611. Bit 10 is always written as 0.
        For i = 0 To 14
            k = i * 2
            w = 0

            With dgvInv.Rows(i)
                b = GetID(.Cells(0).Value, " "c)
                p = CInt(.Cells(1).Value) - 1 << 11

                ' CBool accepts both the Boolean stored by GetItems and the CheckState stored by
                ' the equip handler.
                If CBool(.Cells(2).Value) Then w = 512
            End With

            r = b Or p Or w

            Write.Number(j + k, 16, r, 0, False)
        Next
    End Sub
    Sub GetPsynergy()
        Dim i As Integer
        Dim j As Integer = 1400 + CharMod

        ' Slots are 4 bytes apart, but only the first 16-bit word is used. Bits 0-9 give the id
        ' (0-1023), bit 14 fills the item-bound column and bit 15 fills the class-bound column.
        For i = 0 To 31
            Dim k As Integer = i * 4
            Dim t As Integer
            Dim d As Integer
            Dim b As Boolean
            Dim q As Boolean

            t = Read.Number(j + k, 16, 0, False)
            d = t And 1023
            b = Read.Bitflag(t, 14)
            q = Read.Bitflag(t, 15)

            For Each Psy As String In PsyList

                ' Unlike GetItems, nothing is cleared beforehand, so a row whose id matches no
                ' entry keeps its earlier contents.
                If GetID(Psy, " "c) = d Then
                    dgvPsy.Rows(i).Cells(0).Value = Psy
                    dgvPsy.Rows(i).Cells(1).Value = b
                    dgvPsy.Rows(i).Cells(2).Value = q
                    Exit For
                End If
            Next
        Next

        SelectedPsyChanged()
    End Sub
    Sub SetPsynergy()
        Dim i As Integer
        Dim j As Integer = 1400 + CharMod
        Dim k As Integer
        Dim d As Integer
        Dim b As Boolean
        Dim q As Boolean

        For i = 0 To 31
            k = i * 4
            d = GetID(dgvPsy.Rows(i).Cells(0).Value, " "c)
            ' EditedFormattedValue picks up a checkbox that was toggled but not yet committed.
            b = dgvPsy.Rows(i).Cells(1).EditedFormattedValue
            q = dgvPsy.Rows(i).Cells(2).EditedFormattedValue

            ' The id is written as a whole 16-bit word, which zeroes bits 10-15. The two flag
            ' writes must come after it, or they would be overwritten.
            Write.Number(1400 + CharMod + k, 16, d, 0, False)
            Write.Bitflag(1400 + CharMod + k, 14, b, False)
            Write.Bitflag(1400 + CharMod + k, 15, q, False)
        Next
    End Sub
    ''' <summary>
    ''' This handler and the five below copy one editor value into the current row of its grid; the
    ''' SelectionChanged handlers copy in the other direction.
    ''' </summary>
    Sub ChangeItemQuantity() Handles tbAmt.ValueChanged
        dgvInv.CurrentRow.Cells(1).Value = tbAmt.Value
    End Sub
    Sub ChangeItemEquipStatus() Handles cbEquipped.CheckedChanged
        dgvInv.CurrentRow.Cells(2).Value = cbEquipped.CheckState
    End Sub
    Sub ChangeItem() Handles cmbInv.SelectedIndexChanged
        dgvInv.CurrentRow.Cells(0).Value = cmbInv.SelectedItem.ToString
    End Sub
    Sub SelectedItemChanged() Handles dgvInv.SelectionChanged
        ' Setting the editors raises their change handlers, which write the same values back into
        ' the row. Any failure, such as no current row or a cell that cannot convert, silently
        ' ends the sync.
        Try
            cmbInv.SelectedItem = dgvInv.CurrentRow.Cells(0).Value
            tbAmt.Value = dgvInv.CurrentRow.Cells(1).Value
            cbEquipped.Checked = dgvInv.CurrentRow.Cells(2).Value
        Catch
        End Try
    End Sub
    Sub ChangePsy() Handles cmbPsy.SelectedIndexChanged
        dgvPsy.CurrentRow.Cells(0).Value = cmbPsy.SelectedItem.ToString
    End Sub
    Sub ChangePsyItemBoundStatus() Handles cbItemBound.CheckedChanged
        dgvPsy.CurrentRow.Cells(1).Value = cbItemBound.CheckState
    End Sub
    Sub ChangePsyClassBasedStatus() Handles cbClassBound.CheckedChanged
        dgvPsy.CurrentRow.Cells(2).Value = cbClassBound.CheckState
    End Sub
    Sub SelectedPsyChanged() Handles dgvPsy.SelectionChanged
        ' Works the same way as SelectedItemChanged for the psynergy grid, and also ignores
        ' failures.
        Try
            cmbPsy.SelectedItem = dgvPsy.CurrentRow.Cells(0).Value
            cbItemBound.Checked = dgvPsy.CurrentRow.Cells(1).Value
            cbClassBound.Checked = dgvPsy.CurrentRow.Cells(2).Value
        Catch ex As Exception

        End Try
    End Sub
    Sub ChangeCharacter() Handles cmbChar.SelectedIndexChanged
        ' Nothing happens until Loaded is True.
        If Loaded = True Then
            Select Case SaveType
                Case 0 'PAC
                    CurChar = cmbChar.SelectedIndex
                    GetData()

                Case 1 'VBA
                    ' SetVBA runs while CharMod still points at the outgoing character, so its
                    ' edits are stored before CurChar changes and GetData recomputes CharMod. With
                    ' SaveType 0, edits are not written when the character is switched.
                    SetVBA()
                    CurChar = cmbChar.SelectedIndex
                    GetData()
            End Select
        End If
    End Sub
End Class
End Namespace
