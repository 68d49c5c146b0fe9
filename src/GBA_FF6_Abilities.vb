' A form that shows six groups of abilities as checked lists and moves them to and from save data.
' Load fills each list from its GBA_FF6 table. GetSRAM and SetSRAM read and write each list as a
' bitfield at an offset tied to the current slot, while GetVBA and SetVBA use fixed addresses.
' Context menu items check or uncheck a whole list, and losing focus clears a list's selection
' through IO.RemoveSelection.
Imports Pandora

Namespace Pelnorix
Public Class GBA_FF6_Abilities

    Private Sub GBA_FF6_Abilities_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each call fills only its own list, so the order of these calls does not matter.
        Call IO.AddItems(GBA_FF6.Blitz_Abilities, New Control() {Me.clbBlitz})
        Call IO.AddItems(GBA_FF6.Bushido_Abilities, New Control() {Me.clbBushido})
        Call IO.AddItems(GBA_FF6.Dance_Abilities, New Control() {Me.clbDance})
        Call IO.AddItems(GBA_FF6.Esper_Abilities, New Control() {Me.clbEsper})
        Call IO.AddItems(GBA_FF6.Lore_Abilities, New Control() {Me.clbLore})
        Call IO.AddItems(GBA_FF6.Rage_Abilities, New Control() {Me.clbRage})
    End Sub

    Public Sub GetSRAM()
        ' Each offset is added to IO.Library for IO.CurSlot, so the same code reads whichever slot
        ' is current.
        Call IO.Read.Bitfield(1832 + IO.Library(IO.CurSlot), Me.clbBlitz, 0)
        Call IO.Read.Bitfield(1783 + IO.Library(IO.CurSlot), Me.clbBushido, 0)
        ' The Esper field is found 16 bytes back from the slot's end, not from the IO.Library
        ' base.
        Call IO.Read.Bitfield(GBA_FF6.SRAM_End(IO.CurSlot) - 16, Me.clbEsper, 0)
        Call IO.Read.Bitfield(1833 + IO.Library(IO.CurSlot), Me.clbLore, 0)
        Call IO.Read.Bitfield(1836 + IO.Library(IO.CurSlot), Me.clbRage, 0)
        Call IO.Read.Bitfield(1868 + IO.Library(IO.CurSlot), Me.clbDance, 0)
    End Sub
    Public Sub GetVBA()
        ' Fixed addresses with no slot term, unlike GetSRAM.
        Call IO.Read.Bitfield(&H1D28, Me.clbBlitz, 0)
        Call IO.Read.Bitfield(&H1CF7, Me.clbBushido, 0)
        Call IO.Read.Bitfield(&H39000, Me.clbEsper, 0)
        Call IO.Read.Bitfield(&H1D29, Me.clbLore, 0)
        Call IO.Read.Bitfield(&H1D2C, Me.clbRage, 0)
        Call IO.Read.Bitfield(&H1D4C, Me.clbDance, 0)
    End Sub

    Public Sub SetSRAM()
        ' Uses the same addresses as GetSRAM, list for list, so edits go back to where they were
        ' read.
        Call IO.Write.Bitfield(1832 + IO.Library(IO.CurSlot), Me.clbBlitz, 0)
        Call IO.Write.Bitfield(1783 + IO.Library(IO.CurSlot), Me.clbBushido, 0)
        Call IO.Write.Bitfield(GBA_FF6.SRAM_End(IO.CurSlot) - 16, Me.clbEsper, 0)
        Call IO.Write.Bitfield(1833 + IO.Library(IO.CurSlot), Me.clbLore, 0)
        Call IO.Write.Bitfield(1836 + IO.Library(IO.CurSlot), Me.clbRage, 0)
        Call IO.Write.Bitfield(1868 + IO.Library(IO.CurSlot), Me.clbDance, 0)
    End Sub
    Public Sub SetVBA()
        ' Same fixed addresses as GetVBA.
        Call IO.Write.Bitfield(&H1D28, Me.clbBlitz, 0)
        Call IO.Write.Bitfield(&H1CF7, Me.clbBushido, 0)
        Call IO.Write.Bitfield(&H39000, Me.clbEsper, 0)
        Call IO.Write.Bitfield(&H1D29, Me.clbLore, 0)
        Call IO.Write.Bitfield(&H1D2C, Me.clbRage, 0)
        Call IO.Write.Bitfield(&H1D4C, Me.clbDance, 0)
    End Sub

#Region " Misc "
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        ' The sender is the menu item; its owning ContextMenuStrip's SourceControl is the list
        ' that showed the menu, so one handler serves all six lists.
        Dim ctrl As CheckedListBox = CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, CheckedListBox)
        For i As Integer = 0 To ctrl.Items.Count - 1
            Call ctrl.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnDeselectAll_Click(sender As Object, e As EventArgs) Handles btnDeselectAll.Click
        Dim ctrl As CheckedListBox = CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, CheckedListBox)
        ' On an empty list the loop body never runs.
        For i As Integer = 0 To ctrl.Items.Count - 1
            Call ctrl.SetItemChecked(i, False)
        Next
    End Sub
#End Region

#Region " Deselection Rectangle "
    ''' <summary>
    ''' One handler for the LostFocus event of all six lists.
    ''' </summary>
    Public Sub DeselectItems(sender As Object, e As EventArgs) Handles clbBushido.LostFocus, _
            clbRage.LostFocus, clbBlitz.LostFocus, clbDance.LostFocus, clbLore.LostFocus, clbEsper.LostFocus
        Call IO.RemoveSelection(CType(sender, CheckedListBox), e)
    End Sub
#End Region

End Class
End Namespace
