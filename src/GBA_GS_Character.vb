' Edits one party member of a save image: on load it fills the class, item and psynergy pickers
' and sizes the two grids. GetData and SetData compute the shared offset CharMod from SaveType,
' CurChar, CharSkip and, for SaveType 0, Library(CurSlot), then call a reader or writer for that
' save layout. The two layouts keep the same field order, and every SRAM offset is &H10 higher
' than its VBA counterpart. Readers fill text boxes, the class combo, the djinn checklists and the
' two grids, and writers read those controls back. Grid rows are edited through a picker panel
' that mirrors the current row, and switching characters writes the old one before reading the
' new.
Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_GS_Character
#Region " Constructors "
    Public Sub New()
        Me.InitializeComponent()
    End Sub
#End Region

#Region " Load function "
    Public Sub CharacterLoad() Handles MyBase.Load
        'Load in items
        Dim classList() As String = GBA_GS.Classes
        AddItems(classList, Me.cmbClass)
        Dim itemList() As String = GBA_GS.Items
        AddItems(itemList, Me.cmbInv)
        Dim psyList() As String = GBA_GS.Psy
        AddItems(psyList, Me.cmbPsy)
        ' The row counts must match the loops below: GetItems and SetItems index rows 0 to 14, and
        ' GetPsynergy and SetPsynergy index rows 0 to 31, so fewer rows would make Rows(i) throw
        ' an out-of-range exception.
        dgvInv.Rows.Add(15)
        Me.dgvPsy.Rows.Add(32)
    End Sub
#End Region

#Region " Get/Set Data "
    ''' <summary>
    ''' SRAM saves (SaveType 0) put each character at Library(CurSlot) plus CurChar * CharSkip, and
    ''' any other SaveType uses CurChar * CharSkip alone. Example: CurChar 2 on a slot whose Library
    ''' value is L gives L + 2 * CharSkip.
    ''' </summary>
    Public Sub GetData()
        If SaveType = 0 Then 'SRAM only
            CharMod = Library(CurSlot) + (CurChar * CharSkip)
            GetSRAM()
        Else
            CharMod = CurChar * CharSkip
            GetVBA()
        End If
    End Sub
    ''' <summary>
    ''' CharMod must be set before any writer runs, because SetSRAM, SetVBA and the djinn, item and
    ''' psynergy writers all add CharMod but never compute it.
    ''' </summary>
    Public Sub SetData()
        If SaveType = 0 Then 'SRAM Only
            CharMod = Library(CurSlot) + (CurChar * CharSkip)
            SetSRAM()
        Else
            CharMod = CurChar * CharSkip
            SetVBA()
        End If
    End Sub
#End Region

#Region " Get "
    ''' <summary>
    ''' Reads each field at its SRAM offset plus the CharMod set by GetData. The second argument is
    ''' the width in bits (8, 16 or 32), and the name is read with a length of 14.
    ''' </summary>
    Public Sub GetSRAM()
        'Get some character information, Etc
        Read.AsciiText(&H510 + CharMod, 14, Me.tbName, 1, False)
        Read.Number(&H51F + CharMod, 8, Me.tbLevel, 0, False)
        Read.Number(&H520 + CharMod, 16, Me.tbBaseHP, 0, False)
        Read.Number(&H522 + CharMod, 16, Me.tbBasePP, 0, False)
        Read.Number(&H528 + CharMod, 16, Me.tbBaseAtk, 0, False)
        Read.Number(&H52A + CharMod, 16, Me.tbBaseDef, 0, False)
        Read.Number(&H52C + CharMod, 16, Me.tbBaseAgi, 0, False)
        Read.Number(&H52E + CharMod, 8, Me.tbBaseLuck, 0, False)
        Read.Number(&H534 + CharMod, 16, Me.tbBaseEarthPower, 0, False)
        Read.Number(&H536 + CharMod, 16, Me.tbBaseEarthResist, 0, False)
        Read.Number(&H538 + CharMod, 16, Me.tbBaseFirePower, 0, False)
        Read.Number(&H53A + CharMod, 16, Me.tbBaseFireResist, 0, False)
        Read.Number(&H53C + CharMod, 16, Me.tbBaseWindPower, 0, False)
        Read.Number(&H53E + CharMod, 16, Me.tbBaseWindResist, 0, False)
        Read.Number(&H540 + CharMod, 16, Me.tbBaseWaterPower, 0, False)
        Read.Number(&H542 + CharMod, 16, Me.tbBaseWaterResist, 0, False)
        Read.Number(&H544 + CharMod, 16, Me.tbMaxHP, 0, False)
        Read.Number(&H546 + CharMod, 16, Me.tbMaxPP, 0, False)
        Read.Number(&H548 + CharMod, 16, Me.tbCurHP, 0, False)
        Read.Number(&H54A + CharMod, 16, Me.tbCurPP, 0, False)
        Read.Number(&H54C + CharMod, 16, Me.tbCurAtk, 0, False)
        Read.Number(&H54E + CharMod, 16, Me.tbCurDef, 0, False)
        Read.Number(&H550 + CharMod, 16, Me.tbCurAgi, 0, False)
        Read.Number(&H552 + CharMod, 8, Me.tbCurLuck, 0, False)
        Read.Number(&H558 + CharMod, 16, Me.tbCurEarthPower, 0, False)
        Read.Number(&H55A + CharMod, 16, Me.tbCurEarthResist, 0, False)
        Read.Number(&H55C + CharMod, 16, Me.tbCurFirePower, 0, False)
        Read.Number(&H55E + CharMod, 16, Me.tbCurFireResist, 0, False)
        Read.Number(&H560 + CharMod, 16, Me.tbCurWindPower, 0, False)
        Read.Number(&H562 + CharMod, 16, Me.tbCurWindResist, 0, False)
        Read.Number(&H564 + CharMod, 16, Me.tbCurWaterPower, 0, False)
        Read.Number(&H566 + CharMod, 16, Me.tbCurWaterResist, 0, False)
        Read.Number(&H634 + CharMod, 32, Me.tbExp, 0, False)
        Read.Index(&H639 + CharMod, Me.cmbClass, &HFFFF)
        ' Djinn are read only from this set of four bitfields; SetDjinn writes the same lists here
        ' and again to a second set &H10 higher.
        Read.Bitfield(&H608 + CharMod, Me.clbVenus, 0)
        Read.Bitfield(&H60C + CharMod, Me.clbMercury, 0)
        Read.Bitfield(&H610 + CharMod, Me.clbMars, 0)
        Read.Bitfield(&H614 + CharMod, Me.clbJupiter, 0)
        Me.GetItems()
        Me.GetPsynergy()
    End Sub
    ''' <summary>
    ''' Same fields and widths as GetSRAM, with each offset &amp;H10 lower, and CharMod here has no
    ''' Library(CurSlot) term.
    ''' </summary>
    Public Sub GetVBA()
        'Get some character information, Etc
        Read.AsciiText(&H500 + CharMod, 14, Me.tbName, 1, False)
        Read.Number(&H50F + CharMod, 8, Me.tbLevel, 0, False)
        Read.Number(&H510 + CharMod, 16, Me.tbBaseHP, 0, False)
        Read.Number(&H512 + CharMod, 16, Me.tbBasePP, 0, False)
        Read.Number(&H518 + CharMod, 16, Me.tbBaseAtk, 0, False)
        Read.Number(&H51A + CharMod, 16, Me.tbBaseDef, 0, False)
        Read.Number(&H51C + CharMod, 16, Me.tbBaseAgi, 0, False)
        Read.Number(&H51E + CharMod, 8, Me.tbBaseLuck, 0, False)
        Read.Number(&H524 + CharMod, 16, Me.tbBaseEarthPower, 0, False)
        Read.Number(&H526 + CharMod, 16, Me.tbBaseEarthResist, 0, False)
        Read.Number(&H528 + CharMod, 16, Me.tbBaseFirePower, 0, False)
        Read.Number(&H52A + CharMod, 16, Me.tbBaseFireResist, 0, False)
        Read.Number(&H52C + CharMod, 16, Me.tbBaseWindPower, 0, False)
        Read.Number(&H52E + CharMod, 16, Me.tbBaseWindResist, 0, False)
        Read.Number(&H530 + CharMod, 16, Me.tbBaseWaterPower, 0, False)
        Read.Number(&H532 + CharMod, 16, Me.tbBaseWaterResist, 0, False)
        Read.Number(&H534 + CharMod, 16, Me.tbMaxHP, 0, False)
        Read.Number(&H536 + CharMod, 16, Me.tbMaxPP, 0, False)
        Read.Number(&H538 + CharMod, 16, Me.tbCurHP, 0, False)
        Read.Number(&H53A + CharMod, 16, Me.tbCurPP, 0, False)
        Read.Number(&H53C + CharMod, 16, Me.tbCurAtk, 0, False)
        Read.Number(&H53E + CharMod, 16, Me.tbCurDef, 0, False)
        Read.Number(&H540 + CharMod, 16, Me.tbCurAgi, 0, False)
        Read.Number(&H542 + CharMod, 8, Me.tbCurLuck, 0, False)
        Read.Number(&H548 + CharMod, 16, Me.tbCurEarthPower, 0, False)
        Read.Number(&H54A + CharMod, 16, Me.tbCurEarthResist, 0, False)
        Read.Number(&H54C + CharMod, 16, Me.tbCurFirePower, 0, False)
        Read.Number(&H54E + CharMod, 16, Me.tbCurFireResist, 0, False)
        Read.Number(&H550 + CharMod, 16, Me.tbCurWindPower, 0, False)
        Read.Number(&H552 + CharMod, 16, Me.tbCurWindResist, 0, False)
        Read.Number(&H554 + CharMod, 16, Me.tbCurWaterPower, 0, False)
        Read.Number(&H556 + CharMod, 16, Me.tbCurWaterResist, 0, False)
        Read.Number(&H624 + CharMod, 32, Me.tbExp, 0, False)
        Read.Index(&H629 + CharMod, Me.cmbClass, &HFFFF)
        Read.Bitfield(&H5F8 + CharMod, Me.clbVenus, 0)
        Read.Bitfield(&H5FC + CharMod, Me.clbMercury, 0)
        Read.Bitfield(&H600 + CharMod, Me.clbMars, 0)
        Read.Bitfield(&H604 + CharMod, Me.clbJupiter, 0)
        Me.GetItems()
        Me.GetPsynergy()
    End Sub
#End Region

#Region " Set "
    ''' <summary>
    ''' Writes the name, level, base stats, experience, class, djinn, items and psynergy. The max
    ''' and current stat boxes that GetSRAM fills have no matching write here.
    ''' </summary>
    Public Sub SetSRAM()
        'Set some character information, Etc
        Write.AsciiText(&H510 + CharMod, 14, Me.tbName, 1, 0)
        Write.Number(&H51F + CharMod, 8, Me.tbLevel, 0)
        Write.Number(&H520 + CharMod, 16, Me.tbBaseHP, 0)
        Write.Number(&H522 + CharMod, 16, Me.tbBasePP, 0)
        Write.Number(&H528 + CharMod, 16, Me.tbBaseAtk, 0)
        Write.Number(&H52A + CharMod, 16, Me.tbBaseDef, 0)
        Write.Number(&H52C + CharMod, 16, Me.tbBaseAgi, 0)
        Write.Number(&H52E + CharMod, 8, Me.tbBaseLuck, 0)
        Write.Number(&H534 + CharMod, 16, Me.tbBaseEarthPower, 0)
        Write.Number(&H536 + CharMod, 16, Me.tbBaseEarthResist, 0)
        Write.Number(&H538 + CharMod, 16, Me.tbBaseFirePower, 0)
        Write.Number(&H53A + CharMod, 16, Me.tbBaseFireResist, 0)
        Write.Number(&H53C + CharMod, 16, Me.tbBaseWindPower, 0)
        Write.Number(&H53E + CharMod, 16, Me.tbBaseWindResist, 0)
        Write.Number(&H540 + CharMod, 16, Me.tbBaseWaterPower, 0)
        Write.Number(&H542 + CharMod, 16, Me.tbBaseWaterResist, 0)
        Write.Number(&H634 + CharMod, 32, Me.tbExp, 0)
        Write.Index(&H639 + CharMod, Me.cmbClass, &HFFFF)
        Me.SetDjinn()
        Me.SetItems()
        Me.SetPsynergy()
    End Sub
    ''' <summary>
    ''' Mirrors SetSRAM at the VBA offsets and writes the same subset of fields.
    ''' </summary>
    Public Sub SetVBA()
        'Set some character information, Etc
        Write.AsciiText(&H500 + CharMod, 14, Me.tbName, 1, 0)
        Write.Number(&H50F + CharMod, 8, Me.tbLevel, 0)
        Write.Number(&H510 + CharMod, 16, Me.tbBaseHP, 0)
        Write.Number(&H512 + CharMod, 16, Me.tbBasePP, 0)
        Write.Number(&H518 + CharMod, 16, Me.tbBaseAtk, 0)
        Write.Number(&H51A + CharMod, 16, Me.tbBaseDef, 0)
        Write.Number(&H51C + CharMod, 16, Me.tbBaseAgi, 0)
        Write.Number(&H51E + CharMod, 8, Me.tbBaseLuck, 0)
        Write.Number(&H524 + CharMod, 16, Me.tbBaseEarthPower, 0)
        Write.Number(&H526 + CharMod, 16, Me.tbBaseEarthResist, 0)
        Write.Number(&H528 + CharMod, 16, Me.tbBaseFirePower, 0)
        Write.Number(&H52A + CharMod, 16, Me.tbBaseFireResist, 0)
        Write.Number(&H52C + CharMod, 16, Me.tbBaseWindPower, 0)
        Write.Number(&H52E + CharMod, 16, Me.tbBaseWindResist, 0)
        Write.Number(&H530 + CharMod, 16, Me.tbBaseWaterPower, 0)
        Write.Number(&H532 + CharMod, 16, Me.tbBaseWaterResist, 0)
        Write.Number(&H624 + CharMod, 32, Me.tbExp, 0)
        Write.Index(&H629 + CharMod, Me.cmbClass, &HFFFF)
        Me.SetDjinn()
        Me.SetItems()
        Me.SetPsynergy()
    End Sub
#End Region

#Region " Set Item Equip Status "
    ''' <summary>
    ''' The first four writes land where GetSRAM or GetVBA reads the djinn. The four lists are then
    ''' written again &amp;H10 higher. Eight count bytes follow, each holding the number of checked
    ''' entries in one list; with 3 Venus boxes checked, both Venus count bytes get 3.
    ''' </summary>
    Public Sub SetDjinn()
        'Write djinn information
        Dim ad As Integer
        ' Integer locals start at 0, so non-SRAM saves get no shift, while SRAM saves shift every
        ' djinn offset by 16 (&H10).
        If SaveType = 0 Then
            ad = 16
        End If
        Write.Bitfield(&H5F8 + CharMod + ad, Me.clbVenus, 0)
        Write.Bitfield(&H5FC + CharMod + ad, Me.clbMercury, 0)
        Write.Bitfield(&H600 + CharMod + ad, Me.clbMars, 0)
        Write.Bitfield(&H604 + CharMod + ad, Me.clbJupiter, 0)
        Write.Bitfield(&H608 + CharMod + ad, Me.clbVenus, 0)
        Write.Bitfield(&H60C + CharMod + ad, Me.clbMercury, 0)
        Write.Bitfield(&H610 + CharMod + ad, Me.clbMars, 0)
        Write.Bitfield(&H614 + CharMod + ad, Me.clbJupiter, 0)
        Write.Number(&H618 + CharMod + ad, 8, Me.clbVenus.CheckedItems.Count, 0, False)
        Write.Number(&H619 + CharMod + ad, 8, Me.clbMercury.CheckedItems.Count, 0, False)
        Write.Number(&H61A + CharMod + ad, 8, Me.clbMars.CheckedItems.Count, 0, False)
        Write.Number(&H61B + CharMod + ad, 8, Me.clbJupiter.CheckedItems.Count, 0, False)
        Write.Number(&H61C + CharMod + ad, 8, Me.clbVenus.CheckedItems.Count, 0, False)
        Write.Number(&H61D + CharMod + ad, 8, Me.clbMercury.CheckedItems.Count, 0, False)
        Write.Number(&H61E + CharMod + ad, 8, Me.clbMars.CheckedItems.Count, 0, False)
        Write.Number(&H61F + CharMod + ad, 8, Me.clbJupiter.CheckedItems.Count, 0, False)
    End Sub

#End Region

#Region " Get Items "
    ''' <summary>
    ''' Decodes 15 16-bit words spaced 2 bytes apart from the inventory base. Each word packs the
    ''' item ID in bits 0 to 8, the equipped flag in bit 9 (the bit SetItems sets with &amp;H200)
    ''' and the amount minus one in bits 11 to 15.
    ''' </summary>
    Public Sub GetItems()
        Dim b As Integer
        If SaveType = 0 Then
            b = &H5E8 + CharMod
        Else
            b = &H5D8 + CharMod
        End If
        Dim i As Integer = 0
        Do
            Dim ad As Integer = i * 2
            Dim word As Integer = Read.Number(b + ad, 16, 0, False)
            Dim itemID As Integer = word And &H1FF
            Dim equipped As Boolean = Read.Bitflag(word, 9)
            ' Example: word &H0A05 gives ID 5, bit 9 set so the item is equipped, and (&H0A05 >>
            ' 11) + 1 = 2.
            Dim amount As Integer = (word >> 11) + 1
            For Each s As String In GBA_GS.Items
                ' If no entry in GBA_GS.Items has this ID, the row keeps what it held before,
                ' possibly an item from the previously shown character.
                If GetID(s, " "c) = itemID Then
                    Me.dgvInv.Rows(i).Cells(0).Value = s
                    Me.dgvInv.Rows(i).Cells(1).Value = amount
                    Me.dgvInv.Rows(i).Cells(2).Value = equipped
                    Exit For
                End If
            Next
            i += 1
        Loop Until i > 14
        ' Refreshes the picker panel from the current row, because the grid cells changed without
        ' any change of selection.
        SelectedItemChanged()
    End Sub
    ''' <summary>
    ''' Rebuilds each of the 15 words from the grid and writes each word whole. Bit 10, which
    ''' GetItems ignores, is written as 0.
    ''' </summary>
    Public Sub SetItems()
        Dim b As Integer
        If SaveType = 0 Then
            b = &H5E8 + CharMod
        Else
            b = &H5D8 + CharMod
        End If
        Dim itemID As Integer
        Dim amount As Integer
        Dim i As Integer = 0
        Do
            Dim ad As Integer = i * 2
            Dim equipped As Integer = 0
            With Me.dgvInv.Rows(i)
                itemID = GetID(.Cells(0).Value, " "c)
                ' Amounts 1 to 32 fit in bits 11 to 15. Amount 2 with ID 5, equipped, gives 5 Or
                ' &H800 Or &H200 = &H0A05, the reverse of GetItems.
                amount = (CInt(.Cells(1).Value) - 1) << 11
                If CBool(.Cells(2).Value) Then
                    equipped = &H200
                End If
            End With
            Dim loc As Integer = itemID Or amount Or equipped
            Write.Number(b + ad, 16, loc, 0, False)
            i += 1
        Loop Until i > 14
    End Sub
#End Region

#Region " Get Psy "
    ''' <summary>
    ''' Reads 32 entries spaced 4 bytes apart but decodes only the first 16 bits of each: bits 0 to
    ''' 9 hold the ID and bit 15 the class-based flag. Example: &amp;H8012 gives ID &amp;H12 with
    ''' the flag set.
    ''' </summary>
    Public Sub GetPsynergy()
        Dim b As Integer
        If SaveType = 0 Then
            b = &H568 + CharMod
        Else
            b = &H558 + CharMod
        End If
        Dim i As Integer = 0
        Do
            Dim ad As Integer = i * 4
            Dim value As Integer = Read.Number(b + ad, 16, 0, False)
            Dim id As Integer = value And &H3FF
            Dim classBased As Boolean = Read.Bitflag(value, 15)
            For Each s As String In GBA_GS.Psy
                ' If no entry in GBA_GS.Psy has this ID, the row keeps its earlier contents.
                If GetID(s, " "c) = id Then
                    Me.dgvPsy.Rows(i).Cells(0).Value = s
                    Me.dgvPsy.Rows(i).Cells(1).Value = classBased
                    Exit For
                End If
            Next
            i += 1
        Loop Until i > 31
        SelectedPsyChanged()
    End Sub
    ''' <summary>
    ''' Writes each 4-byte entry with width 16, so only its first two bytes are written. Bits 10 to
    ''' 14 are written as 0.
    ''' </summary>
    Public Sub SetPsynergy()
        Dim id As Integer
        Dim classBased As Integer
        Dim b As Integer
        If SaveType = 0 Then
            b = &H568 + CharMod
        Else
            b = &H558 + CharMod
        End If
        Dim i As Integer = 0

        Do
            Dim ad As Integer = i * 4
            id = GetID(Me.dgvPsy.Rows(i).Cells(0).Value, " "c)
            If CBool(Me.dgvPsy.Rows(i).Cells(1).Value) Then
                classBased = &H8000
            Else
                classBased = 0
            End If
            Dim loc As Integer = id Or classBased
            Write.Number(b + ad, 16, loc, 0, False)
            i += 1
        Loop Until i > 31
    End Sub
#End Region

#Region " Change items "
    ''' <summary>
    ''' Each picker handler writes into CurrentRow, so an edit applies to whichever grid row is
    ''' selected.
    ''' </summary>
    Public Sub ChangeItemQuantity() Handles tbAmt.ValueChanged
        Me.dgvInv.CurrentRow.Cells(1).Value = Me.tbAmt.Value
    End Sub
    Public Sub ChangeItemEquipStatus() Handles cbEquipped.CheckedChanged
        ' Stores the CheckState enum value. The CBool calls in SetItems and SelectedItemChanged
        ' turn Checked (1) into True and Unchecked (0) into False.
        Me.dgvInv.CurrentRow.Cells(2).Value = Me.cbEquipped.CheckState
    End Sub
    Public Sub ChangeItem() Handles cmbInv.SelectedIndexChanged
        Me.dgvInv.CurrentRow.Cells(0).Value = Me.cmbInv.SelectedItem.ToString()
    End Sub
    ''' <summary>
    ''' GetItems also calls this directly. Setting the three controls raises their change events,
    ''' and those handlers write the same values back into the row. Errors, for example when no row
    ''' is current, are swallowed, and the panel keeps whatever it showed before.
    ''' </summary>
    Public Sub SelectedItemChanged() Handles dgvInv.SelectionChanged
        Try
            Me.cmbInv.SelectedItem = Me.dgvInv.CurrentRow.Cells(0).Value
            Me.tbAmt.Value = CInt(Me.dgvInv.CurrentRow.Cells(1).Value)
            Me.cbEquipped.Checked = CBool(Me.dgvInv.CurrentRow.Cells(2).Value)
        Catch : End Try
    End Sub
#End Region
#Region " Change Psy "
    Public Sub ChangePsy() Handles cmbPsy.SelectedIndexChanged
        Me.dgvPsy.CurrentRow.Cells(0).Value = Me.cmbPsy.SelectedItem.ToString()
    End Sub
    Public Sub ChangePsyClassBasedStatus() Handles cbClass.CheckedChanged
        Me.dgvPsy.CurrentRow.Cells(1).Value = Me.cbClass.CheckState
    End Sub
    ''' <summary>
    ''' Same pattern as SelectedItemChanged, for the psynergy grid; GetPsynergy calls it after
    ''' filling the rows.
    ''' </summary>
    Public Sub SelectedPsyChanged() Handles dgvPsy.SelectionChanged
        Try
            Me.cmbPsy.SelectedItem = Me.dgvPsy.CurrentRow.Cells(0).Value
            Me.cbClass.Checked = CBool(Me.dgvPsy.CurrentRow.Cells(1).Value)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " Change Character "
    ''' <summary>
    ''' Saves first, then loads. SetSRAM or SetVBA is called directly and runs while CurChar and the
    ''' CharMod from the last GetData still describe the character being left. Only then does
    ''' CurChar change and GetData recompute CharMod. Swapping these steps would write the old edits
    ''' over the new character. Nothing happens before Loaded is set, or for SaveType values other
    ''' than 0 and 1.
    ''' </summary>
    Public Sub ChangeCharacter() Handles cmbChar.SelectedIndexChanged
        If Loaded Then
            If SaveType = 0 Then
                Me.SetSRAM()
                CurChar = Me.cmbChar.SelectedIndex
                Me.GetData()
            ElseIf SaveType = 1 Then
                Me.SetVBA()
                CurChar = Me.cmbChar.SelectedIndex
                Me.GetData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' dgvInv.SelectionChanged is also handled by SelectedItemChanged; this handler and the ones
    ''' after it have empty bodies.
    ''' </summary>
    Private Sub dgvInv_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvInv.SelectionChanged
    End Sub

    Private Sub cbClass_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInv.SelectedIndexChanged
    End Sub

    Private Sub cbEquipItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEquipped.CheckedChanged
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAmt.ValueChanged
    End Sub

    Private Sub dgvForge_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbChar.SelectedIndexChanged
    End Sub

    Private Sub nudEquip_cur_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub tbItemAmt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
#End Region
End Class
End Namespace
