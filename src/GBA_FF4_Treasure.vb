Namespace Pelnorix
Public Class GBA_FF4_Treasure
#Region "Treasure Script"
    Dim SRAM As Integer
    Dim VBA As Integer
    Dim Bit As Integer
    Dim Temp As String()
    Dim sCategory As Integer
    Dim sName As String
    Dim sType As String
    Dim sCategories As List(Of String)
    Public Sub Init() Handles Me.Load
        sCategories = New List(Of String) From {"All Items"}
        For i = 0 To GBA_FF4.Chests.Length - 1
            Try
                Temp = Split(GBA_FF4.Chests(i), " ")
                SRAM = Convert.ToInt32(Temp(0), 16)
                VBA = Convert.ToInt32(Temp(1), 16)
                Bit = Temp(2)
                sName = Temp(3)
                sType = Pandora.IO.Suffix(GBA_FF4.ChestMaps(Convert.ToInt32(Temp(4), 16)), " "c)
                ' The category is the category text before " - ", trimmed and added once, so
                ' "Items - Potion" gives "Items".
                If Not sCategories.Contains(Split(sType, " - ")(0).TrimEnd) Then sCategories.Add(Split(sType, " - ")(0).TrimEnd)
                ' Values must follow the grid's column order.
                dgvTreasure.Rows.Add(SRAM, VBA, Bit, False, sName, sType, Temp(4))
            Catch
            End Try
        Next
        cmbCategory.Items.Clear()
        cmbCategory.Items.AddRange(sCategories.ToArray)
        dgvTreasure.ContextMenuStrip = My.Forms.Main.cms
    End Sub
    Public Sub GetData()
        Pandora.IO.Read.Bitfield(dgvTreasure, False)
    End Sub
    Public Sub SetData()
        Pandora.IO.Write.Bitfield(dgvTreasure, False)
    End Sub
    Public Sub cmbCategory_SelectedIndexChanged() Handles cmbCategory.SelectedIndexChanged
        If Not Pandora.IO.Loaded Then Return
        ' Write the current rows' checkbox states to the save before clearing the grid, or edits
        ' made under the previous filter are lost.
        SetData()
        dgvTreasure.Rows.Clear()
        For i = 0 To GBA_FF4.Chests.Length - 1
            Try
                Temp = Split(GBA_FF4.Chests(i), " ")
                SRAM = Convert.ToInt32(Temp(0), 16)
                VBA = Convert.ToInt32(Temp(1), 16)
                Bit = Temp(2)
                sName = Temp(3)
                sType = Pandora.IO.Suffix(GBA_FF4.ChestMaps(Convert.ToInt32(Temp(4), 16)), " "c)
                If cmbCategory.SelectedIndex = 0 Then
                    dgvTreasure.Rows.Add(SRAM, VBA, Bit, False, sName, sType, Temp(4)) : Continue For
                Else
                    ' This is a substring match, not an exact category match.
                    If sType.Contains(cmbCategory.SelectedItem.ToString) Then
                        Try : dgvTreasure.Rows.Add(SRAM, VBA, Bit, False, sName, sType, Temp(4)) : Catch : End Try
                    End If
                End If
            Catch
            End Try
        Next
        ' Rows are added unchecked, so their opened states must be read back from the save.
        GetData()
    End Sub
    Public Sub cbDebug_CheckedChanged() Handles cbDebug.CheckedChanged
        cSRAM.Visible = cbDebug.Checked
        cVBA.Visible = cbDebug.Checked
        cBit.Visible = cbDebug.Checked
        cMapID.Visible = cbDebug.Checked
    End Sub
#End Region
End Class
End Namespace
