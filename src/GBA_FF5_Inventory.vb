' Copies a 272-slot item inventory and a bitfield of valuable items between save data and a grid
' plus a checked list. GetSRAM/SetSRAM use one-byte IDs at offsets shifted by
' Pandora.IO.Library(CurSlot), while GetVBA/SetVBA use fixed offsets with two-byte IDs; quantities
' are one byte in both. After loading or filling the grid, SelectionChanged copies the current row
' into the combo box and quantity control, and edits in those controls write back into that row.
' Init must run first so that rows 0 to 271 exist before anything indexes them.
Imports Pandora
Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_FF5_Inventory
    Public Sub GetSRAM()
        Dim id As Integer
        Dim ID1 As Integer
        Dim quantity As Integer
        Dim inv As Integer
        Dim amt As Integer
        ' IDs and quantities are parallel arrays 272 bytes apart, so slot 5's ID is at base+413
        ' and its quantity at base+685.
        inv = 408 + Pandora.IO.Library(CurSlot)
        amt = 680 + Pandora.IO.Library(CurSlot)

        ' 255 + 16 = 271, giving 272 slots, the same as the rows added in Init.
        For id = 0 To 255 + 16
            ID1 = Read.Number(inv + id, 8, 0, False)
            quantity = Read.Number(amt + id, 8, 0, False)
            Dim str_i As String

            For Each str_i In InventoryItem
                ' The first name whose ID matches wins; if none matches, the row keeps whatever it
                ' held before.
                If ID1 = GetID(str_i, " "c) Then
                    dgvInv.Rows(id).Cells(0).Value = str_i
                    dgvInv.Rows(id).Cells(1).Value = quantity
                    Exit For
                Else
                    Continue For
                End If
            Next str_i
        Next id

        'Valuable items
        Read.Bitfield(1517 + Pandora.IO.Library(CurSlot), clbRareItems, 0)
        Me.SelectionChanged()
    End Sub

    Public Sub SetSRAM()
        Dim id As Integer
        Dim inv As Integer
        Dim amt As Integer
        inv = 408 + Pandora.IO.Library(CurSlot)
        amt = 680 + Pandora.IO.Library(CurSlot)

        For id = 0 To 255 + 16
            ' The row's text is turned back into its numeric ID, which is written as one byte.
            Write.Number(inv + id, 8, GetID(dgvInv.Rows(id).Cells(0).Value, " "c), 0, False)
            Write.Number(amt + id, 8, CInt(dgvInv.Rows(id).Cells(1).Value), 0, False)
        Next id

        'Valuable items
        Write.Bitfield(1517 + Pandora.IO.Library(CurSlot), clbRareItems, 0)
    End Sub

    Public Sub GetVBA()
        Dim id As Integer
        Dim ID1 As Integer
        Dim quantity As Integer
        Dim inv As Integer
        Dim amt As Integer
        inv = 56396
        amt = 56940

        For id = 0 To 255 + 16
            ' Here an ID is 16 bits, so slot n's ID is at 56396 + 2n, while its quantity stays one
            ' byte at 56940 + n; the gap of 544 is 272 × 2.
            ID1 = Read.Number(inv + id * 2, 16, 0, False)
            quantity = Read.Number(amt + id, 8, 0, False)
            Dim str_i As String

            For Each str_i In InventoryItem
                If ID1 = GetID(str_i, " "c) Then
                    dgvInv.Rows(id).Cells(0).Value = str_i
                    dgvInv.Rows(id).Cells(1).Value = quantity
                    Exit For
                Else
                    Continue For
                End If
            Next str_i
        Next id

        'Valuable items
        Read.Bitfield(57823, clbRareItems, 0)
        Me.SelectionChanged()
    End Sub

    Public Sub SetVBA()
        Dim id As Integer
        Dim inv As Integer
        Dim amt As Integer
        inv = 56396
        amt = 56940

        For id = 0 To 255 + 16
            Write.Number(inv + id * 2, 16, GetID(dgvInv.Rows(id).Cells(0).Value, " "c), 0, False)
            Write.Number(amt + id, 8, CInt(dgvInv.Rows(id).Cells(1).Value), 0, False)
        Next id

        'Valuable items
        Write.Bitfield(57823, clbRareItems, 0)
    End Sub

    Sub Init() Handles MyBase.Load
        ' Rows must exist before btnEmptyInv_Click indexes rows 0 to 271.
        dgvInv.Rows.Add(272)
        AddItems(InventoryItem, cmbInv)
        AddItems(ValuableItem, clbRareItems)
        btnEmptyInv_Click()
    End Sub

    Sub ItemChanged() Handles cmbInv.SelectedIndexChanged
        ' Any error, such as there being no current row, is ignored.
        Try : dgvInv.CurrentRow.Cells(0).Value = cmbInv.SelectedItem : Catch : End Try
    End Sub

    Sub QuantityChanged() Handles tbQty.ValueChanged
        Try : dgvInv.CurrentRow.Cells(1).Value = tbQty.Value : Catch : End Try
    End Sub

    Sub SelectionChanged() Handles dgvInv.SelectionChanged
        Try
            cmbInv.SelectedItem = dgvInv.CurrentRow.Cells(0).Value
            tbQty.Value = dgvInv.CurrentRow.Cells(1).Value
        Catch
        End Try
    End Sub

    Sub btnEmptyInv_Click() Handles btnEmptyInv.Click
        Try
            Dim i As Integer
            For i = 0 To 271
                dgvInv.Rows(i).Cells(0).Value = "No Item"
                dgvInv.Rows(i).Cells(1).Value = 0
            Next i

            Me.SelectionChanged()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub btnFillInv_Click() Handles btnFillInv.Click
        Try
            Dim j As Integer = 0
            For i = 0 To 259
                Select Case i
                    ' These 17 indices are skipped, and j counts only placed items, so the rows
                    ' stay packed (i = 2 lands in row 0). 243 rows get filled, and rows after that
                    ' keep their values.
                    Case 0, 1, 121 To 128, 219 To 223, 238, 255
                    Case Else
                        dgvInv.Rows(j).Cells(0).Value = InventoryItem(i)
                        dgvInv.Rows(j).Cells(1).Value = 99
                        j += 1
                End Select
            Next i

            Me.SelectionChanged()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Sub clbRareItems_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles clbRareItems.LostFocus
        ' Losing focus passes the event to RemoveSelection.
        RemoveSelection(sender, e)
    End Sub
End Class
End Namespace
