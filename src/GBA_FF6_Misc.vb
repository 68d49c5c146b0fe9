' Shows and edits the current save's hours, minutes, seconds, steps, gil, map position and four
' party slots through text boxes and combo boxes. Reload fills the controls through GetSRAM or
' GetVBA, chosen by Pandora.IO.SaveType, and SaveChanges writes them back through SetSRAM or
' SetVBA. SaveType 0 adds each offset to the current slot's base in Pandora.IO.Library, while
' SaveType 1 uses fixed addresses. Party membership is held in sixteen flag bytes, one per combo
' index, which are decoded with bit masks and rewritten after clearing. The location box can
' overwrite X, Y and map with an entry from GBA_FF6.Locations, and unchecking it reads them back
' from the save.
Namespace Pelnorix
Public Class GBA_FF6_Misc
   Public Sub New()
      InitializeComponent()
   End Sub

   Public Sub GetSRAM()
      ' SRAM offsets are relative to the current slot's base in Library. The VBA routines use fixed
      ' addresses.
      Pandora.IO.Read.Number(&H263 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbHours, 0, False)
      Pandora.IO.Read.Number(&H264 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbMin, 0, False)
      Pandora.IO.Read.Number(&H265 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbSec, 0, False)
      Pandora.IO.Read.Number(&H266 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbSteps, 0, False)
      Pandora.IO.Read.Number(&H260 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbGil, 0, False)
      Pandora.IO.Read.Number(&H9C0 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbX, 0, False)
      Pandora.IO.Read.Number(&H9C1 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbY, 0, False)
      Pandora.IO.Read.Number(&H964 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbMap, 0, False)

      ' Masks are tested from most bits to fewest. &H59 holds every bit of &H51, &H49 and &H41, so
      ' a byte of &H59 would match all four masks and must be caught first. A byte of &H51 matches
      ' &H51 and &H41 but not &H49. If several bytes match one mask, the highest index wins. A
      ' combo that no byte matches keeps its old selection.
      For i = 0 To 15
         Select Case True
            Case (Pandora.IO.Read.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + i, 8, 0, False) And &H59) = &H59
               cmbParty4.SelectedIndex = i
            Case (Pandora.IO.Read.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + i, 8, 0, False) And &H51) = &H51
               cmbParty3.SelectedIndex = i
            Case (Pandora.IO.Read.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + i, 8, 0, False) And &H49) = &H49
               cmbParty2.SelectedIndex = i
            Case (Pandora.IO.Read.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + i, 8, 0, False) And &H41) = &H41
               cmbParty1.SelectedIndex = i
         End Select
      Next
   End Sub

   Public Sub GetVBA()
      Pandora.IO.Read.Number(&H21B, 8, tbHours, 0, False)
      Pandora.IO.Read.Number(&H21C, 8, tbMin, 0, False)
      Pandora.IO.Read.Number(&H21D, 8, tbSec, 0, False)
      Pandora.IO.Read.Number(&H1866, 24, tbSteps, 0, False)
      Pandora.IO.Read.Number(&H1860, 24, tbGil, 0, False)
      Pandora.IO.Read.Number(&H1F64, 8, tbMap, 0, False)

      ' The test reads the text that the line above just put in tbMap, so the map has to be read
      ' before X and Y.
      If tbMap.Text = "ColossalCave" Then
         Pandora.IO.Read.Number(&H1F60, 8, tbX, 0, False)
         Pandora.IO.Read.Number(&H1F61, 8, tbY, 0, False)
      Else
         Pandora.IO.Read.Number(&H1FC0, 8, tbX, 0, False)
         Pandora.IO.Read.Number(&H1FC1, 8, tbY, 0, False)
      End If

      For i = 0 To 15
         Select Case True
            Case (Pandora.IO.Read.Number(&H1850 + i, 8, 0, False) And &H59) = &H59
               cmbParty4.SelectedIndex = i
            Case (Pandora.IO.Read.Number(&H1850 + i, 8, 0, False) And &H51) = &H51
               cmbParty3.SelectedIndex = i
            Case (Pandora.IO.Read.Number(&H1850 + i, 8, 0, False) And &H49) = &H49
               cmbParty2.SelectedIndex = i
            Case (Pandora.IO.Read.Number(&H1850 + i, 8, 0, False) And &H41) = &H41
               cmbParty1.SelectedIndex = i
         End Select
      Next
   End Sub

   Public Sub SetSRAM()
      Pandora.IO.Write.Number(&H263 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbHours, 0)
      Pandora.IO.Write.Number(&H264 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbMin, 0)
      Pandora.IO.Write.Number(&H265 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbSec, 0)
      Pandora.IO.Write.Number(&H266 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbSteps, 0)
      Pandora.IO.Write.Number(&H260 + Pandora.IO.Library(Pandora.IO.CurSlot), 24, tbGil, 0)
      Pandora.IO.Write.Number(&H9C0 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbX, 0)
      Pandora.IO.Write.Number(&H9C1 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbY, 0)
      Pandora.IO.Write.Number(&H964 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbMap, 0)

      ' Clearing all sixteen bytes first drops the flags of members no longer chosen. Without it,
      ' those bytes would decode as party members again on the next read.
      For i = 0 To 15
         Pandora.IO.Write.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + i, 8, 0L, 0, False)
      Next

      ' An index of -1 means no selection, so that slot is written nowhere. Party 1 gets &HC1,
      ' which on reading matches only the &H41 mask and so comes back as party 1. If two combos
      ' share an index, the later write here wins, so party 4 overrides party 1.
      If cmbParty1.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + cmbParty1.SelectedIndex, 8, &HC1L, 0, False)
      If cmbParty2.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + cmbParty2.SelectedIndex, 8, &H49L, 0, False)
      If cmbParty3.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + cmbParty3.SelectedIndex, 8, &H51L, 0, False)
      If cmbParty4.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H250 + Pandora.IO.Library(Pandora.IO.CurSlot) + cmbParty4.SelectedIndex, 8, &H59L, 0, False)
   End Sub

   Public Sub SetVBA()
      Pandora.IO.Write.Number(&H21B, 8, tbHours, 0)
      Pandora.IO.Write.Number(&H21C, 8, tbMin, 0)
      Pandora.IO.Write.Number(&H21D, 8, tbSec, 0)
      Pandora.IO.Write.Number(&H1866, 24, tbSteps, 0)
      Pandora.IO.Write.Number(&H1860, 24, tbGil, 0)

      ' Unlike in GetVBA, this test sees tbMap as edited, because the map byte is written only
      ' after the coordinates.
      If tbMap.Text = "ColossalCave" Then
         Pandora.IO.Write.Number(&H1F60, 8, tbX, 0)
         Pandora.IO.Write.Number(&H1F61, 8, tbY, 0)
      Else
         Pandora.IO.Write.Number(&H1FC0, 8, tbX, 0)
         Pandora.IO.Write.Number(&H1FC1, 8, tbY, 0)
      End If
      Pandora.IO.Write.Number(&H1F64, 8, tbMap, 0)

      ' This is the same clearing as in SetSRAM, done at the fixed party bytes.
      For i = 0 To 15
         Pandora.IO.Write.Number(&H1850 + i, 8, 0L, 0, False)
      Next

      If cmbParty1.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H1850 + cmbParty1.SelectedIndex, 8, &HC1L, 0, False)
      If cmbParty2.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H1850 + cmbParty2.SelectedIndex, 8, &H49L, 0, False)
      If cmbParty3.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H1850 + cmbParty3.SelectedIndex, 8, &H51L, 0, False)
      If cmbParty4.SelectedIndex <> -1 Then Pandora.IO.Write.Number(&H1850 + cmbParty4.SelectedIndex, 8, &H59L, 0, False)
   End Sub

   Private Sub Form_Closing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
      ' Cancelling the close and hiding the form keeps this instance and its control values for
      ' the next time it is shown.
      e.Cancel = True
      Hide()
   End Sub

   Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      ' Each item's index in cmbLocation matches its entry's position in Locations, and only the
      ' part before '/' is listed.
      For Each s In GBA_FF6.Locations
         cmbLocation.Items.Add(Pandora.IO.Prefix(s, "/"c))
      Next

      cmbLocation.SelectedIndex = -1
   End Sub

   Private Sub cmbLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLocation.SelectedIndexChanged
      ' This guard also stops the lookup when the index is set to -1. At that index SelectedItem
      ' is Nothing, and ToString would throw.
      If Not cbLocation.Checked Then Exit Sub

      Dim c = cmbLocation.SelectedItem.ToString
      Dim s = String.Empty

      ' Each Locations entry is split at '/'. The part before it is the list name. The part after it must
      ' hold at least six characters, taken in pairs as X, Y and map, or Substring throws. With
      ' duplicate names the last entry wins.
      For Each u In GBA_FF6.Locations
         If Pandora.IO.Prefix(u, "/"c) = c Then
            s = Pandora.IO.Suffix(u, "/"c)
            ' For example, a suffix "123456" gives X "12", Y "34" and map "56". Any characters
            ' after the sixth are ignored.
            tbX.Text = s.Substring(0, 2)
            tbY.Text = s.Substring(2, 2)
            tbMap.Text = s.Substring(4, 2)
         End If
      Next
   End Sub

   Private Sub cbLocation_CheckedChanged(sender As Object, e As EventArgs) Handles cbLocation.CheckedChanged
      gbLocation.Enabled = cbLocation.Checked

      ' Unchecking restores X, Y and map from the save. For any SaveType other than 0, it reads
      ' the &H1FC0 pair without the map test that GetVBA makes.
      If Not cbLocation.Checked Then
         If Pandora.IO.SaveType = 0 Then
            Pandora.IO.Read.Number(&H9C0 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbX, 0, False)
            Pandora.IO.Read.Number(&H9C1 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbY, 0, False)
            Pandora.IO.Read.Number(&H964 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbMap, 0, False)
         Else
            Pandora.IO.Read.Number(&H1FC0, 8, tbX, 0, False)
            Pandora.IO.Read.Number(&H1FC1, 8, tbY, 0, False)
            Pandora.IO.Read.Number(&H1F64, 8, tbMap, 0, False)
         End If

         ' The selection handler exits while the box is unchecked, so clearing the selection here
         ' changes no text box.
         cmbLocation.SelectedIndex = -1
      Else
         ' By the time this runs, Checked is already true, so selecting index 0 runs the lookup
         ' and fills X, Y and map from the first location. This needs cmbLocation to hold at least
         ' one item.
         cmbLocation.SelectedIndex = 0
      End If
   End Sub

   Private Sub btnReloadNames_Click(sender As Object, e As EventArgs) Handles btnReloadNames.Click
      ' Names are reloaded first, then the party selections are set again from the save bytes,
      ' with the same mask order and tie rules as GetSRAM.
      My.Forms.GBA_FF6_Main.LoadNames()
      ' The party bytes, as GetSRAM and GetVBA find them.
      Dim party As Integer = If(Pandora.IO.SaveType = 0, &H250 + Pandora.IO.Library(Pandora.IO.CurSlot), &H1850)

      For i = 0 To 15
         Select Case True
            Case (Pandora.IO.Read.Number(party + i, 8, 0, False) And &H59) = &H59
               cmbParty4.SelectedIndex = i
            Case (Pandora.IO.Read.Number(party + i, 8, 0, False) And &H51) = &H51
               cmbParty3.SelectedIndex = i
            Case (Pandora.IO.Read.Number(party + i, 8, 0, False) And &H49) = &H49
               cmbParty2.SelectedIndex = i
            Case (Pandora.IO.Read.Number(party + i, 8, 0, False) And &H41) = &H41
               cmbParty1.SelectedIndex = i
         End Select
      Next
   End Sub

   Public Sub CancelChanges(sender As Object, e As EventArgs)
      ' This only hides the form. Edited values stay in the controls until Reload reads the save
      ' again.
      Hide()
   End Sub

   Public Sub SaveChanges(sender As Object, e As EventArgs)
      ' SaveType values other than 0 and 1 write nothing.
      Select Case Pandora.IO.SaveType
         Case 0 : SetSRAM()
         Case 1 : SetVBA()
      End Select
   End Sub

   Public Sub Reload(sender As Object, e As EventArgs)
      ' SaveType values other than 0 and 1 leave the controls as they are.
      Select Case Pandora.IO.SaveType
         Case 0 : GetSRAM()
         Case 1 : GetVBA()
      End Select
   End Sub
End Class
End Namespace
