Imports Pandora

Namespace Pelnorix
Public Class GBA_FF2_Inventory
    ' Inventory (Offsets)
    ' Title: Final Fantasy 2/4 GBA

    Public Sub LoadInventory()
        ' Create rows
        dgvInv.Rows.Add(194)

        ' Add values for combo box
        IO.AddItems(GBA_FF2.GBA_FF2_Items, cmbInv)

        ' Add menu
        dgvInv.ContextMenuStrip = cmsInv
    End Sub
    Public Sub GetData()
        ' Determine offset values
        Dim inv, amt, loop1 As Integer
        ' Item ids and amounts are two parallel one-byte arrays: slot n's id is at inv + n and its
        ' amount at amt + n. For a non-zero save type, slot 5 reads its id at &H2145 and its
        ' amount at &H2208.
        If IO.SaveType = 0 Then
            inv = 0
            amt = inv + (&H2203 - &H2140)
        Else
            inv = &H2140
            amt = &H2203
        End If

        ' The 194 slots here must match the 194 rows created in LoadInventory.
        For loop1 = 0 To 193
            ' Read the HexStr values from the Offset in the Array
            Dim item_id As Integer = IO.Read.Number(inv + loop1, 8)
            Dim item_amt As Integer = IO.Read.Number(amt + loop1, 8)

            ' Place the coresponding item to the itemID on the inventory grid
            dgvInv.Rows(loop1).Cells(0).Value = GBA_FF2.GBA_FF2_Items.Item(item_id)

            ' Place the coresponding amounts to the amount from the offset on the inventory grid
            dgvInv.Rows(loop1).Cells(1).Value = item_amt
        Next
        ' Refresh the combo box and amount box for the selected row once the grid is filled.
        ChangeItemSelection()
    End Sub
    Public Sub SetData()
        ' Determine offset values
        Dim inv, amt, loop1 As Integer
        If IO.SaveType = 0 Then
            inv = 0
            amt = inv + (&H2203 - &H2140)
        Else
            ' The amount block starts 195 bytes after the id block (&H2203 - &H2140), so the 194
            ' ids fit in front of it.
            inv = &H2140
            amt = &H2203
        End If

        For loop1 = 0 To 193
            ' Get the item id from the name
            Dim item_id As Integer = IO.GetID(dgvInv.Rows(loop1).Cells(0).Value, " "c)
            ' Get the amount of the item from the GridView
            Dim item_amt As Integer = dgvInv.Rows(loop1).Cells(1).Value

            IO.Write.Number(inv + loop1, 8, item_id)
            IO.Write.Number(amt + loop1, 8, item_amt)
        Next
    End Sub
    Public Sub ChangeItem()
        ' Assign the active cell to equal the combobox value
        dgvInv.CurrentRow.Cells(0).Value = cmbInv.SelectedItem
    End Sub

    Public Sub ChangeAmt()
        ' Assign the active cell to equal the textbox value
        dgvInv.CurrentRow.Cells(1).Value = tbAmt.Value
    End Sub

    ''' <summary>
    ''' Setting these raises the combo and amount change events, which write the same values back
    ''' into the current row.
    ''' </summary>
    Public Sub ChangeItemSelection()
        ' Select the item based on which cell is activated, the text box and combobox will adjust accordingly
        cmbInv.SelectedItem = dgvInv.CurrentRow.Cells(0).Value
        tbAmt.Value = dgvInv.CurrentRow.Cells(1).Value
    End Sub
    ''' <summary>
    ''' Only the amount column changes, so slots holding no item also get 99.
    ''' </summary>
    Public Sub MaximumAmounts()
        ' Try to run through the code
        Try
            Dim loop1 As Integer
            ' Create a loop
            For loop1 = 0 To 193
                ' Give all the values in the Amounts column a value of 99
                dgvInv.Rows(loop1).Cells(1).Value = 99
            Next
            ChangeItemSelection()
        Catch ex As Exception
            ' Catch any exception and display the exception in a message box
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Sub EmptyInventory()
        ' Try to run through the code
        Try
            Dim loop1 As Integer

            For loop1 = 0 To dgvInv.RowCount - 1
                dgvInv.Rows(loop1).Cells(0).Value = m.et(-1405489103)
                dgvInv.Rows(loop1).Cells(1).Value = 0
            Next
            ChangeItemSelection()
        Catch ex As Exception
            ' Catch any exception and display the exception in a message box
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Weapon ids 16 to 46 fill 31 rows, and armour ids 49 to 195 fill 147 more. That leaves rows
    ''' 178 to 193 as "Empty". Amounts are left as they were.
    ''' </summary>
    Public Sub FillInventory()
        Dim row As Integer = 0
        ' Try to run through the code
        Try
            Dim loop1 As Integer

            For loop1 = 0 To dgvInv.RowCount - 1
                dgvInv.Rows(loop1).Cells(0).Value = "Empty"
            Next
            ' Weapons
            For loop1 = 16 To 46
                dgvInv.Rows(row).Cells(0).Value = GBA_FF2.GBA_FF2_Items.Item(loop1)
                row += 1
            Next
            ' Armors
            For loop1 = 49 To 195
                dgvInv.Rows(row).Cells(0).Value = GBA_FF2.GBA_FF2_Items.Item(loop1)
                row += 1
            Next
            ChangeItemSelection()
        Catch ex As Exception
            ' Catch any exception and display the exception in a message box
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub GBA_FF2_Inventory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadInventory()
    End Sub

    Private Sub tbAmt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbAmt.ValueChanged
        ChangeAmt()
    End Sub

    Private Sub cmbInv_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbInv.SelectedIndexChanged
        ChangeItem()
    End Sub

    Private Sub dgv_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvInv.SelectionChanged
        ChangeItemSelection()
    End Sub

    Private Sub btnEmptyInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmptyInv.Click
        EmptyInventory()
    End Sub

    Private Sub btnFillInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFillInv.Click
        FillInventory()
    End Sub

    Private Sub btnMaxAmt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxAmt.Click
        MaximumAmounts()
    End Sub
End Class
End Namespace
