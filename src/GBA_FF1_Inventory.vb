' Edits a 178-slot item inventory and a key-item bitfield in the loaded save through a grid whose
' columns are item type, item name and amount. GetData fills the grid from save bytes, and SetData
' writes it back. The combo box and amount control edit the selected row, and ChangeItemSelection
' copies that row back into them. Both GetData and SetData need the 178 rows that LoadInventory
' creates first.
Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_FF1_Inventory
#Region "Load Function"
#Region "LoadInventory"
    Public Sub LoadInventory() Handles MyBase.Load
        ' This must match the 0 to 177 loops in GetData and SetData, since they index rows
        ' directly.
        dgvInv.Rows.Add(178)

        AddItems(GBA_FF1.Items, cmbInv)
        AddItems(GBA_FF1.KeyItems, clbKeyItems)


        clbKeyItems.ContextMenuStrip = My.Forms.Main.cms
        dgvInv.ContextMenuStrip = cmsInv
    End Sub
#End Region
#End Region

#Region "Get_Data"
    Public Sub GetData()
        Dim InvLoc As Integer
        ' SaveType 0 offsets the block by the current slot's Library entry; any other SaveType
        ' uses one fixed address.
        If SaveType = 0 Then
            InvLoc = &H168 + Library(CurSlot)
        Else
            InvLoc = &H27EC
        End If

        Dim i As Integer
        For i = 0 To 177
            Dim Data(3) As Integer
            Dim ItemType As Integer
            ' Each slot is a four-byte record, and only its first three bytes are read: type, ID
            ' within that type, and amount. For example, slot 5 reads InvLoc+20, +21 and +22.
            Data(0) = Read.Number(InvLoc + (i * 4), 8, 0, False)
            Data(1) = Read.Number(InvLoc + (i * 4) + 1, 8, 0, False)
            Data(2) = Read.Number(InvLoc + (i * 4) + 2, 8, 0, False)

            ItemType = Data(0)

            dgvInv.Rows(i).Cells(0).Value = ItemType
            dgvInv.Rows(i).Cells(2).Value = Data(2)

            ' Types 0 to 3 choose the name table; any other type leaves the name cell unchanged.
            Select Case ItemType
                Case 0
                    dgvInv.Rows(i).Cells(1).Value = GBA_FF1.Items(0)
                Case 1
                    dgvInv.Rows(i).Cells(1).Value = GBA_FF1.ItemsType1(Data(1))
                Case 2
                    dgvInv.Rows(i).Cells(1).Value = GBA_FF1.ItemsType2(Data(1))
                Case 3
                    dgvInv.Rows(i).Cells(1).Value = GBA_FF1.ItemsType3(Data(1))
            End Select
        Next

        ' The key-item bitfield uses a fixed offset whatever the SaveType.
        Read.Bitfield(&H20AF, clbKeyItems, 0)

        ChangeItemSelection()
    End Sub
#End Region

#Region "Set_Data"
    Public Sub SetData()
        Dim InvLoc As Integer
        If SaveType = 0 Then
            InvLoc = &H168 + Library(CurSlot)
        Else
            InvLoc = &H27EC
        End If

        Dim i As Integer
        For i = 0 To 177
            Dim ItemType As Integer
            Dim ItemID As Integer
            Dim Amount As Integer

            ItemType = dgvInv.Rows(i).Cells(0).Value
            ' The byte ID is rebuilt from the displayed name text through GetID, so the name cell
            ' must hold a string from the item tables.
            ItemID = GetID(dgvInv.Rows(i).Cells(1).Value, " "c)
            Amount = dgvInv.Rows(i).Cells(2).Value

            Write.Number(InvLoc + (i * 4), 8, ItemType, 0, False)
            Write.Number(InvLoc + (i * 4) + 1, 8, ItemID, 0, False)
            Write.Number(InvLoc + (i * 4) + 2, 8, Amount, 0, False)
        Next

        Write.Bitfield(&H20AF, clbKeyItems, 0)
    End Sub
#End Region

#Region "Change_Item"
    Public Sub ChangeItem() Handles cmbInv.SelectedIndexChanged
        ' Combo indexes map to types by range. For example, index 100 falls in 80 to 143 and gives
        ' type 2.
        Select Case True
            Case cmbInv.SelectedIndex = 0
                dgvInv.CurrentRow.Cells(0).Value = 0
            Case cmbInv.SelectedIndex >= 1 AndAlso cmbInv.SelectedIndex <= 79
                dgvInv.CurrentRow.Cells(0).Value = 1
            Case cmbInv.SelectedIndex >= 80 AndAlso cmbInv.SelectedIndex <= 143
                dgvInv.CurrentRow.Cells(0).Value = 2
            Case cmbInv.SelectedIndex >= 144 AndAlso cmbInv.SelectedIndex <= 213
                dgvInv.CurrentRow.Cells(0).Value = 3
        End Select

        dgvInv.CurrentRow.Cells(1).Value = cmbInv.SelectedItem
    End Sub
#End Region

#Region "Change_Amt"
    Public Sub ChangeAmt() Handles tbAmt.ValueChanged
        dgvInv.CurrentRow.Cells(2).Value = tbAmt.Value
    End Sub
#End Region

#Region "Change_Item_Selection"
    Public Sub ChangeItemSelection() Handles dgvInv.SelectionChanged
        ' Setting these controls can raise ChangeItem and ChangeAmt, which write the same values
        ' back into the current row.
        cmbInv.SelectedItem = dgvInv.CurrentRow.Cells(1).Value
        tbAmt.Value = dgvInv.CurrentRow.Cells(2).Value
    End Sub
#End Region

#Region "MaximumAmounts()"
    Public Sub MaximumAmounts() Handles btnMaxAmt.Click
        Try
            Dim i As Integer
            For i = 0 To 177
                ' Only amounts change; item types and names stay as they were.
                dgvInv.Rows(i).Cells(2).Value = 99
            Next

            ChangeItemSelection()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "EmptyInventory()"
    Public Sub EmptyInventory() Handles btnEmptyInv.Click
        Try
            Dim i As Integer
            For i = 0 To dgvInv.RowCount - 1
                dgvInv.Rows(i).Cells(0).Value = 0
                dgvInv.Rows(i).Cells(1).Value = GBA_FF1.Items(0)
                dgvInv.Rows(i).Cells(2).Value = 0
            Next

            ChangeItemSelection()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

#Region "FillSmallInventory()"
    ''' <summary>
    ''' Rows 0 to 42 get type 1 entries 1 to 43, rows 43 to 106 get type 2 entries 1 to 64, and rows
    ''' 107 to 176 get type 3 entries 1 to 70. Row 177 is left empty, and amounts are not touched.
    ''' </summary>
    Public Sub FillInventory() Handles btnFillInv.Click
        Try
            Dim i As Integer
            'Fill Type 1 Inventory
            For i = 0 To 42
                dgvInv.Rows(i).Cells(0).Value = 1
                dgvInv.Rows(i).Cells(1).Value = GBA_FF1.ItemsType1(i + 1)
            Next

            'Fill Type 2 Inventory
            For i = 43 To 106
                dgvInv.Rows(i).Cells(0).Value = 2
                dgvInv.Rows(i).Cells(1).Value = GBA_FF1.ItemsType2(i - 42)
            Next

            'Fill Type 3 Inventory
            For i = 107 To 176
                dgvInv.Rows(i).Cells(0).Value = 3
                dgvInv.Rows(i).Cells(1).Value = GBA_FF1.ItemsType3(i - 106)
            Next

            dgvInv.Rows(177).Cells(0).Value = 0
            dgvInv.Rows(177).Cells(1).Value = GBA_FF1.Items(0)

            ChangeItemSelection()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region
End Class
End Namespace
