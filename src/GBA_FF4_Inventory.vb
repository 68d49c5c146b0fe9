' Edits two item lists of a loaded save through two grids: a 48-slot inventory starting at offset
' &H6EE4 and a 126-slot Fat Chocobo list starting at &H6FA4. Each slot is a 4-byte record holding
' a 16-bit item ID and then a 16-bit amount. On load, both grids get their rows, every row is
' reset to "No Item" with amount 0, and the combo boxes are filled from GBA_FF4.Items. GetVBA
' copies the save into the grids and SetVBA writes the grids back. The combo box and amount
' editors write into the grid's current row, while selection changes copy that row back into the
' editors.
Namespace Pelnorix
Public Class GBA_FF4_Inventory

#Region " Functions "
    Public Sub LoadInventory() Handles Me.Load

        ' The rows must exist before GetVBA, SetVBA or EmptyInventory run, because those methods
        ' index rows 0 to 47 and 0 to 125 directly.
        dgvInv.Rows.Add(48)
        dgvFatInv.Rows.Add(126)

        ' Set Default Empty Inv
        EmptyInventory(dgvInv, Nothing)
        EmptyInventory(dgvFatInv, Nothing)

        ' Load ComoBox Items
        Pandora.IO.AddItems(GBA_FF4.Items, cmbInv, cmbFatInv)
    End Sub

    Public Sub GetVBA()

        ' Variables
        Dim StartOffset As Integer = &H6EE4
        ' &H6FA4 - &H6EE4 = &HC0 = 192 = 48 × 4, so the second table starts right after the last
        ' 4-byte record of the first.
        Dim StartOffset1 As Integer = &H6FA4

        ' Get from Inv Offset
        For i% = 0 To 47

            ' Read Data
            Dim Data% = Pandora.IO.Read.Number(StartOffset + (i * 4), 16, 0, False)
            ' The read ID is used as an index into GBA_FF4.Items, so that list must be ordered by item
            ' ID.
            Dim Amt% = Pandora.IO.Read.Number(StartOffset + (i * 4) + 2, 16, 0, False)

            ' Form Data
            dgvInv.Rows(i).Cells.Item(0).Value = GBA_FF4.Items.Item(Data)
            ' For i = 3 the ID is read from &H6EF0 and the amount from &H6EF2.
            dgvInv.Rows(i).Cells.Item(1).Value = Amt

        Next i

        ' Get from Fat Chocobo Offset
        For i% = 0 To 125

            ' Read Data
            Dim Data% = Pandora.IO.Read.Number(StartOffset1 + (i * 4), 16, 0, False)
            Dim Amt% = Pandora.IO.Read.Number(StartOffset1 + (i * 4) + 2, 16, 0, False)

            ' Form Data
            dgvFatInv.Rows(i).Cells.Item(0).Value = GBA_FF4.Items.Item(Data)
            dgvFatInv.Rows(i).Cells.Item(1).Value = Amt

        Next i

        ' Both editor sets are refreshed from their grid's current row, because setting cell
        ' values does not update them.
        ChangeInvSelection()
        ChangeFatInvSelection()

    End Sub

    Public Sub SetVBA()

        ' Variables
        Dim StartOffset As Integer = &H6EE4
        Dim StartOffset1 As Integer = &H6FA4

        ' Set to Inv Offset
        For i% = 0 To 47

            ' Form Data
            Dim Data% = Pandora.IO.GetID(dgvInv.Rows.Item(i).Cells.Item(0).Value, " "c)
            ' The ID is parsed from the item text with a space as separator, so the names in
            ' GBA_FF4.Items must yield the same ID that GetVBA indexed with.
            Dim Amt% = dgvInv.Rows.Item(i).Cells.Item(1).Value

            ' Write Data
            Pandora.IO.Write.Number(StartOffset + (i * 4), 16, Data, 0, False)
            ' Each slot is written in the same layout GetVBA reads: the ID at the record start and
            ' the amount 2 bytes later.
            Pandora.IO.Write.Number(StartOffset + (i * 4) + 2, 16, Amt, 0, False)
        Next i

        ' Set to Fat Chocobo Offset
        For i% = 0 To 125

            ' Form Data
            Dim Data% = Pandora.IO.GetID(dgvFatInv.Rows.Item(i).Cells.Item(0).Value, " "c)
            Dim Amt% = dgvFatInv.Rows.Item(i).Cells.Item(1).Value

            ' Write Data
            Pandora.IO.Write.Number(StartOffset1 + (i * 4), 16, Data, 0, False)
            Pandora.IO.Write.Number(StartOffset1 + (i * 4) + 2, 16, Amt, 0, False)

        Next i

    End Sub

#End Region

#Region " Inventory "

    Public Sub ChangeInvItem() Handles cmbInv.SelectedIndexChanged
        ' ChangeInvSelection sets SelectedItem, which raises this handler again, so it writes the
        ' row's own value back into the row.
        dgvInv.CurrentRow.Cells.Item(0).Value = cmbInv.SelectedItem
    End Sub

    Public Sub ChangeInvAmt() Handles tbInv.ValueChanged
        dgvInv.CurrentRow.Cells.Item(1).Value = tbInv.Value
    End Sub

    ''' <summary>
    ''' One handler serves both grids; the sender decides which grid's current row is cleared to the
    ''' same "No Item"/0 state that EmptyInventory uses.
    ''' </summary>
    Private Sub dgvInv_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvInv.KeyDown, dgvFatInv.KeyDown
        If e.KeyCode = Keys.Delete Then
            Dim grid As System.Windows.Forms.DataGridView = DirectCast(sender, System.Windows.Forms.DataGridView)
            grid.CurrentRow.Cells(0).Value = "No Item"
            grid.CurrentRow.Cells(1).Value = 0
        End If
    End Sub

    Public Sub ChangeInvSelection() Handles dgvInv.SelectionChanged

        ' Change Item
        cmbInv.SelectedItem = dgvInv.CurrentRow.Cells.Item(0).Value

        ' Change Amount
        tbInv.Value = dgvInv.CurrentRow.Cells.Item(1).Value
    End Sub

#End Region

#Region " Fat Inv "

    Public Sub ChangeFatInvItem() Handles cmbFatInv.SelectedIndexChanged
        dgvFatInv.CurrentRow.Cells.Item(0).Value = cmbFatInv.SelectedItem
    End Sub

    Public Sub ChangeFatInvAmt() Handles tbFatInv.ValueChanged
        dgvFatInv.CurrentRow.Cells.Item(1).Value = tbFatInv.Value
    End Sub

    Public Sub ChangeFatInvSelection() Handles dgvFatInv.SelectionChanged

        ' Change Item
        cmbFatInv.SelectedItem = dgvFatInv.CurrentRow.Cells.Item(0).Value

        ' Change Amount
        tbFatInv.Value = dgvFatInv.CurrentRow.Cells.Item(1).Value
    End Sub

#End Region

#Region " Context Menu "

    ''' <summary>
    ''' The target grid is the control that opened the context menu, and only rows not holding "No
    ''' Item" are set to 99.
    ''' </summary>
    Public Sub MaxAmt(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMaxAmt.Click
        Dim sourceCMS As Pandora.DataGridView = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl

        For i% = 0 To sourceCMS.RowCount - 1
            If sourceCMS.Rows(i).Cells(0).Value.ToString <> "No Item" Then
                sourceCMS.Rows(i).Cells(1).Value = 99
            End If
        Next i

        ' Change Amounts
        ChangeInvSelection()
        ' Both editor sets are refreshed because either grid may have been the source.
        ChangeFatInvSelection()
    End Sub

    ''' <summary>
    ''' The grid is cleared first, then Armor entries from index 1 onward are placed from row 0, so
    ''' index 0 is skipped. For example, five entries fill rows 0 to 3, and the amounts stay 0 from
    ''' the reset.
    ''' </summary>
    Public Sub GetArmor(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sourceCMS As Pandora.DataGridView = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl

        ' Empty Inventory First
        EmptyInventory(sender, e)

        For i% = 1 To GBA_FF4.Armor.Count - 1
            sourceCMS.Rows(i - 1).Cells(0).Value = GBA_FF4.Armor(i)
        Next i

    End Sub

    ''' <summary>
    ''' Accepts either a grid directly, as LoadInventory passes it, or a context menu item, in which
    ''' case the grid that opened the menu is used.
    ''' </summary>
    Public Sub EmptyInventory(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmptyInv.Click
        Dim sourceCMS As Pandora.DataGridView

        If Not TypeOf sender Is Pandora.DataGridView Then
            sourceCMS = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl
        Else
            sourceCMS = sender
        End If

        For i% = 0 To sourceCMS.RowCount - 1
            ' Remove Item
            sourceCMS.Rows(i).Cells(0).Value = "No Item"

            ' Remove Amount
            sourceCMS.Rows(i).Cells(1).Value = 0
        Next i
    End Sub

    ''' <summary>
    ''' Works like GetArmor but uses GBA_FF4.Weapons, and likewise leaves the amounts at 0.
    ''' </summary>
    Public Sub GetWeapons(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim sourceCMS As Pandora.DataGridView = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl

        ' Empty Inventory First
        EmptyInventory(sender, e)

        For i% = 1 To GBA_FF4.Weapons.Count - 1
            sourceCMS.Rows(i - 1).Cells(0).Value = GBA_FF4.Weapons(i)
        Next i

    End Sub

#End Region

End Class
End Namespace
