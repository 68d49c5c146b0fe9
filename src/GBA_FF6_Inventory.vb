' Edits a 288-slot item inventory and a rare-item bitfield in a save, showing them in a grid whose
' current row is also edited through a combo box and an amount control. GetData reads item IDs
' from one 288-byte block and amounts from the next 288 bytes, taking a ninth ID bit from bit 7 of
' the amount byte. SetData writes the same layout back. Both choose the base address by save type:
' for EEPROM saves it depends on the current slot, otherwise it is a fixed offset.
Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_FF6_Inventory
    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Public Sub GetData() Handles btnReload.Click
        Dim BaseAddress As Integer
        If SaveType = CartType.BackupEeprom Then
            BaseAddress = GBA_FF6.SRAM_End(CurSlot)
        Else
            BaseAddress = &H39010
        End If

        With dgvInv
            Dim ID, amt As Integer, Name As String

            ' Each slot i keeps its ID byte at BaseAddress+i and its amount byte 288 bytes later.
            For i As Integer = 0 To 287
                ID = Read.Number(BaseAddress + i, 8, 0, False)
                amt = Read.Number(BaseAddress + i + 288, 8, 0, False)
                ' Bit 7 of the amount byte carries ID bit 8. For example, ID byte 5 with amount
                ' byte &H83 gives ID &H105, and toggling bit 7 leaves an amount of 3.
                If Read.Bitflag(amt, 7) Then
                    ID += &H100
                    amt = ToggleBit(amt, 7)
                End If

                ' Finds the row's name by matching the number GetID parses from the text before a
                ' space; if no name matches, the row keeps whatever it showed before.
                For Each Name In GBA_FF6.Inv
                    If GetID(Name, " "c) = ID Then
                        .Rows(i).Cells(0).Value = Name
                        .Rows(i).Cells(1).Value = amt
                        Exit For
                    End If
                Next
            Next
        End With

        If SaveType = CartType.BackupEeprom Then
            Read.Bitfield(&H8BA + Library(CurSlot), clbRare, 0)
        Else
            Read.Bitfield(&H1EBA, clbRare, 0)
        End If

        ' Syncs the combo box and amount control to the newly loaded current row.
        dgvInv_Click()
    End Sub

    Public Sub SetData()
        Dim BaseAddress As Integer
        If SaveType = CartType.BackupEeprom Then
            BaseAddress = GBA_FF6.SRAM_End(CurSlot)
        Else
            BaseAddress = &H39010
        End If

        Dim amt As Integer
        For i As Integer = 0 To 287
            Dim ID As Integer = GetID(dgvInv(0, i).Value.ToString, " "c)
            amt = dgvInv(1, i).Value

            ' Reverses GetData's split, so ID &H105 with amount 3 writes ID byte 5 and amount byte
            ' &H83.
            If ID > 255 Then
                ID -= &H100
                amt = ToggleBit(amt, 7)
            End If

            Write.Number(BaseAddress + i, 8, ID, 0, False)
            Write.Number(BaseAddress + i + 288, 8, amt, 0, False)
        Next

        If SaveType = CartType.BackupEeprom Then
            Write.Bitfield(&H8BA + Library(CurSlot), clbRare, 0)
        Else
            Write.Bitfield(&H1EBA, clbRare, 0)
        End If
    End Sub

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' GetData, SetData and the fill and empty buttons index rows 0 to 287, so these rows must
        ' exist first.
        dgvInv.Rows.Add(288)
        clbRare.Items.AddRange(GBA_FF6.RareFF6)
        cmbInv.Items.AddRange(GBA_FF6.Inv)
    End Sub

    Private Sub cmbInv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInv.SelectedIndexChanged
        dgvInv.CurrentRow.Cells(0).Value = cmbInv.SelectedItem
    End Sub

    Private Sub tbAmt_ValueChanged() Handles tbAmt.ValueChanged
        dgvInv.CurrentRow.Cells(1).Value = tbAmt.Value
    End Sub

    Private Sub dgvInv_Click() Handles dgvInv.Click
        ' A cell value the amount control rejects lands in the catch and is reported instead of
        ' being thrown.
        Try
            cmbInv.SelectedItem = dgvInv.CurrentRow.Cells(0).Value
            tbAmt.Value = dgvInv.CurrentRow.Cells(1).Value
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Cannot Load Item", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    Private Sub btnFill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFill.Click
        ' Fills rows 0 to 270 with the first 271 names, each with amount 3, and blanks the last 17
        ' rows.
        For i As Integer = 0 To 270
            dgvInv.Rows(i).Cells(0).Value = GBA_FF6.Inv(i)
            dgvInv.Rows(i).Cells(1).Value = "3"
        Next
        For i As Integer = 271 To 287
            dgvInv.Rows(i).Cells(0).Value = "---"
            dgvInv.Rows(i).Cells(1).Value = "0"
        Next
        dgvInv_Click()
    End Sub

    Private Sub btnEmpty_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmpty.Click
        For i As Integer = 0 To 287
            dgvInv.Rows(i).Cells(0).Value = "---"
            dgvInv.Rows(i).Cells(1).Value = "0"
        Next
        dgvInv_Click()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        ' Acts on whichever checked list box opened the context menu, reached through the menu
        ' item's owning strip.
        With CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, CheckedListBox)
            For i As Integer = 0 To .Items.Count - 1
                .SetItemChecked(i, True)
            Next
        End With
    End Sub

    Private Sub btnDeselectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeselectAll.Click
        With CType(CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl, CheckedListBox)
            For i As Integer = 0 To .Items.Count - 1
                .SetItemChecked(i, False)
            Next
        End With
    End Sub

End Class
End Namespace
