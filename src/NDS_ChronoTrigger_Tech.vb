Imports Pandora

Namespace Pelnorix
Public Class NDS_ChronoTrigger_Tech

#Region "Declarations"

    Dim Offset As Integer
    Dim Data() As String
    Dim orIndex As Integer
    Dim B, vBit As Integer
    Dim tName, tScriptName As String

#End Region

#Region "Routines"

    ''' <summary>
    ''' Every row starts unticked; ticks come from the save only through GetData.
    ''' </summary>
    Public Sub Init() Handles Me.Load

        For I As Integer = 0 To Technicals.Length - 1

            Try

                ' Each entry is "hex value; bit; name; note". An entry with fewer than four fields
                ' or bad hex throws and is skipped by the empty Catch.
                Data = Split(Technicals(I), "; ")

                ' Hex text, e.g. "1A" gives 26.
                B = Convert.ToInt32(Data(0), 16)
                vBit = CInt(Data(1))
                tName = Data(2)
                tScriptName = Data(3)

                ' Only add Treasure Data that is NOT empty
                If tName <> String.Empty Then dgvTreasure.Rows.Add(String.Empty, B, vBit, False, tName, tScriptName)

            Catch

            End Try

        Next

        ' Add the Cell ContextMenuStrip
        dgvTreasure.ContextMenuStrip = My.Forms.Main.cms

    End Sub

    Public Sub GetData()

        ' Use the Bitfield function for reading Data
        Pandora.IO.Read.Bitfield(dgvTreasure, False)

    End Sub

    Public Sub SetData()

        ' Use the Bitfield function for Writing Data
        Pandora.IO.Write.Bitfield(dgvTreasure, False)

    End Sub

    ''' <summary>
    ''' Writes the ticks of the shown rows back first, since clearing the table loses them. GetData
    ''' then ticks the rebuilt rows from the save.
    ''' </summary>
    Public Sub cmbCategory_SelectedIndexChanged() Handles cmbCategory.SelectedIndexChanged

        ' Record Changed Data
        SetData()

        ' Clear Table
        dgvTreasure.Rows.Clear()

        ' Populate Table with Data.
        For I As Integer = 0 To Technicals.Length - 1

            Try

                Data = Split(Technicals(I), "; ")

                B = Convert.ToInt32(Data(0), 16)
                vBit = CInt(Data(1))
                tName = Data(2)
                ' The note is also the category filter, matched as a substring, so "Item" also
                ' shows "Key Item" and "Odd-Item" rows.
                tScriptName = Data(3)

                ' Based on Selected Item...
                If cmbCategory.SelectedIndex = 0 Then ' Show everything! w00t!

                    ' Only add Treasure Data that is NOT empty
                    If tName <> String.Empty Then dgvTreasure.Rows.Add(String.Empty, B, vBit, False, tName, tScriptName)

                Else

                    ' Populate Table only with matching Category
                    If tScriptName.Contains(cmbCategory.SelectedItem.ToString) Then

                        ' Only add Treasure Data that is NOT empty
                        If tName <> String.Empty Then dgvTreasure.Rows.Add(String.Empty, B, vBit, False, tName, tScriptName)

                    End If

                End If

            Catch

            End Try

        Next

        ' Display Data.
        GetData()

    End Sub

#End Region

#Region "Handles"

    Private Sub cbDebug_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDebug.CheckedChanged

        ' Data Debug for these columns
        cVBA.Visible = cbDebug.Checked
        cBit.Visible = cbDebug.Checked

    End Sub

#End Region

End Class
End Namespace
