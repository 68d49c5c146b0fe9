Namespace Pelnorix
Public Class GBA_FF1_Story
    Dim [Type] As Integer
    Dim Data() As String
    Dim ByteOffset As Integer
    Dim Address As Integer
    Dim Bit As Integer
    Dim Modifier As String
    Dim Description As String

    Sub Init() Handles Me.Load
        For i = 0 To Story.Length - 1
            Data = Split(Story(i), ",")
            If Data(4) <> "ignore" Then
                ByteOffset = Convert.ToInt32(Data(0), 16)
                Address = Convert.ToInt32(Data(1), 16)
                Bit = Data(2)
                Modifier = Data(3).Replace("$", "&H")
                Description = Pandora.IO.Suffix(Type_Name(Convert.ToInt32(Data(4), 16)), " "c)
                ' Values must follow the grid's column order: byte, address, bit, tick, modifier,
                ' description, map ID.
                dgvStory.Rows.Add(ByteOffset, Address, Bit, False, Modifier, Description, Data(4))
            End If
        Next
        dgvStory.ContextMenuStrip = My.Forms.Main.cms
        cmbCategory.SelectedIndex = 0
    End Sub

    Sub GetData()

        Pandora.IO.Read.Bitfield(dgvStory, False)

    End Sub

    Sub SetData()

        Pandora.IO.Write.Bitfield(dgvStory, False)

    End Sub

    Sub cmbCategory_SelectedIndexChanged() Handles cmbCategory.SelectedIndexChanged

        ' Setting the index in Init fires this handler; nothing is written or rebuilt until a save
        ' is loaded.
        If Pandora.IO.Loaded = True Then

            ' Write the current ticks back before clearing, or changes made under the previous
            ' filter are lost when the rows are rebuilt.
            SetData()

            dgvStory.Rows.Clear()

            For i = 0 To Story.Length - 1
                Data = Split(Story(i), ",")
                If Data(4) <> "ignore" Then
                    ByteOffset = Convert.ToInt32(Data(0), 16)
                    Address = Convert.ToInt32(Data(1), 16)
                    Bit = Data(2)
                    Modifier = Data(3).Replace("$", "&H")
                    Description = Pandora.IO.Suffix(Type_Name(Convert.ToInt32(Data(4), 16)), " "c)

                    If cmbCategory.SelectedIndex = 0 Then
                        dgvStory.Rows.Add(ByteOffset, Address, Bit, False, Modifier, Description, Data(4))
                    Else
                        ' This is a substring match on the description.
                        If Description.Contains(cmbCategory.SelectedItem.ToString) Then
                            Try
                                dgvStory.Rows.Add(ByteOffset, Address, Bit, False, Modifier, Description, Data(4))
                            Catch
                            End Try
                        End If
                    End If
                End If
            Next
            ' Rows are added unticked, so the bit states must be read back in after the rebuild.
            GetData()
        End If
    End Sub

    Sub cbDebug_CheckedChanged() Handles cbDebug.CheckedChanged
        cSRAM.Visible = cbDebug.Checked
        cVBA.Visible = cbDebug.Checked
        cBit.Visible = cbDebug.Checked
        cMapID.Visible = cbDebug.Checked
    End Sub

End Class
End Namespace
