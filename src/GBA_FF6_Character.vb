Namespace Pelnorix
Public Class GBA_FF6_Character

    Sub New()
        Me.InitializeComponent()
    End Sub

    Sub Init() Handles Me.Load
        Pandora.IO.AddItems(GBA_FF6.CharID, Me.cmbID)
        Pandora.IO.AddItems(GBA_FF6.ModelID, Me.cmbModel)

        Pandora.IO.AddItems(GBA_FF6.EsperID, Me.cmbEsper)
        Pandora.IO.AddItems(GBA_FF6.HandID, Me.cmbRHand, Me.cmbLHand)
        Pandora.IO.AddItems(GBA_FF6.BodyID, Me.cmbBody)
        Pandora.IO.AddItems(GBA_FF6.HeadID, Me.cmbHead)
        Pandora.IO.AddItems(GBA_FF6.RelicID, Me.cmbRelic1, Me.cmbRelic2)

        Pandora.IO.AddItems(GBA_FF6.AbiList, Me.cmbCmd1, Me.cmbCmd2, Me.cmbCmd3, Me.cmbCmd4)

        Pandora.IO.AddItems(GBA_FF6.Spells, Me.clbAilments)
        Pandora.IO.AddItems(GBA_FF6.MagicList, Me.clbMagic)
    End Sub

    Sub GetSRAM()
        Pandora.IO.Read.Index(0 + Pandora.IO.CharMod, Me.cmbID, &HFFFF)
        Pandora.IO.Read.Index(1 + Pandora.IO.CharMod, Me.cmbModel, &HFFFF)

        Pandora.IO.Read.CustomText(2 + Pandora.IO.CharMod, 6, GBA_FF6.CharName, Me.tbName, 1)

        Pandora.IO.Read.Number(8 + Pandora.IO.CharMod, 8, Me.tbLevel, 0, False)
        Pandora.IO.Read.Number(9 + Pandora.IO.CharMod, 16, Me.tbCurHP, 0, False)
        Pandora.IO.Read.Number(11 + Pandora.IO.CharMod, 16, Me.tbMaxHP, 0, False)
        Pandora.IO.Read.Number(13 + Pandora.IO.CharMod, 16, Me.tbCurMP, 0, False)
        Pandora.IO.Read.Number(15 + Pandora.IO.CharMod, 16, Me.tbMaxMP, 0, False)
        Pandora.IO.Read.Number(17 + Pandora.IO.CharMod, 24, Me.tbExp, 0, False)

        Pandora.IO.Read.Bitfield(20 + Pandora.IO.CharMod, Me.clbAilments, 0)

        Pandora.IO.Read.Index(22 + Pandora.IO.CharMod, Me.cmbCmd1, &HFFFF)
        Pandora.IO.Read.Index(23 + Pandora.IO.CharMod, Me.cmbCmd2, &HFFFF)
        Pandora.IO.Read.Index(24 + Pandora.IO.CharMod, Me.cmbCmd3, &HFFFF)
        Pandora.IO.Read.Index(25 + Pandora.IO.CharMod, Me.cmbCmd4, &HFFFF)
        Pandora.IO.Read.Number(26 + Pandora.IO.CharMod, 8, Me.tbStr, 0, False)
        Pandora.IO.Read.Number(27 + Pandora.IO.CharMod, 8, Me.tbSpeed, 0, False)
        Pandora.IO.Read.Number(28 + Pandora.IO.CharMod, 8, Me.tbStam, 0, False)
        Pandora.IO.Read.Number(29 + Pandora.IO.CharMod, 8, Me.tbMagic, 0, False)

        Pandora.IO.Read.Index(30 + Pandora.IO.CharMod, Me.cmbEsper, &HFFFF)
        Pandora.IO.Read.Index(31 + Pandora.IO.CharMod, Me.cmbRHand, &HFFFF)
        Pandora.IO.Read.Index(32 + Pandora.IO.CharMod, Me.cmbLHand, &HFFFF)
        Pandora.IO.Read.Index(33 + Pandora.IO.CharMod, Me.cmbHead, &HFFFF)
        Pandora.IO.Read.Index(34 + Pandora.IO.CharMod, Me.cmbBody, &HFFFF)
        Pandora.IO.Read.Index(35 + Pandora.IO.CharMod, Me.cmbRelic1, &HFFFF)
        Pandora.IO.Read.Index(36 + Pandora.IO.CharMod, Me.cmbRelic2, &HFFFF)

        For i As Integer = 0 To 56
            Me.clbMagic.SetItemChecked(i, Pandora.IO.Read.Number(617 + GBA_FF6.CharMod + i, 8, 0, False) = 255)
        Next
    End Sub
    Sub SetSRAM()
        Pandora.IO.Write.CustomText(2 + Pandora.IO.CharMod, 6, GBA_FF6.CharName, Me.tbName, 1, 0)

        Pandora.IO.Write.Number(8 + Pandora.IO.CharMod, 8, Me.tbLevel, 0)
        Pandora.IO.Write.Number(9 + Pandora.IO.CharMod, 16, Me.tbCurHP, 0)
        Pandora.IO.Write.Number(11 + Pandora.IO.CharMod, 16, Me.tbMaxHP, 0)
        Pandora.IO.Write.Number(13 + Pandora.IO.CharMod, 16, Me.tbCurMP, 0)
        Pandora.IO.Write.Number(15 + Pandora.IO.CharMod, 16, Me.tbMaxMP, 0)
        Pandora.IO.Write.Number(17 + Pandora.IO.CharMod, 24, Me.tbExp, 0)

        Pandora.IO.Write.Bitfield(20 + Pandora.IO.CharMod, Me.clbAilments, 0)
        Pandora.IO.Write.Index(22 + Pandora.IO.CharMod, Me.cmbCmd1, &HFFFF)
        Pandora.IO.Write.Index(23 + Pandora.IO.CharMod, Me.cmbCmd2, &HFFFF)
        Pandora.IO.Write.Index(24 + Pandora.IO.CharMod, Me.cmbCmd3, &HFFFF)
        Pandora.IO.Write.Index(25 + Pandora.IO.CharMod, Me.cmbCmd4, &HFFFF)
        Pandora.IO.Write.Number(26 + Pandora.IO.CharMod, 8, Me.tbStr, 0)
        Pandora.IO.Write.Number(27 + Pandora.IO.CharMod, 8, Me.tbSpeed, 0)
        Pandora.IO.Write.Number(28 + Pandora.IO.CharMod, 8, Me.tbStam, 0)
        Pandora.IO.Write.Number(29 + Pandora.IO.CharMod, 8, Me.tbMagic, 0)
        Pandora.IO.Write.Index(30 + Pandora.IO.CharMod, Me.cmbEsper, &HFFFF)
        Pandora.IO.Write.Index(31 + Pandora.IO.CharMod, Me.cmbRHand, &HFFFF)
        Pandora.IO.Write.Index(32 + Pandora.IO.CharMod, Me.cmbLHand, &HFFFF)
        Pandora.IO.Write.Index(33 + Pandora.IO.CharMod, Me.cmbHead, &HFFFF)
        Pandora.IO.Write.Index(34 + Pandora.IO.CharMod, Me.cmbBody, &HFFFF)
        Pandora.IO.Write.Index(35 + Pandora.IO.CharMod, Me.cmbRelic1, &HFFFF)
        Pandora.IO.Write.Index(36 + Pandora.IO.CharMod, Me.cmbRelic2, &HFFFF)

        For i As Integer = 0 To 56
            If Me.clbMagic.GetItemChecked(i) Then
                Pandora.IO.Write.Number(617 + GBA_FF6.CharMod + i, 8, 255, 0, False)
            Else
                Pandora.IO.Write.Number(617 + GBA_FF6.CharMod + i, 8, 0, 0, False)
            End If
        Next
    End Sub

    Sub GetVBA()
        Pandora.IO.Read.Index(5632 + Pandora.IO.CharMod, Me.cmbID, &HFFFF)
        Pandora.IO.Read.Index(5633 + Pandora.IO.CharMod, Me.cmbModel, &HFFFF)

        Pandora.IO.Read.CustomText(5634 + Pandora.IO.CharMod, 6, GBA_FF6.CharName, Me.tbName, 1)

        Pandora.IO.Read.Number(5640 + Pandora.IO.CharMod, 8, Me.tbLevel, 0, False)
        Pandora.IO.Read.Number(5641 + Pandora.IO.CharMod, 16, Me.tbCurHP, 0, False)
        Pandora.IO.Read.Number(5643 + Pandora.IO.CharMod, 16, Me.tbMaxHP, 0, False)
        Pandora.IO.Read.Number(5645 + Pandora.IO.CharMod, 16, Me.tbCurMP, 0, False)
        Pandora.IO.Read.Number(5647 + Pandora.IO.CharMod, 16, Me.tbMaxMP, 0, False)
        Pandora.IO.Read.Number(5649 + Pandora.IO.CharMod, 24, Me.tbExp, 0, False)

        Pandora.IO.Read.Bitfield(5652 + Pandora.IO.CharMod, Me.clbAilments, 0)

        Pandora.IO.Read.Index(5654 + Pandora.IO.CharMod, Me.cmbCmd1, &HFFFF)
        Pandora.IO.Read.Index(5655 + Pandora.IO.CharMod, Me.cmbCmd2, &HFFFF)
        Pandora.IO.Read.Index(5656 + Pandora.IO.CharMod, Me.cmbCmd3, &HFFFF)
        Pandora.IO.Read.Index(5657 + Pandora.IO.CharMod, Me.cmbCmd4, &HFFFF)
        Pandora.IO.Read.Number(5658 + Pandora.IO.CharMod, 8, Me.tbStr, 0, False)
        Pandora.IO.Read.Number(5659 + Pandora.IO.CharMod, 8, Me.tbSpeed, 0, False)
        Pandora.IO.Read.Number(5660 + Pandora.IO.CharMod, 8, Me.tbStam, 0, False)
        Pandora.IO.Read.Number(5661 + Pandora.IO.CharMod, 8, Me.tbMagic, 0, False)

        Pandora.IO.Read.Index(5662 + Pandora.IO.CharMod, Me.cmbEsper, &HFFFF)
        Pandora.IO.Read.Index(5663 + Pandora.IO.CharMod, Me.cmbRHand, &HFFFF)
        Pandora.IO.Read.Index(5664 + Pandora.IO.CharMod, Me.cmbLHand, &HFFFF)
        Pandora.IO.Read.Index(5665 + Pandora.IO.CharMod, Me.cmbHead, &HFFFF)
        Pandora.IO.Read.Index(5666 + Pandora.IO.CharMod, Me.cmbBody, &HFFFF)
        Pandora.IO.Read.Index(5667 + Pandora.IO.CharMod, Me.cmbRelic1, &HFFFF)
        Pandora.IO.Read.Index(5668 + Pandora.IO.CharMod, Me.cmbRelic2, &HFFFF)

        For i As Integer = 0 To 56
            Me.clbMagic.SetItemChecked(i, Pandora.IO.Read.Number(6249 + GBA_FF6.CharMod + i, 8, 0, False) = 255)
        Next
    End Sub
    Sub SetVBA()
        Pandora.IO.Write.CustomText(5634 + Pandora.IO.CharMod, 6, GBA_FF6.CharName, Me.tbName, 1, 0)

        Pandora.IO.Write.Number(5640 + Pandora.IO.CharMod, 8, Me.tbLevel, 0)
        Pandora.IO.Write.Number(5641 + Pandora.IO.CharMod, 16, Me.tbCurHP, 0)
        Pandora.IO.Write.Number(5643 + Pandora.IO.CharMod, 16, Me.tbMaxHP, 0)
        Pandora.IO.Write.Number(5645 + Pandora.IO.CharMod, 16, Me.tbCurMP, 0)
        Pandora.IO.Write.Number(5647 + Pandora.IO.CharMod, 16, Me.tbMaxMP, 0)
        Pandora.IO.Write.Number(5649 + Pandora.IO.CharMod, 24, Me.tbExp, 0)

        Pandora.IO.Write.Bitfield(5652 + Pandora.IO.CharMod, Me.clbAilments, 0)
        Pandora.IO.Write.Index(5654 + Pandora.IO.CharMod, Me.cmbCmd1, &HFFFF)
        Pandora.IO.Write.Index(5655 + Pandora.IO.CharMod, Me.cmbCmd2, &HFFFF)
        Pandora.IO.Write.Index(5656 + Pandora.IO.CharMod, Me.cmbCmd3, &HFFFF)
        Pandora.IO.Write.Index(5657 + Pandora.IO.CharMod, Me.cmbCmd4, &HFFFF)
        Pandora.IO.Write.Number(5658 + Pandora.IO.CharMod, 8, Me.tbStr, 0)
        Pandora.IO.Write.Number(5659 + Pandora.IO.CharMod, 8, Me.tbSpeed, 0)
        Pandora.IO.Write.Number(5660 + Pandora.IO.CharMod, 8, Me.tbStam, 0)
        Pandora.IO.Write.Number(5661 + Pandora.IO.CharMod, 8, Me.tbMagic, 0)
        Pandora.IO.Write.Index(5662 + Pandora.IO.CharMod, Me.cmbEsper, &HFFFF)
        Pandora.IO.Write.Index(5663 + Pandora.IO.CharMod, Me.cmbRHand, &HFFFF)
        Pandora.IO.Write.Index(5664 + Pandora.IO.CharMod, Me.cmbLHand, &HFFFF)
        Pandora.IO.Write.Index(5665 + Pandora.IO.CharMod, Me.cmbHead, &HFFFF)
        Pandora.IO.Write.Index(5666 + Pandora.IO.CharMod, Me.cmbBody, &HFFFF)
        Pandora.IO.Write.Index(5667 + Pandora.IO.CharMod, Me.cmbRelic1, &HFFFF)
        Pandora.IO.Write.Index(5668 + Pandora.IO.CharMod, Me.cmbRelic2, &HFFFF)

        For i As Integer = 0 To 56
            If Me.clbMagic.GetItemChecked(i) Then
                Pandora.IO.Write.Number(6249 + GBA_FF6.CharMod + i, 8, 255, 0, False)
            Else
                Pandora.IO.Write.Number(6249 + GBA_FF6.CharMod + i, 8, 0, 0, False)
            End If
        Next
    End Sub

    Sub SelectAllItems(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectAll.Click
        Dim lb As CheckedListBox = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl

        For i As Integer = 0 To lb.Items.Count - 1
            lb.SetItemChecked(i, True)
        Next
    End Sub
    Sub DeselectAllItems(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeselectAll.Click
        Dim lb As CheckedListBox = CType(CType(sender, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl

        For i As Integer = 0 To lb.Items.Count - 1
            lb.SetItemChecked(i, False)
        Next
    End Sub

    Private Sub Selected(ByVal sender As Object, ByVal e As EventArgs) Handles cmbChar.SelectedIndexChanged
        If Pandora.IO.Loaded = True Then
            Select Case Pandora.IO.SaveType
                Case 0
                    SetSRAM()
                    ' IMPORTANT TO PUT HERE!!! Else, screw up!
                    Pandora.IO.CurChar = Me.cmbChar.SelectedIndex
                    Pandora.IO.CharMod = Pandora.IO.Library(Pandora.IO.CurSlot) + (Pandora.IO.CurChar * Pandora.IO.CharSkip)
                    GBA_FF6.CharMod = Pandora.IO.Library(Pandora.IO.CurSlot) + (Pandora.IO.CurChar * 64)
                    GetSRAM()
                Case 1
                    SetVBA()
                    ' IMPORTANT TO PUT HERE!!! Else, screw up!
                    Pandora.IO.CurChar = Me.cmbChar.SelectedIndex
                    Pandora.IO.CharMod = (Pandora.IO.CurChar * Pandora.IO.CharSkip)
                    GBA_FF6.CharMod = Pandora.IO.CurChar * 64
                    GetVBA()
            End Select
        End If
    End Sub

End Class
End Namespace
