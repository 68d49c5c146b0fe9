' A form that links eight checked list boxes of magic to bitfields in game data. On load, Init
' fills the boxes from the GBA_FF5 lists. GetSRAM and SetSRAM read and write the boxes at offsets
' relative to the current slot, and GetVBA and SetVBA use fixed addresses. Both pairs use the same
' box order and the same third arguments. The context menu handlers check or clear every item in
' whichever box opened the menu.
Namespace Pelnorix
Public Class GBA_FF5_Magic

#Region "Form Setup"

    Public Sub Init() Handles Me.Load
        ' The Spellblade box gets the same SB_Black list as Black Magic, so both boxes show the
        ' same item names.
        Pandora.IO.AddItems(GBA_FF5.SB_Black, {clbBlackMagic, clbSpellblade})
        Pandora.IO.AddItems(GBA_FF5.SB_Blue, {clbBlueMagic})
        Pandora.IO.AddItems(GBA_FF5.SB_Warrior, {clbDarkArts})
        Pandora.IO.AddItems(GBA_FF5.SB_Mime, {clbSongs})
        Pandora.IO.AddItems(GBA_FF5.SB_Summoner, {clbSummonMagic})
        Pandora.IO.AddItems(GBA_FF5.SB_TimeMage, {clbTimeMagic})
        Pandora.IO.AddItems(GBA_FF5.SB_White, {clbWhite})
    End Sub

#End Region

#Region "Data Operators"

    ''' <summary>
    ''' Each save address is a fixed base plus the current slot's base in Library. The third
    ''' argument goes with its address, and must match the one used in SetSRAM so that a read then a
    ''' write round-trips.
    ''' </summary>
    Public Sub GetSRAM()
        Pandora.IO.Read.Bitfield(1306 + Pandora.IO.Library(Pandora.IO.CurSlot), clbSpellblade, 0)
        Pandora.IO.Read.Bitfield(1308 + Pandora.IO.Library(Pandora.IO.CurSlot), clbWhite, 2)
        Pandora.IO.Read.Bitfield(1310 + Pandora.IO.Library(Pandora.IO.CurSlot), clbBlackMagic, 4)
        Pandora.IO.Read.Bitfield(1312 + Pandora.IO.Library(Pandora.IO.CurSlot), clbTimeMagic, 6)
        Pandora.IO.Read.Bitfield(1315 + Pandora.IO.Library(Pandora.IO.CurSlot), clbSummonMagic, 0)
        Pandora.IO.Read.Bitfield(1316 + Pandora.IO.Library(Pandora.IO.CurSlot), clbSongs, 7)
        Pandora.IO.Read.Bitfield(1322 + Pandora.IO.Library(Pandora.IO.CurSlot), clbBlueMagic, 2)
        Pandora.IO.Read.Bitfield(1336 + Pandora.IO.Library(Pandora.IO.CurSlot), clbDarkArts, 3)
    End Sub

    Public Sub SetSRAM()
        ' Same offsets, boxes and third arguments as GetSRAM, in the same order. A change to one
        ' table must be made in the other.
        Pandora.IO.Write.Bitfield(1306 + Pandora.IO.Library(Pandora.IO.CurSlot), clbSpellblade, 0)
        Pandora.IO.Write.Bitfield(1308 + Pandora.IO.Library(Pandora.IO.CurSlot), clbWhite, 2)
        Pandora.IO.Write.Bitfield(1310 + Pandora.IO.Library(Pandora.IO.CurSlot), clbBlackMagic, 4)
        Pandora.IO.Write.Bitfield(1312 + Pandora.IO.Library(Pandora.IO.CurSlot), clbTimeMagic, 6)
        Pandora.IO.Write.Bitfield(1315 + Pandora.IO.Library(Pandora.IO.CurSlot), clbSummonMagic, 0)
        Pandora.IO.Write.Bitfield(1316 + Pandora.IO.Library(Pandora.IO.CurSlot), clbSongs, 7)
        Pandora.IO.Write.Bitfield(1322 + Pandora.IO.Library(Pandora.IO.CurSlot), clbBlueMagic, 2)
        Pandora.IO.Write.Bitfield(1336 + Pandora.IO.Library(Pandora.IO.CurSlot), clbDarkArts, 3)
    End Sub

    Public Sub GetVBA()
        ' Each fixed address here is the matching SRAM offset plus &HDBC4. For example, &HE0DE =
        ' 1306 + &HDBC4 and &HE0FC = 1336 + &HDBC4. Keep the two tables in step when an entry
        ' moves.
        Pandora.IO.Read.Bitfield(&HE0DE, clbSpellblade, 0)  'Dancer's Spellblade
        Pandora.IO.Read.Bitfield(&HE0E0, clbWhite, 2)
        Pandora.IO.Read.Bitfield(&HE0E2, clbBlackMagic, 4)
        Pandora.IO.Read.Bitfield(&HE0E4, clbTimeMagic, 6)
        Pandora.IO.Read.Bitfield(&HE0E7, clbSummonMagic, 0)
        Pandora.IO.Read.Bitfield(&HE0E8, clbSongs, 7)
        Pandora.IO.Read.Bitfield(&HE0EE, clbBlueMagic, 2)
        Pandora.IO.Read.Bitfield(&HE0FC, clbDarkArts, 3)
    End Sub

    Public Sub SetVBA()
        ' Addresses and third arguments mirror GetVBA entry for entry.
        Pandora.IO.Write.Bitfield(&HE0DE, clbSpellblade, 0)  'Dancer's Spellblade
        Pandora.IO.Write.Bitfield(&HE0E0, clbWhite, 2)
        Pandora.IO.Write.Bitfield(&HE0E2, clbBlackMagic, 4)
        Pandora.IO.Write.Bitfield(&HE0E4, clbTimeMagic, 6)
        Pandora.IO.Write.Bitfield(&HE0E7, clbSummonMagic, 0)
        Pandora.IO.Write.Bitfield(&HE0E8, clbSongs, 7)
        Pandora.IO.Write.Bitfield(&HE0EE, clbBlueMagic, 2)
        Pandora.IO.Write.Bitfield(&HE0FC, clbDarkArts, 3)
    End Sub

#End Region

#Region "Control Handlers"

    Sub btnCheckAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCheckAll.Click
        ' One handler serves every box. The menu item's owning ContextMenuStrip reports, through
        ' SourceControl, the control it was opened on. Both casts throw InvalidCastException
        ' unless that control is a CheckedListBox.
        Dim cms As ContextMenuStrip = DirectCast(DirectCast(sender, ToolStripMenuItem).Owner, ContextMenuStrip)
        Dim clb As CheckedListBox = DirectCast(cms.SourceControl, CheckedListBox)
        ' With an empty box the loop runs zero times.
        For i As Integer = 0 To clb.Items.Count - 1 : clb.SetItemChecked(i, True) : Next
    End Sub

    Sub btnUncheckAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUncheckAll.Click
        Dim cms As ContextMenuStrip = DirectCast(DirectCast(sender, ToolStripMenuItem).Owner, ContextMenuStrip)
        Dim clb As CheckedListBox = DirectCast(cms.SourceControl, CheckedListBox)
        For i As Integer = 0 To clb.Items.Count - 1 : clb.SetItemChecked(i, False) : Next
    End Sub

    ''' <summary>
    ''' This one handler covers all eight boxes, so any new magic box must be added to this Handles
    ''' list.
    ''' </summary>
    Sub clbLostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles clbBlueMagic.LostFocus, clbSpellblade.LostFocus, clbTimeMagic.LostFocus, clbBlackMagic.LostFocus, clbWhite.LostFocus, clbDarkArts.LostFocus, clbSummonMagic.LostFocus, clbSongs.LostFocus
        Pandora.IO.RemoveSelection(DirectCast(sender, CheckedListBox), e)
    End Sub


#End Region

End Class
End Namespace
