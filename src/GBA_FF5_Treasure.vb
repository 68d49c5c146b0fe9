Namespace Pelnorix
Public Class GBA_FF5_Treasure

    Private cIndex As Integer
    Private cArray() As String
    Private cSRAMAddress As Integer
    Private cVBAAddress As Integer
    Private cBitID As Integer
    Private cMapTile As String
    Private cMapName As String
    Private cCategoryList As List(Of String)

    ' Note: Thought about having one function handle all possible data,
    ' then read into each item and set each item to "read only" and change back colour.
    ' However, this would put the burden of how to handle the data to the user, I think for
    ' now this will be easier to understand when reading through source.

	Public Sub New()

		' This call is required by the designer.
		InitializeComponent()

	End Sub

    Sub Init() Handles MyBase.Load

        cCategoryList = New List(Of String)

        'Create current treasures and spawn location data
        For i As Integer = 0 To CurrentTreasure.Length - 1

            ' Any entry that fails to parse is skipped without a row.
            Try
                cArray = Split(CurrentTreasure(i), stringSeparator)

                cSRAMAddress = Convert.ToInt32(cArray(0), 16)
                cVBAAddress = Convert.ToInt32(cArray(1), 16)
                Int32.TryParse(cArray(2), cBitID)

                cMapTile = cArray(3)
                cMapName = Pandora.IO.Suffix(MapArray(Convert.ToInt32(cArray(4), 16)), " "c)

                ' The category is the map name before the first "-", trimmed, so "Town - Inn"
                ' gives "Town".
                If Not cCategoryList.Contains(Split(cMapName, "-")(0).TrimEnd) Then
                    cCategoryList.Add(Split(cMapName, "-")(0).TrimEnd)
                End If

                ' Values must follow the grid's column order: SRAM, VBA, Bit, tick, tile, map
                ' name, map ID.
                dgvTreasure.Rows.Add(cSRAMAddress, cVBAAddress, cBitID, False, cMapTile, cMapName, cArray(4))

            Catch

            End Try

        Next

        cmbCategory.Items.AddRange(cCategoryList.ToArray)
        dgvTreasure.ContextMenuStrip = My.Forms.Main.cms

    End Sub

    Sub GetData()

        Pandora.IO.Read.Bitfield(dgvTreasure, False)

    End Sub

    Sub SetData()

        Pandora.IO.Write.Bitfield(dgvTreasure, False)

    End Sub

    Sub cmbCategory_SelectedIndexChanged() Handles cmbCategory.SelectedIndexChanged

        ' Without a loaded save there is nothing to write back or read, so the list is left as it
        ' is.
        If Not Pandora.IO.Loaded Then

            Exit Sub

        End If

        ' Write the current ticks back to the save before the rows are cleared, or edits made in
        ' this view are lost when the filter changes.
        SetData()
        dgvTreasure.Rows.Clear()

        'Sort through an display only the selected categories
        For i As Integer = 0 To CurrentTreasure.Length - 1

            Try
                cArray = Split(CurrentTreasure(i), stringSeparator)

                cSRAMAddress = Convert.ToInt32(cArray(0), 16)
                cVBAAddress = Convert.ToInt32(cArray(1), 16)
                cBitID = CInt(cArray(2))

                cMapTile = cArray(3)
                cMapName = Pandora.IO.Suffix(MapArray(Convert.ToInt32(cArray(4), 16)), " "c)

                If cmbCategory.SelectedIndex = 0 Then

                    dgvTreasure.Rows.Add(cSRAMAddress, cVBAAddress, cBitID, False, cMapTile, cMapName, cArray(4))
                    Continue For

                End If

                ' This matches anywhere in the map name, not only its category part.
                If Not cMapName.Contains(cmbCategory.SelectedItem.ToString) Then

                    Continue For

                End If

                Try

                    dgvTreasure.Rows.Add(cSRAMAddress, cVBAAddress, cBitID, False, cMapTile, cMapName, cArray(4))

                Catch

                End Try

            Catch

            End Try

        Next

        ' Rows are re-added unticked, so the flags must be read back from the save here.
        GetData()

    End Sub

    Sub cbDebug_CheckedChanged() Handles cbDebug.CheckedChanged

        cSRAM.Visible = cbDebug.Checked
        cVBA.Visible = cbDebug.Checked
        cBit.Visible = cbDebug.Checked
        cMapID.Visible = cbDebug.Checked

    End Sub

End Class
End Namespace
