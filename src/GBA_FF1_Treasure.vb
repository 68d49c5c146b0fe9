Namespace Pelnorix
Public Class GBA_FF1_Treasure
    Private r As Integer
    ''' <summary>
    ''' Scratch buffer for the semicolon-separated fields of the entry being parsed: hex SRAM
    ''' offset, hex VBA offset, decimal bit, chest label, hex item index.
    ''' </summary>
    Private sArray As String()
    Private lstSRAM, lstVBA, lstBit As Integer
    Private lstChest, lstLoot As String


    Public Sub Init() Handles MyBase.Load
        For i As Integer = 0 To GBA_FF1.TreasureList.Length - 1
            sArray = Split(GBA_FF1.TreasureList(i), ";")
            ' Entries whose item field is FFF carry no treasure and get no grid row.
            If sArray(4) = "FFF" Then Continue For
            lstSRAM = Convert.ToInt32(sArray(0), 16)
            lstVBA = Convert.ToInt32(sArray(1), 16)
            lstBit = CInt(sArray(2))
            lstChest = sArray(3)
            ' The item field is read as a hexadecimal index into ItemNames.
            lstLoot = Pandora.IO.Suffix(GBA_FF1.ItemNames(Convert.ToInt32(sArray(4), 16)), " "c)
            ' Cells go in column order: SRAM, VBA, bit, a False placeholder, chest, item name, raw
            ' item code.
            dgvTreasure.Rows.Add(lstSRAM, lstVBA, lstBit, False, lstChest, lstLoot, sArray(4))
        Next
        dgvTreasure.ContextMenuStrip = My.Forms.Main.cms

    End Sub

    Public Sub GetData()
        Pandora.IO.Read.Bitfield(dgvTreasure, False)
    End Sub

    Public Sub SetData()
        Pandora.IO.Write.Bitfield(dgvTreasure, False)
    End Sub

    Public Sub cmbCategory_SelectedIndexChanged() Handles cmbCategory.SelectedIndexChanged
        ' Writing the current check states out before clearing, then reading them back at the end,
        ' keeps chest flags across filter changes.
        SetData()
        dgvTreasure.Rows.Clear()
        For i As Integer = 0 To GBA_FF1.TreasureList.Length - 1
            sArray = Split(GBA_FF1.TreasureList(i), ";")
            If sArray(4) = "FFF" Then Continue For '//No treasure; move to next one
            lstSRAM = Convert.ToInt32(sArray(0), 16)
            lstVBA = Convert.ToInt32(sArray(1), 16)
            lstBit = CInt(sArray(2))
            lstChest = sArray(3)
            lstLoot = Pandora.IO.Suffix(GBA_FF1.ItemNames(Convert.ToInt32(sArray(4), 16)), " "c)
            If cmbCategory.SelectedIndex = 0 Then '//All
                dgvTreasure.Rows.Add(lstSRAM, lstVBA, lstBit, False, lstChest, lstLoot, sArray(4))
                Continue For
            End If
            ' Other categories keep only rows whose item name contains the selected text as a
            ' substring.
            If (lstLoot.Contains(cmbCategory.SelectedItem.ToString)) Then
                Try
                    dgvTreasure.Rows.Add(lstSRAM, lstVBA, lstBit, False, lstChest, lstLoot, sArray(4))
                Catch ex As Exception

                End Try
            End If
        Next
        GetData()
    End Sub

    Public Sub cbDebug_CheckedChanged() Handles cbDebug.CheckedChanged
        ' Debug mode shows or hides the address, bit and map columns together.
        cSRAM.Visible = cbDebug.Checked
        cVBA.Visible = cbDebug.Checked
        cBit.Visible = cbDebug.Checked
        cMapID.Visible = cbDebug.Checked
    End Sub



End Class
End Namespace
