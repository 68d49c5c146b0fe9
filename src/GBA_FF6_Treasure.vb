Namespace Pelnorix
Public Class GBA_FF6_Treasure
    Dim SRAM As Integer
    Dim VBA As Integer
    Dim Bit As Integer
    Dim Temp As String()
    Dim sName As String
    Dim sType As String
    Dim sCategories As List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    ' Rows come from GBA_FF6.Chests, "SRAMhex VBAhex bit Name MapIDhex", one a chest flag.
    Public Sub Init() Handles Me.Load
        ' "All Chests" sits at index 0, and the filter below treats that index as showing every
        ' row. The other categories follow in the order the rows first name them.
        sCategories = New List(Of String) From {"All Chests"}
        For i = 0 To GBA_FF6.Chests.Length - 1
            Temp = Split(GBA_FF6.Chests(i), " ")
            SRAM = Convert.ToInt32(Temp(0), 16)
            VBA = Convert.ToInt32(Temp(1), 16)
            Bit = CInt(Temp(2))
            sName = Temp(3)
            ' The hex map ID is an index into ChestMaps, so "0A" reads ChestMaps(10). The category
            ' is that entry's text after its first space.
            sType = Pandora.IO.Suffix(GBA_FF6.ChestMaps(Convert.ToInt32(Temp(4), 16)), " "c)
            If Not sCategories.Contains(sType) Then sCategories.Add(sType)
            ' Values follow the grid's columns: SRAM, VBA, bit, tick, name, map, map ID.
            dgvTreasure.Rows.Add(SRAM, VBA, Bit, False, sName, sType, Temp(4))
        Next
        cmbCategory.Items.Clear()
        cmbCategory.Items.AddRange(sCategories.ToArray)
        dgvTreasure.ContextMenuStrip = My.Forms.Main.cms
    End Sub

    Public Sub GetData()
        ' Passing False takes column 0 plus the slot's Library base for a battery save, or column
        ' 1 for a save state.
        Pandora.IO.Read.Bitfield(dgvTreasure, False)
    End Sub

    Public Sub SetData()
        Pandora.IO.Write.Bitfield(dgvTreasure, False)
    End Sub

    Public Sub cmbCategory_SelectedIndexChanged() Handles cmbCategory.SelectedIndexChanged
        ' Until a file is loaded, picking a category changes only the combo, and every row stays
        ' listed.
        If Not Pandora.IO.Loaded Then Return
        ' The ticks shown go to the save before the rows are replaced, and are read back after.
        SetData()
        dgvTreasure.Rows.Clear()
        For i = 0 To GBA_FF6.Chests.Length - 1
            Temp = Split(GBA_FF6.Chests(i), " ")
            sType = Pandora.IO.Suffix(GBA_FF6.ChestMaps(Convert.ToInt32(Temp(4), 16)), " "c)
            If cmbCategory.SelectedIndex = 0 OrElse sType = cmbCategory.SelectedItem.ToString Then
                dgvTreasure.Rows.Add(Convert.ToInt32(Temp(0), 16), Convert.ToInt32(Temp(1), 16), CInt(Temp(2)), False, Temp(3), sType, Temp(4))
            End If
        Next
        ' Only the ticks of the new, filtered rows are read back from the buffer.
        GetData()
    End Sub

    Public Sub cbDebug_CheckedChanged() Handles cbDebug.CheckedChanged
        ' Only these four columns are toggled.
        cSRAM.Visible = cbDebug.Checked
        cVBA.Visible = cbDebug.Checked
        cBit.Visible = cbDebug.Checked
        cMapID.Visible = cbDebug.Checked
    End Sub
End Class
End Namespace
