Namespace Pelnorix
Public Class GBA_FF2_Character

    Sub New()
        InitializeComponent()
    End Sub

    '=====================
    '= Form Display Data =
    '=====================
    Private Sub GBA_FF2_Character_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Pandora.IO.AddItems(GBA_FF2.rpgGBACharModel, cmbModel)
        Pandora.IO.AddItems(GBA_FF2.rpgGBACharRow, cmbRow)
        Pandora.IO.AddItems(GBA_FF2.GBA_FF2_Items, cmbRHand, cmbLHand, cmbHead, cmbBody, cmbHands)
        Pandora.IO.AddItems(GBA_FF2.rpgGBACharMagic, cmbSpell)
        ' Sixteen rows must exist before GetMagic runs, because it indexes rows 0 to 15 directly.
        dgvSpell.Rows.Add(16)
        With dgvSkill.Rows
            .Add("Action")
            .Add("Catch")
            .Add("Morph")
            .Add("Spare Change")
            .Add("Stasis")
            .Add("Pray")
            .Add("Wish")
            .Add("Sing")
        End With
        ' Setting this fires ChangeCharacter, so all item lists above have to be filled first,
        ' since GetVBA selects by index in them.
        cmbChar.SelectedIndex = 0
    End Sub

    '==============================================
    '= Subs to Get Values from VBA and place them =
    '==============================================
    Sub GetVBA()
        ' Only the low four bits of this byte pick the model.
        cmbModel.SelectedIndex = (Pandora.IO.Read.Number(7984 + Pandora.IO.CharMod, 8, 0, False) And 15)
        ' Bit 6 of the same byte selects the second row option.
        If (Pandora.IO.Read.Bitflag(7984 + Pandora.IO.CharMod, 8, 6, Nothing, False)) Then
            cmbRow.SelectedIndex = 1
        Else
            cmbRow.SelectedIndex = 0
        End If
        Pandora.IO.Read.CustomText(7986 + Pandora.IO.CharMod, 9, GBA_FF2.charAddRPG, tbName, 2)
        Pandora.IO.Read.Number(8002 + Pandora.IO.CharMod, 16, tbCurHP, 0, False)
        Pandora.IO.Read.Number(8004 + Pandora.IO.CharMod, 16, tbMaxHP, 0, False)
        Pandora.IO.Read.Number(8006 + Pandora.IO.CharMod, 16, tbCurMP, 0, False)
        Pandora.IO.Read.Number(8008 + Pandora.IO.CharMod, 16, tbMaxMP, 0, False)
        Pandora.IO.Read.Number(8010 + Pandora.IO.CharMod, 8, tbStr, 0, False)
        Pandora.IO.Read.Number(8011 + Pandora.IO.CharMod, 8, tbAgi, 0, False)
        Pandora.IO.Read.Number(8012 + Pandora.IO.CharMod, 8, tbStam, 0, False)
        Pandora.IO.Read.Number(8013 + Pandora.IO.CharMod, 8, tbInt, 0, False)
        Pandora.IO.Read.Number(8014 + Pandora.IO.CharMod, 8, tbSpirit, 0, False)
        Pandora.IO.Read.Number(8015 + Pandora.IO.CharMod, 8, tbMagic, 0, False)
        Pandora.IO.Read.Number(8018 + Pandora.IO.CharMod, 8, tbAtk, 0, False)
        Pandora.IO.Read.Number(8016 + Pandora.IO.CharMod, 8, tbMinAcc, 0, False)
        Pandora.IO.Read.Number(8017 + Pandora.IO.CharMod, 8, tbMaxAcc, 0, False)
        Pandora.IO.Read.Number(8036 + Pandora.IO.CharMod, 8, tbMinEva, 0, False)
        Pandora.IO.Read.Number(8037 + Pandora.IO.CharMod, 8, tbMaxEva, 0, False)
        Pandora.IO.Read.Number(8038 + Pandora.IO.CharMod, 8, tbMinMDef, 0, False)
        Pandora.IO.Read.Number(8039 + Pandora.IO.CharMod, 8, tbMaxMDef, 0, False)
        Pandora.IO.Read.Index(8019 + Pandora.IO.CharMod, cmbRHand, &HFFFF)
        Pandora.IO.Read.Index(8020 + Pandora.IO.CharMod, cmbLHand, &HFFFF)
        Pandora.IO.Read.Index(8021 + Pandora.IO.CharMod, cmbHead, &HFFFF)
        Pandora.IO.Read.Index(8022 + Pandora.IO.CharMod, cmbBody, &HFFFF)
        Pandora.IO.Read.Index(8023 + Pandora.IO.CharMod, cmbHands, &HFFFF)
        GetMagic()
        GetSkills()
    End Sub

    '=============================================
    '= Subs to Set Values to VBA and place them  =
    '=============================================
    Sub SetVBA()
        ' The model's four bits and the row's bit 6 go back into their byte; its other bits stay.
        Dim kept As Integer = Pandora.IO.Read.Number(7984 + Pandora.IO.CharMod, 8, 0, False) And &HB0
        Pandora.IO.Write.Number(7984 + Pandora.IO.CharMod, 8, kept Or cmbModel.SelectedIndex Or If(cmbRow.SelectedIndex = 1, &H40, 0), 0, False)
        Pandora.IO.Write.CustomText(7986 + Pandora.IO.CharMod, 9, GBA_FF2.charAddRPG, tbName, 2, 0)
        Pandora.IO.Write.Number(8002 + Pandora.IO.CharMod, 16, tbCurHP, 0)
        Pandora.IO.Write.Number(8004 + Pandora.IO.CharMod, 16, tbMaxHP, 0)
        Pandora.IO.Write.Number(8006 + Pandora.IO.CharMod, 16, tbCurMP, 0)
        Pandora.IO.Write.Number(8008 + Pandora.IO.CharMod, 16, tbMaxMP, 0)
        Pandora.IO.Write.Number(8010 + Pandora.IO.CharMod, 8, tbStr, 0)
        Pandora.IO.Write.Number(8011 + Pandora.IO.CharMod, 8, tbAgi, 0)
        Pandora.IO.Write.Number(8012 + Pandora.IO.CharMod, 8, tbStam, 0)
        Pandora.IO.Write.Number(8013 + Pandora.IO.CharMod, 8, tbInt, 0)
        Pandora.IO.Write.Number(8014 + Pandora.IO.CharMod, 8, tbSpirit, 0)
        Pandora.IO.Write.Number(8015 + Pandora.IO.CharMod, 8, tbMagic, 0)
        Pandora.IO.Write.Number(8018 + Pandora.IO.CharMod, 8, tbAtk, 0)
        Pandora.IO.Write.Number(8016 + Pandora.IO.CharMod, 8, tbMinAcc, 0)
        Pandora.IO.Write.Number(8017 + Pandora.IO.CharMod, 8, tbMaxAcc, 0)
        Pandora.IO.Write.Number(8036 + Pandora.IO.CharMod, 8, tbMinEva, 0)
        Pandora.IO.Write.Number(8037 + Pandora.IO.CharMod, 8, tbMaxEva, 0)
        Pandora.IO.Write.Number(8038 + Pandora.IO.CharMod, 8, tbMinMDef, 0)
        Pandora.IO.Write.Number(8039 + Pandora.IO.CharMod, 8, tbMaxMDef, 0)
        Pandora.IO.Write.Index(8019 + Pandora.IO.CharMod, cmbRHand, &HFFFF)
        Pandora.IO.Write.Index(8020 + Pandora.IO.CharMod, cmbLHand, &HFFFF)
        Pandora.IO.Write.Index(8021 + Pandora.IO.CharMod, cmbHead, &HFFFF)
        Pandora.IO.Write.Index(8022 + Pandora.IO.CharMod, cmbBody, &HFFFF)
        Pandora.IO.Write.Index(8023 + Pandora.IO.CharMod, cmbHands, &HFFFF)
        SetMagic()
        SetSkills()
    End Sub

    '======================================
    '= Subs to Get/Set Magic & Characters =
    '======================================
    Sub GetMagic()
        Dim start As Integer
        ' When SaveType is 0, the spell table is read from offset 0 instead of from the character
        ' block.
        If (Pandora.IO.SaveType = 0) Then
            start = 0
        Else
            start = 8042 + Pandora.IO.CharMod
        End If
        For i As Integer = 0 To 15
            Dim spellval As Integer = Pandora.IO.Read.Number(start + i, 8, 0, False)
            ' Each spell has a byte pair starting 32 bytes past the table. For spell 3 the ID is
            ' at start+3 and the pair is at start+38 and start+39.
            Dim spellmgc As Integer = Pandora.IO.Read.Number(start + i * 2 + 32, 8, 0, False)
            Dim spellexp As Integer = Pandora.IO.Read.Number(start + i * 2 + 33, 8, 0, False)
            dgvSpell.Rows(i).Cells(0).Value = GBA_FF2.rpgGBACharMagic(spellval)
            ' The byte at +32 goes to cell 2 and the byte at +33 to cell 1. SetMagic and the
            ' editor handlers use the same mapping, so all of them must change together.
            dgvSpell.Rows(i).Cells(2).Value = spellmgc
            dgvSpell.Rows(i).Cells(1).Value = spellexp
        Next i
        ChangeSpellSelection()
    End Sub

    Sub SetMagic()
        Dim start As Integer
        If (Pandora.IO.SaveType = 0) Then
            start = 0
        Else
            start = 8042 + Pandora.IO.CharMod
        End If
        For i As Integer = 0 To 15
            ' The spell ID is taken from the cell text, using a space as the separator.
            Dim spellval As Integer = Pandora.IO.GetID(dgvSpell.Rows(i).Cells(0).Value, " "c)
            Dim spellmgc As Integer = CInt(dgvSpell.Rows(i).Cells(2).Value)
            Dim spellexp As Integer = CInt(dgvSpell.Rows(i).Cells(1).Value)
            Pandora.IO.Write.Number(start + i, 8, spellval, 0, False)
            Pandora.IO.Write.Number(start + i * 2 + 32, 8, spellmgc, 0, False)
            Pandora.IO.Write.Number(start + i * 2 + 33, 8, spellexp, 0, False)
        Next
    End Sub

    Sub GetSkills()
        Dim start As Integer
        If (Pandora.IO.SaveType = 0) Then
            start = 0
        Else
            start = 8058 + Pandora.IO.CharMod
        End If
        For i As Integer = 0 To 7
            ' The skill table holds eight byte pairs, one per row added in Load. The first byte of
            ' a pair goes to cell 2 and the second to cell 1.
            Dim skillmag As Integer = Pandora.IO.Read.Number(start + i * 2, 8, 0, False)
            Dim skillexp As Integer = Pandora.IO.Read.Number(start + i * 2 + 1, 8, 0, False)
            dgvSkill.Rows(i).Cells(2).Value = skillmag
            dgvSkill.Rows(i).Cells(1).Value = skillexp
        Next
        ChangeSkillSelection()
    End Sub

    Sub SetSkills()
        Dim start As Integer = 8058 + Pandora.IO.CharMod
        For i As Integer = 0 To 7
            Pandora.IO.Write.Number(start + i * 2, 8, CInt(dgvSkill.Rows(i).Cells(2).Value), 0, False)
            Pandora.IO.Write.Number(start + i * 2 + 1, 8, CInt(dgvSkill.Rows(i).Cells(1).Value), 0, False)
        Next
    End Sub

    '=========================================
    '= Subs to handle the Magic and Refresh  =
    '=========================================
    Sub ChangeSpell() Handles cmbSpell.SelectedIndexChanged
        dgvSpell.CurrentRow.Cells(0).Value = cmbSpell.SelectedItem
    End Sub

    Sub ChangeSpellLevel() Handles tbSpellLevel.ValueChanged
        dgvSpell.CurrentRow.Cells(1).Value = tbSpellLevel.Value
    End Sub

    Sub ChangeSpellExp() Handles tbSpellExp.ValueChanged
        dgvSpell.CurrentRow.Cells(2).Value = tbSpellExp.Value
    End Sub

    Sub ChangeSpellSelection() Handles dgvSpell.SelectionChanged
        ' Filling the editors fires their change handlers, which write the same values back into
        ' this row, so values are left unchanged.
        cmbSpell.SelectedItem = dgvSpell.CurrentRow.Cells(0).Value
        tbSpellLevel.Value = CInt(dgvSpell.CurrentRow.Cells(1).Value)
        tbSpellExp.Value = CInt(dgvSpell.CurrentRow.Cells(2).Value)
    End Sub

    Sub ChangeSkillLevel() Handles tbSkillLevel.ValueChanged
        dgvSkill.CurrentRow.Cells(1).Value = tbSkillLevel.Value
    End Sub

    Sub ChangeSkillExp() Handles tbSkillExp.ValueChanged
        dgvSkill.CurrentRow.Cells(2).Value = tbSkillExp.Value
    End Sub

    Sub ChangeSkillSelection() Handles dgvSkill.SelectionChanged
        ' Skills have no name editor, so only the two numeric cells are pushed to the editors.
        tbSkillLevel.Value = CInt(dgvSkill.CurrentRow.Cells(1).Value)
        tbSkillExp.Value = CInt(dgvSkill.CurrentRow.Cells(2).Value)
    End Sub

    '=========================================
    '= Subs to handle Changing of Characters =
    '=========================================
    Sub ChangeCharacter() Handles cmbChar.SelectedIndexChanged
        If Pandora.IO.Loaded Then
            Select Case Pandora.IO.SaveType
                Case 1 '-- .vba savestate
                    ' Edits are written back before CharMod moves, so they land in the block of
                    ' the character being left; swapping these two steps would write them into the
                    ' newly chosen character.
                    SetVBA()
                    Pandora.IO.CurChar = cmbChar.SelectedIndex
                    ' The first four entries sit CharSkip apart from offset zero, and the rest
                    ' start at 1780. For example, index 5 gives 1780 + 1 * CharSkip and index 2
                    ' gives 2 * CharSkip.
                    If (cmbChar.SelectedIndex > 3) Then
                        Pandora.IO.CharMod = 1780 + (Pandora.IO.CurChar - 4) * Pandora.IO.CharSkip
                    Else
                        Pandora.IO.CharMod = Pandora.IO.CurChar * Pandora.IO.CharSkip
                    End If
                    GetVBA()
            End Select
        End If
    End Sub

End Class
End Namespace
