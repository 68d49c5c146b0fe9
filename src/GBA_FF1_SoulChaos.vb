' Reads up to 40 eight-byte records starting at offset 9404 and lists each record's first two
' bytes in dgvSoul, naming the first byte through GBA_FF1.BattleMons. The 16-bit value at 9724
' decides how many rows appear (5, 10 or 40) and which treasure list applies. Selecting a row
' fills clbTreasures with that row's treasure names, then checks them from the bits of the
' record's third byte. Load fills cmbSoulMap first so a row's name can be selected there.
Namespace Pelnorix
Public Class GBA_FF1_SoulChaos
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Dim enc(40), items(40), gil(40) As Integer
    Public Sub GetData()
        dgvSoul.Rows.Clear()
        For x As Integer = 0 To 39
            ' Record x starts at 9404 + 8x; for x = 3 that is 9428, with items at 9429 and the
            ' third byte at 9430.
            enc(x) = Pandora.IO.Read.Number((9404 + (x * 8)), 8, 0, False)
            items(x) = Pandora.IO.Read.Number((9405 + (x * 8)), 8, 0, False)
            gil(x) = Pandora.IO.Read.Number((9406 + (x * 8)), 8, 0, False)
        Next
        Dim llID As Integer = Pandora.IO.Read.Number(9724, 16, 0, False)
        If llID = 25730 Then
            For x As Integer = 0 To 4
                dgvSoul.Rows.Add(GBA_FF1.BattleMons.Item(enc(x)), items(x))
            Next
        ElseIf llID = 26498 Then
            For x As Integer = 0 To 9
                dgvSoul.Rows.Add(GBA_FF1.BattleMons.Item(enc(x)), items(x))
            Next
        ElseIf llID = 30338 Then
            For x As Integer = 0 To 39
                dgvSoul.Rows.Add(GBA_FF1.BattleMons.Item(enc(x)), items(x))
            Next
        End If
    End Sub
    Private Sub dgvSoul_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvSoul.SelectionChanged
        clbTreasures.Items.Clear()
        Try
            Dim llID As Integer = Pandora.IO.Read.Number(9724, 16, 0, False)
            If llID = 25730 Then
                clbTreasures.Items.AddRange(Split(GBA_FF1.Treasures(dgvSoul.CurrentRow.Index), vbCrLf))
            ElseIf llID = 26498 Then
                clbTreasures.Items.AddRange(Split(GBA_FF1.Treasures_PSX(dgvSoul.CurrentRow.Index), vbCrLf))
            ElseIf llID = 30338 Then
                clbTreasures.Items.AddRange(Split(GBA_FF1.Treasures_PSX(dgvSoul.CurrentRow.Index), vbCrLf))
            Else
                Exit Sub
            End If
        Catch
        End Try
        If dgvSoul.CurrentRow Is Nothing Then Exit Sub
        Pandora.IO.Read.Bitfield((9406 + (dgvSoul.CurrentRow.Index * 8)), clbTreasures, 0)
        cmbSoulMap.SelectedItem = dgvSoul.CurrentRow.Cells(0).Value
        tbSoulEntrance.Value = CInt(dgvSoul.CurrentRow.Cells(1).Value)
    End Sub
    Private Sub GBA_FF1_SoulChaos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Pandora.IO.AddItems(GBA_FF1.BattleMons, cmbSoulMap)
    End Sub
End Class
End Namespace
