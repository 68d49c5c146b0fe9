' Lists treasure flags in a grid built from GBA_FF2.GBA_Array_File, whose comma-separated entries
' give hex SRAM and VBA offsets, a bit, a name and a hex index into GBA_FF2.Dictionary_Array_File
' for the type. A category change writes checkbox states back, rebuilds the filtered rows, then
' reads them again. Any entry that throws while parsing is skipped.
Namespace Pelnorix
Public Class GBA_FF2_Treasure
    Dim ts As Integer
    Dim data As String()
    Dim SRAM As Integer
    Dim VBA As Integer
    Dim Bit As Integer
    Dim sName As String
    Dim sType As String
    Dim totalitems As List(Of String)

    Public Sub Init() Handles Me.Load
        totalitems = New List(Of String)
        For i As Integer = 0 To GBA_FF2.GBA_Array_File.Length - 1
            Try
                data = Split(GBA_FF2.GBA_Array_File(i), ",")

                SRAM = Convert.ToInt32(data(0), 16)
                VBA = Convert.ToInt32(data(1), 16)
                Bit = data(2)
                sName = data(3)
                sType = Pandora.IO.Suffix(GBA_FF2.Dictionary_Array_File(Convert.ToInt32(data(4), 16)), " "c)

                ' Records each type's first space-separated word once; a repeated word adds
                ' nothing.
                If totalitems.Contains(Split(sType, " ")(0).TrimEnd()) = False Then totalitems.Add(Split(sType, " ")(0).TrimEnd())
                ' Cell order must match the rows added in cmbCategory_SelectedIndexChanged; the
                ' fourth cell starts unchecked.
                dgvTreasure.Rows.Add(SRAM, VBA, Bit, False, sName, sType, data(4))
            Catch

            End Try

        Next

        dgvTreasure.ContextMenuStrip = My.Forms.Main.cms

    End Sub

    Public Sub GetData()
        Pandora.IO.Read.Bitfield(dgvTreasure, True)

    End Sub

    Public Sub SetData()
        Pandora.IO.Write.Bitfield(dgvTreasure, True)

    End Sub

    Public Sub cmbCategory_SelectedIndexChanged() Handles cmbCategory.SelectedIndexChanged
        ' With nothing loaded, the handler stops before SetData.
        If Pandora.IO.Loaded = False Then Exit Sub
        ' Saves checkbox states before Rows.Clear, so edits in rows about to be removed are kept.
        SetData()
        dgvTreasure.Rows.Clear()

        For i As Integer = 0 To GBA_FF2.GBA_Array_File.Length - 1
            Try
                data = Split(GBA_FF2.GBA_Array_File(i), ",")

                SRAM = Convert.ToInt32(data(0), 16)
                VBA = Convert.ToInt32(data(1), 16)
                Bit = data(2)
                sName = data(3)
                sType = Pandora.IO.Suffix(GBA_FF2.Dictionary_Array_File(Convert.ToInt32(data(4), 16)), " "c)


                If cmbCategory.SelectedItem.ToString = "All" Then
                    dgvTreasure.Rows.Add(SRAM, VBA, Bit, False, sName, sType, data(4))
                Else
                    ' Matches a substring anywhere in the full type text, not just its first word.
                    If sType.Contains(cmbCategory.SelectedItem.ToString) Then
                        Try
                            dgvTreasure.Rows.Add(SRAM, VBA, Bit, False, sName, sType, data(4))

                        Catch

                        End Try

                    End If

                End If

            Catch

            End Try

        Next

        ' Reloads the flags for only the rows now shown.
        GetData()
    End Sub

    Public Sub cbDebug_CheckedChanged() Handles cbDebug.CheckedChanged
        ' The debug box toggles the offset, bit and map ID columns together.
        cSRAM.Visible = cbDebug.Checked
        cVBA.Visible = cbDebug.Checked
        cBit.Visible = cbDebug.Checked
        cMapID.Visible = cbDebug.Checked

    End Sub

End Class
End Namespace
