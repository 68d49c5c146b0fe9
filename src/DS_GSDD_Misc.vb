' Moves a 32-bit coin count and two times shown as hours, minutes and seconds between text boxes
' and fixed positions through Pandora.IO: GetData fills the boxes and SetData writes them back.
' Four buttons set or clear two separate 23-byte ranges.
Namespace Pelnorix
Public Class DS_GSDD_Misc

    Public Sub New()
        ' Chiamata obbligatoria per la finestra di progettazione.
        InitializeComponent()
    End Sub

#Region "Sub"
    Public Sub GetData()

        ' SetData writes the same position with the same width, so the two must stay in step.
        Pandora.IO.Read.Number(515372, 32, tbCoins, 0, False)

        ' The time is kept as a frame count and is split across three boxes.
        Pandora.IO.GetTimeFromFrames(496032, tbHours, tbMins, tbSecs)
        Pandora.IO.GetTimeFromFrames(503860, tbPsyHours, tbPsyMins, tbPsySecs)

    End Sub

    Public Sub SetData()

        Pandora.IO.Write.Number(515372, 32, tbCoins, 0)

        Pandora.IO.SetTimeInFrames(496032, tbHours, tbMins, tbSecs)
        Pandora.IO.SetTimeInFrames(503860, tbPsyHours, tbPsyMins, tbPsySecs)

    End Sub

#End Region

#Region "Encyclopedia"
    Public Sub EncyclopediaFull()
        ' 0 To 22 is inclusive, so each of the 23 bytes from 507628 to 507650 gets all eight bits
        ' set.
        For i As Integer = 0 To 22
            Pandora.IO.Write.Number(507628 + i, 8, 255, 0, False)
        Next i
    End Sub

    Public Sub EncyclopediaEmpty()
        For i As Integer = 0 To 22
            Pandora.IO.Write.Number(507628 + i, 8, 0, 0, False)
        Next i
    End Sub

    Public Sub EncyclopediaRead()
        For i As Integer = 0 To 22
            ' This range starts 48 past the first one and ends at 507698.
            Pandora.IO.Write.Number(507676 + i, 8, 255, 0, False)
        Next i
    End Sub

    Public Sub EncyclopediaUnread()
        For i As Integer = 0 To 22
            Pandora.IO.Write.Number(507676 + i, 8, 0, 0, False)
        Next i
    End Sub

    Private Sub btnNoEncRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNoEncRead.Click
        EncyclopediaUnread()
    End Sub

    Private Sub btnNoEncFull_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNoEncFull.Click
        EncyclopediaEmpty()
    End Sub

    Private Sub btnEncRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEncRead.Click
        EncyclopediaRead()
    End Sub

    Private Sub btnEncFull_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEncFull.Click
        EncyclopediaFull()
    End Sub

#End Region

End Class
End Namespace
