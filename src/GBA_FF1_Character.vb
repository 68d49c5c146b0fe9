' A form that edits one character record in the open save data. It loads the record's bytes into
' text boxes, combo boxes, an ailment checklist and an eight-row spell grid, and writes the
' controls back to the same bytes. GetData and SetData first set Pandora.IO.CharMod from CurChar,
' CharSkip and, for save type 0, the slot base. They then hand off to the SRAM or VBA layout, and
' both layouts finish with the spell methods. CharMod must be set before any layout method runs.
' Changing the selected character writes the shown character back before the next one is read.
Namespace Pelnorix
Public Class GBA_FF1_Character
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs once, from Load. It fills every picker from the game tables before any data is read,
    ''' because the Read.Index calls pick entries in these lists. The grid gets its eight rows here,
    ''' and GetMagic and SetMagic need them because they address rows 0 to 7.
    ''' </summary>
    Public Sub Init()
        dgvMagic.Rows.Add(8)
        Pandora.IO.AddItems(GBA_FF1.GBA_FF1_Ailments, clbAilments)
        Pandora.IO.AddItems(GBA_FF1.GBA_FF1_Armor, cmbArmor, cmbGloves, cmbHelm, cmbShield)
        Pandora.IO.AddItems(GBA_FF1.GBA_FF1_Class, cmbClass)
        Pandora.IO.AddItems(GBA_FF1.GBA_FF1_WhiteMagic, cmbMagic1, cmbMagic2, cmbMagic3)
        Pandora.IO.AddItems(GBA_FF1.GBA_FF1_Job_Item, cmbWeapon)
        ' Setting the index raises cmbChar.SelectedIndexChanged, so ChangeCharacter runs at this
        ' point, but it does nothing until Pandora.IO.Loaded is true.
        cmbChar.SelectedIndex = 0
        ' The ailment list uses the context menu owned by the main form rather than one of its
        ' own.
        clbAilments.ContextMenuStrip = My.Forms.Main.cms
    End Sub

    ''' <summary>
    ''' Sets CharMod, the offset of the current character's record, and then fills the controls. For
    ''' save type 0 the offset is measured from the slot start, Library(CurSlot). For any other type
    ''' it is measured from zero, and the larger fixed offsets in GetVBA supply the base. Example:
    ''' with CurChar 2 and type 0, the level byte is at Library(CurSlot) + 2*CharSkip + 87.
    ''' </summary>
    Public Sub GetData()
        If Pandora.IO.SaveType = 0 Then
            Pandora.IO.CharMod = Pandora.IO.Library(Pandora.IO.CurSlot) + (Pandora.IO.CurChar * Pandora.IO.CharSkip)
            GetSRAM()
        Else
            Pandora.IO.CharMod = (Pandora.IO.CurChar * Pandora.IO.CharSkip)
            GetVBA()
        End If
    End Sub
    ''' <summary>
    ''' Works like GetData in reverse. CharMod is recomputed from the same state before writing, so
    ''' each field is written to the byte GetData read it from.
    ''' </summary>
    Public Sub SetData()
        If Pandora.IO.SaveType = 0 Then
            Pandora.IO.CharMod = Pandora.IO.Library(Pandora.IO.CurSlot) + (Pandora.IO.CurChar * Pandora.IO.CharSkip)
            SetSRAM()
        Else
            Pandora.IO.CharMod = (Pandora.IO.CurChar * Pandora.IO.CharSkip)
            SetVBA()
        End If
    End Sub
    ''' <summary>
    ''' Reads fields at fixed offsets past CharMod, from 72 (the name, six characters converted
    ''' through GBA_FF1_NES) to 116 (the last equipment byte). Spells follow at 117. The second
    ''' argument to Number is the width in bits, so Exp covers bytes 88 to 91 and each HP and MP
    ''' value takes two bytes. Bytes 107 and 109 to 111 are not touched.
    ''' </summary>
    Public Sub GetSRAM()
        Pandora.IO.Read.CustomText(72 + Pandora.IO.CharMod, 6, GBA_FF1.GBA_FF1_NES, tbName, 2)
        Pandora.IO.Read.Index(85 + Pandora.IO.CharMod, cmbClass, 65535)
        Pandora.IO.Read.Bitfield(86 + Pandora.IO.CharMod, clbAilments)
        Pandora.IO.Read.Number(87 + Pandora.IO.CharMod, 8, tbLevel, 0)
        Pandora.IO.Read.Number(88 + Pandora.IO.CharMod, 32, tbExp, 0)
        Pandora.IO.Read.Number(92 + Pandora.IO.CharMod, 16, tbCurHP, 0)
        Pandora.IO.Read.Number(94 + Pandora.IO.CharMod, 16, tbMaxHP, 0)
        Pandora.IO.Read.Number(96 + Pandora.IO.CharMod, 16, tbCurMP, 0)
        Pandora.IO.Read.Number(98 + Pandora.IO.CharMod, 16, tbMaxMP, 0)
        Pandora.IO.Read.Number(100 + Pandora.IO.CharMod, 8, tbMagicLevel, 0)
        Pandora.IO.Read.Number(101 + Pandora.IO.CharMod, 8, tbStr, 0)
        Pandora.IO.Read.Number(102 + Pandora.IO.CharMod, 8, tbAgi, 0)
        ' Stamina sits at 104 and Intelligence at 103. The calls are not in address order, and
        ' SetSRAM and both VBA methods use the same pairing.
        Pandora.IO.Read.Number(104 + Pandora.IO.CharMod, 8, tbStam, 0)
        Pandora.IO.Read.Number(103 + Pandora.IO.CharMod, 8, tbInt, 0)
        Pandora.IO.Read.Number(105 + Pandora.IO.CharMod, 8, tbLuck, 0)
        Pandora.IO.Read.Number(106 + Pandora.IO.CharMod, 8, tbAcc, 0)
        Pandora.IO.Read.Number(108 + Pandora.IO.CharMod, 8, tbEva, 0)
        ' Weapon and shield are read with a table and an extra 8 argument, unlike the other
        ' equipment. The writes in SetSRAM use the plain 65535 form for all five items, so a
        ' change here must be matched there.
        Pandora.IO.Read.Index(112 + Pandora.IO.CharMod, cmbWeapon, GBA_FF1.GBA_FF1_Job_Item, 8)
        Pandora.IO.Read.Index(113 + Pandora.IO.CharMod, cmbShield, GBA_FF1.GBA_FF1_Armor, 8)
        Pandora.IO.Read.Index(114 + Pandora.IO.CharMod, cmbHelm, 65535)
        Pandora.IO.Read.Index(115 + Pandora.IO.CharMod, cmbArmor, 65535)
        Pandora.IO.Read.Index(116 + Pandora.IO.CharMod, cmbGloves, 65535)

        ' Spells are read last, starting at the byte right after the gloves.
        GetMagic()
    End Sub
    ''' <summary>
    ''' Writes back every field GetSRAM reads, at the same offsets and widths. CharMod must already
    ''' point at the record being saved. ChangeCharacter relies on this by calling this method
    ''' before it changes CurChar.
    ''' </summary>
    Public Sub SetSRAM()
        Pandora.IO.Write.CustomText(72 + Pandora.IO.CharMod, 6, GBA_FF1.GBA_FF1_NES, tbName, 2)
        Pandora.IO.Write.Index(85 + Pandora.IO.CharMod, cmbClass, 65535)
        Pandora.IO.Write.Bitfield(86 + Pandora.IO.CharMod, clbAilments)
        Pandora.IO.Write.Number(87 + Pandora.IO.CharMod, 8, tbLevel, 0)
        Pandora.IO.Write.Number(88 + Pandora.IO.CharMod, 32, tbExp, 0)
        Pandora.IO.Write.Number(92 + Pandora.IO.CharMod, 16, tbCurHP, 0)
        Pandora.IO.Write.Number(94 + Pandora.IO.CharMod, 16, tbMaxHP, 0)
        Pandora.IO.Write.Number(96 + Pandora.IO.CharMod, 16, tbCurMP, 0)
        Pandora.IO.Write.Number(98 + Pandora.IO.CharMod, 16, tbMaxMP, 0)
        Pandora.IO.Write.Number(100 + Pandora.IO.CharMod, 8, tbMagicLevel, 0)
        Pandora.IO.Write.Number(101 + Pandora.IO.CharMod, 8, tbStr, 0)
        Pandora.IO.Write.Number(102 + Pandora.IO.CharMod, 8, tbAgi, 0)
        Pandora.IO.Write.Number(104 + Pandora.IO.CharMod, 8, tbStam, 0)
        Pandora.IO.Write.Number(103 + Pandora.IO.CharMod, 8, tbInt, 0)
        Pandora.IO.Write.Number(105 + Pandora.IO.CharMod, 8, tbLuck, 0)
        Pandora.IO.Write.Number(106 + Pandora.IO.CharMod, 8, tbAcc, 0)
        Pandora.IO.Write.Number(108 + Pandora.IO.CharMod, 8, tbEva, 0)
        Pandora.IO.Write.Index(112 + Pandora.IO.CharMod, cmbWeapon, 65535)
        Pandora.IO.Write.Index(113 + Pandora.IO.CharMod, cmbShield, 65535)
        Pandora.IO.Write.Index(114 + Pandora.IO.CharMod, cmbHelm, 65535)
        Pandora.IO.Write.Index(115 + Pandora.IO.CharMod, cmbArmor, 65535)
        Pandora.IO.Write.Index(116 + Pandora.IO.CharMod, cmbGloves, 65535)

        SetMagic()
    End Sub
    ''' <summary>
    ''' Uses the same field layout as GetSRAM, moved up by 9860 bytes (9932 - 72). CharMod carries
    ''' no slot base for this save type, so the fixed offset alone places the record.
    ''' </summary>
    Public Sub GetVBA()
        Pandora.IO.Read.CustomText(9932 + Pandora.IO.CharMod, 6, GBA_FF1.GBA_FF1_NES, tbName, 2)
        Pandora.IO.Read.Index(9945 + Pandora.IO.CharMod, cmbClass, 65535)
        Pandora.IO.Read.Bitfield(9946 + Pandora.IO.CharMod, clbAilments)
        Pandora.IO.Read.Number(9947 + Pandora.IO.CharMod, 8, tbLevel, 0)
        Pandora.IO.Read.Number(9948 + Pandora.IO.CharMod, 32, tbExp, 0)
        Pandora.IO.Read.Number(9952 + Pandora.IO.CharMod, 16, tbCurHP, 0)
        Pandora.IO.Read.Number(9954 + Pandora.IO.CharMod, 16, tbMaxHP, 0)
        Pandora.IO.Read.Number(9956 + Pandora.IO.CharMod, 16, tbCurMP, 0)
        Pandora.IO.Read.Number(9958 + Pandora.IO.CharMod, 16, tbMaxMP, 0)
        Pandora.IO.Read.Number(9960 + Pandora.IO.CharMod, 8, tbMagicLevel, 0)
        Pandora.IO.Read.Number(9961 + Pandora.IO.CharMod, 8, tbStr, 0)
        Pandora.IO.Read.Number(9962 + Pandora.IO.CharMod, 8, tbAgi, 0)
        Pandora.IO.Read.Number(9964 + Pandora.IO.CharMod, 8, tbStam, 0)
        Pandora.IO.Read.Number(9963 + Pandora.IO.CharMod, 8, tbInt, 0)
        Pandora.IO.Read.Number(9965 + Pandora.IO.CharMod, 8, tbLuck, 0)
        Pandora.IO.Read.Number(9966 + Pandora.IO.CharMod, 8, tbAcc, 0)
        Pandora.IO.Read.Number(9968 + Pandora.IO.CharMod, 8, tbEva, 0)

        Pandora.IO.Read.Index(9972 + Pandora.IO.CharMod, cmbWeapon, GBA_FF1.GBA_FF1_Job_Item, 8)
        Pandora.IO.Read.Index(9973 + Pandora.IO.CharMod, cmbShield, GBA_FF1.GBA_FF1_Armor, 8)
        Pandora.IO.Read.Index(9974 + Pandora.IO.CharMod, cmbHelm, 65535)
        Pandora.IO.Read.Index(9975 + Pandora.IO.CharMod, cmbArmor, 65535)
        Pandora.IO.Read.Index(9976 + Pandora.IO.CharMod, cmbGloves, 65535)

        GetMagic()
    End Sub
    ''' <summary>
    ''' Writes the VBA layout. Each offset must stay exactly 9860 above its SetSRAM counterpart so
    ''' that a field means the same thing in both layouts.
    ''' </summary>
    Public Sub SetVBA()
        Pandora.IO.Write.CustomText(9932 + Pandora.IO.CharMod, 6, GBA_FF1.GBA_FF1_NES, tbName, 2)
        Pandora.IO.Write.Index(9945 + Pandora.IO.CharMod, cmbClass, 65535)
        Pandora.IO.Write.Bitfield(9946 + Pandora.IO.CharMod, clbAilments)
        Pandora.IO.Write.Number(9947 + Pandora.IO.CharMod, 8, tbLevel, 0)
        Pandora.IO.Write.Number(9948 + Pandora.IO.CharMod, 32, tbExp, 0)
        Pandora.IO.Write.Number(9952 + Pandora.IO.CharMod, 16, tbCurHP, 0)
        Pandora.IO.Write.Number(9954 + Pandora.IO.CharMod, 16, tbMaxHP, 0)
        Pandora.IO.Write.Number(9956 + Pandora.IO.CharMod, 16, tbCurMP, 0)
        Pandora.IO.Write.Number(9958 + Pandora.IO.CharMod, 16, tbMaxMP, 0)
        Pandora.IO.Write.Number(9960 + Pandora.IO.CharMod, 8, tbMagicLevel, 0)
        Pandora.IO.Write.Number(9961 + Pandora.IO.CharMod, 8, tbStr, 0)
        Pandora.IO.Write.Number(9962 + Pandora.IO.CharMod, 8, tbAgi, 0)
        Pandora.IO.Write.Number(9964 + Pandora.IO.CharMod, 8, tbStam, 0)
        Pandora.IO.Write.Number(9963 + Pandora.IO.CharMod, 8, tbInt, 0)
        Pandora.IO.Write.Number(9965 + Pandora.IO.CharMod, 8, tbLuck, 0)
        Pandora.IO.Write.Number(9966 + Pandora.IO.CharMod, 8, tbAcc, 0)
        Pandora.IO.Write.Number(9968 + Pandora.IO.CharMod, 8, tbEva, 0)
        Pandora.IO.Write.Index(9972 + Pandora.IO.CharMod, cmbWeapon, 65535)
        Pandora.IO.Write.Index(9973 + Pandora.IO.CharMod, cmbShield, 65535)
        Pandora.IO.Write.Index(9974 + Pandora.IO.CharMod, cmbHelm, 65535)
        Pandora.IO.Write.Index(9975 + Pandora.IO.CharMod, cmbArmor, 65535)
        Pandora.IO.Write.Index(9976 + Pandora.IO.CharMod, cmbGloves, 65535)
        SetMagic()
    End Sub
    ''' <summary>
    ''' Reads 24 consecutive spell bytes and turns each into its GBA_FF1_WhiteMagic entry, placing
    ''' three per row across the eight grid rows. The start is 117 or 9977 past CharMod, which is 45
    ''' bytes after the name field in both layouts.
    ''' </summary>
    Public Sub GetMagic()
        Dim index As Integer
        If Pandora.IO.SaveType = 0 Then
            index = 117 + Pandora.IO.CharMod
        Else
            index = 9977 + Pandora.IO.CharMod
        End If
        Dim x As Integer = 0
        Dim i As Integer = 1
        Dim y As Integer = 0
        Dim z As Integer
        Do
            ' i runs from 1 to 24, so the byte at index + (i - 1) is the i-th spell. Column x and
            ' row y advance so that i = 4 lands in row 1, column 0, and i = 24 lands in row 7,
            ' column 2.
            z = Pandora.IO.Read.Number(index + (i - 1), 8)
            dgvMagic.Rows(y).Cells(x).Value = GBA_FF1.GBA_FF1_WhiteMagic(z)
            x = x + 1
            ' After every third spell, the row moves down and the column goes back to 0.
            If (i Mod 3 = 0) AndAlso (i > 0) Then
                y = y + 1
                x = 0
            End If
            i = i + 1
        Loop Until i = 25
        ' Brings the three spell combo boxes in line with whichever grid row is current once the
        ' grid has been refilled.
        ChangeMagicSelection()
    End Sub
    ''' <summary>
    ''' Walks the grid in the same row-by-row order as GetMagic and writes one byte per cell, using
    ''' the value Pandora.IO.GetID returns for the cell's contents. Both loops must keep the same
    ''' start offsets and order.
    ''' </summary>
    Public Sub SetMagic()
        Dim index As Integer
        If Pandora.IO.SaveType = 0 Then
            index = 117 + Pandora.IO.CharMod
        Else
            index = 9977 + Pandora.IO.CharMod
        End If
        Dim x As Integer = 0
        Dim i As Integer = 1
        Dim y As Integer = 0
        Dim z As Integer
        Do
            z = Pandora.IO.GetID(dgvMagic.Rows(y).Cells(x).Value)
            Pandora.IO.Write.Number(index + (i - 1), 8, z)
            x = x + 1
            If (i Mod 3 = 0) AndAlso (i > 0) Then
                y = y + 1
                x = 0
            End If
            i = i + 1
        Loop Until i = 25
    End Sub
    ''' <summary>
    ''' Copies the first combo's choice into column 0 of the current grid row. ChangeMagic2 and
    ''' ChangeMagic3 do the same for columns 1 and 2. A spell reaches the save only when SetMagic
    ''' later reads the grid.
    ''' </summary>
    Public Sub ChangeMagic1()
        dgvMagic.CurrentRow.Cells(0).Value = cmbMagic1.SelectedItem
    End Sub
    Public Sub ChangeMagic2()
        dgvMagic.CurrentRow.Cells(1).Value = cmbMagic2.SelectedItem
    End Sub
    Public Sub ChangeMagic3()
        dgvMagic.CurrentRow.Cells(2).Value = cmbMagic3.SelectedItem
    End Sub
    ''' <summary>
    ''' Shows the current row's three spells in the combo boxes, and exits when the grid has no
    ''' current row. Each assignment raises that combo's SelectedIndexChanged, which writes the same
    ''' item back into its cell.
    ''' </summary>
    Public Sub ChangeMagicSelection()
        If dgvMagic.CurrentRow Is Nothing Then Exit Sub
        cmbMagic1.SelectedItem = dgvMagic.CurrentRow.Cells(0).Value
        cmbMagic2.SelectedItem = dgvMagic.CurrentRow.Cells(1).Value
        cmbMagic3.SelectedItem = dgvMagic.CurrentRow.Cells(2).Value
    End Sub

    ''' <summary>
    ''' Saves the character on screen and then loads the newly chosen one. The order matters:
    ''' SetSRAM or SetVBA runs first, while CharMod still points at the old character, and only then
    ''' is CurChar updated so GetData can recompute CharMod for the new one. Nothing happens before
    ''' a save is loaded, and save types other than 0 and 1 are ignored here.
    ''' </summary>
    Public Sub ChangeCharacter()
        If Pandora.IO.Loaded Then
            Select Case Pandora.IO.SaveType
                Case 0
                    SetSRAM()
                    Pandora.IO.CurChar = cmbChar.SelectedIndex
                    GetData()
                Case 1
                    SetVBA()
                    Pandora.IO.CurChar = cmbChar.SelectedIndex
                    GetData()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Fills the pickers when the form loads.
    ''' </summary>
    Private Sub GBA_FF1_Character_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Init()
    End Sub

    Private Sub cmbMagic3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMagic3.SelectedIndexChanged
        ChangeMagic3()
    End Sub

    Private Sub cmbMagic2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMagic2.SelectedIndexChanged
        ChangeMagic2()
    End Sub

    Private Sub cmbMagic1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMagic1.SelectedIndexChanged
        ChangeMagic1()
    End Sub

    ''' <summary>
    ''' Moving to another grid row refreshes the combo boxes from that row.
    ''' </summary>
    Private Sub dgvMagic_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvMagic.SelectionChanged
        ChangeMagicSelection()
    End Sub

    ''' <summary>
    ''' Changing the character selector writes back the current character and loads the chosen one
    ''' through ChangeCharacter.
    ''' </summary>
    Private Sub cmbChar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChar.SelectedIndexChanged
        ChangeCharacter()
    End Sub
End Class
End Namespace
