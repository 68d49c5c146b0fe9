' Moves miscellaneous game state (play time, gil, map and vehicle positions, piano flags and, on
' one path only, battle counters and jobs) between save data and this page's controls. Load fills
' the list controls first; GetSRAM or GetVBA then copy stored values into the controls, and
' SetSRAM or SetVBA write the controls back to the same offsets. The SRAM pair adds the current
' slot's base from Library to every offset, while the VBA pair uses fixed absolute addresses. Both
' pairs share one set of controls, so the values on screen come from whichever Get method ran
' last.
Namespace Pelnorix
''' <summary>
''' Misc. page. GetSRAM and SetSRAM use a battery-save slot. GetVBA and SetVBA use fixed addresses in
''' emulator save data.
''' </summary>
Public Class GBA_FF5_Misc

    ''' <summary>
    ''' The item lists must be filled here before GetSRAM or GetVBA runs, because those methods fill
    ''' these same combo boxes and checked lists.
    ''' </summary>
    Private Sub GBA_FF5_Misc_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Fill the map model list
        Pandora.IO.AddItems(GBA_FF5.vFF5_Play_Map_Models, cmbMapModel)
        ' Fill the map list
        Pandora.IO.AddItems(GBA_FF5.FF5_Play_Locations, cmbMap)
        ' Fill the pianos
        Pandora.IO.AddItems(GBA_FF5.vFF5_Key_Items, clbPianos)
        ' Fill the vehicle list
        Pandora.IO.AddItems(GBA_FF5.vFF5_Play_Vehicles, cmbVehicle)
        ' Fill the jobs
        For i As Integer = 0 To 25
            clbJobs.Items.Add(Pandora.IO.Suffix(GBA_FF5.FF5_Jobs(i), " "c))
        Next
    End Sub
#Region "Game Overloads"
    ''' <summary>
    ''' Copies one slot's values into the controls. Every offset has a matching write in SetSRAM, so
    ''' any offset changed here must be changed there too.
    ''' </summary>
    Public Sub GetSRAM()
        ' Every offset here is relative to the current slot's base in Library, so all slots share one
        ' layout.
        Pandora.IO.GetTimeFromFrames(1300 + Pandora.IO.Library(Pandora.IO.CurSlot), tbHours, tbMinutes, tbSeconds)
        ' Gil is 32 bits at base + 1296, which ends just before the play-time field at base +
        ' 1300. For a slot whose Library base is N, gil fills bytes N+1296 through N+1299.
        Pandora.IO.Read.Number(1296 + Pandora.IO.Library(Pandora.IO.CurSlot), 32, tbGil, 0, False)

        Pandora.IO.Read.Index(1680 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbMap, 65535)
        Pandora.IO.Read.Index(1686 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbMapModel, 65535)
        Pandora.IO.Read.Index(1688 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbVehicle, 65535)
        ' The party position stores X before Y (1684, then 1685). Each vehicle below stores Y at
        ' the lower offset and X one byte above it, for example Chocobo Y at 1694 and X at 1695.
        Pandora.IO.Read.Number(1684 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPosX, 0, False)
        Pandora.IO.Read.Number(1685 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPosY, 0, False)
        Pandora.IO.Read.Number(1695 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbChocoboX, 0, False)
        Pandora.IO.Read.Number(1694 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbChocoboY, 0, False)
        Pandora.IO.Read.Number(1698 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbBlackChocoboX, 0, False)
        Pandora.IO.Read.Number(1697 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbBlackChocoboY, 0, False)
        Pandora.IO.Read.Number(1702 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbDragonX, 0, False)
        Pandora.IO.Read.Number(1701 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbDragonY, 0, False)
        Pandora.IO.Read.Number(1706 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbSubmarineX, 0, False)
        Pandora.IO.Read.Number(1705 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbSubmarineY, 0, False)
        Pandora.IO.Read.Number(1711 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPirateShipX, 0, False)
        Pandora.IO.Read.Number(1710 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPirateShipY, 0, False)
        Pandora.IO.Read.Number(1715 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbAirshipX, 0, False)
        Pandora.IO.Read.Number(1714 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbAirshipY, 0, False)

        ' The piano checkboxes map onto a bitfield starting at base + 1510.
        Pandora.IO.Read.Bitfield(1510 + Pandora.IO.Library(Pandora.IO.CurSlot), clbPianos, 0)
        ' Facing is read into a value rather than a control. Only 0 to 3 have a label, so any
        ' other byte leaves tbFacing showing its earlier text.
        Select Case Pandora.IO.Read.Number(1687 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, 0, False)
            Case 0 : tbFacing.Text = "Up"
            Case 1 : tbFacing.Text = "Right"
            Case 2 : tbFacing.Text = "Down"
            Case 3 : tbFacing.Text = "Left"
        End Select
    End Sub
    ''' <summary>
    ''' Mirrors GetSRAM offset for offset, but facing is never written back, so tbFacing only
    ''' displays a value.
    ''' </summary>
    Public Sub SetSRAM()
        Pandora.IO.SetTimeInFrames(1300 + Pandora.IO.Library(Pandora.IO.CurSlot), tbHours, tbMinutes, tbSeconds)
        Pandora.IO.Write.Number(1296 + Pandora.IO.Library(Pandora.IO.CurSlot), 32, tbGil, 0)
        Pandora.IO.Write.Index(1680 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbMap, 65535)
        Pandora.IO.Write.Index(1686 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbMapModel, 65535)
        Pandora.IO.Write.Index(1688 + Pandora.IO.Library(Pandora.IO.CurSlot), cmbVehicle, 65535)
        Pandora.IO.Write.Number(1684 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPosX, 0)
        Pandora.IO.Write.Number(1685 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPosY, 0)
        Pandora.IO.Write.Number(1695 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbChocoboX, 0)
        Pandora.IO.Write.Number(1694 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbChocoboY, 0)
        Pandora.IO.Write.Number(1698 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbBlackChocoboX, 0)
        Pandora.IO.Write.Number(1697 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbBlackChocoboY, 0)
        Pandora.IO.Write.Number(1702 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbDragonX, 0)
        Pandora.IO.Write.Number(1701 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbDragonY, 0)
        Pandora.IO.Write.Number(1706 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbSubmarineX, 0)
        Pandora.IO.Write.Number(1705 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbSubmarineY, 0)
        Pandora.IO.Write.Number(1711 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPirateShipX, 0)
        Pandora.IO.Write.Number(1710 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbPirateShipY, 0)
        Pandora.IO.Write.Number(1715 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbAirshipX, 0)
        Pandora.IO.Write.Number(1714 + Pandora.IO.Library(Pandora.IO.CurSlot), 8, tbAirshipY, 0)
        Pandora.IO.Write.Bitfield(1510 + Pandora.IO.Library(Pandora.IO.CurSlot), clbPianos, 0)
    End Sub
    ''' <summary>
    ''' Reads from fixed addresses instead of a slot base. Besides everything in GetSRAM, this
    ''' method also reads the fled, encounter, slain and save counters and the job bitfield.
    ''' </summary>
    Public Sub GetVBA()
        Pandora.IO.GetTimeFromFrames(&HE0D8, tbHours, tbMinutes, tbSeconds)
        Pandora.IO.Read.Number(&HE0D4, 32, tbGil, 0, False)

        Pandora.IO.Read.Number(&HE149, 8, tbCombatFled, 0, False)
        Pandora.IO.Read.Number(&HE154, 16, tbCombatEnc, 0, False)
        Pandora.IO.Read.Number(&HE0DC, 16, tbMonstersSlain, 0, False)

        Pandora.IO.Read.Number(&HE156, 16, tbSavedCount, 0, False)
        ' Map, position, map model, facing and vehicle keep the same spacing as in GetSRAM (+0,
        ' +4/+5, +6, +7, +8). For example, &HE2AE + 4 = &HE2B2 for X, just as 1680 + 4 = 1684.
        ' Vehicle coordinates do not keep that spacing.
        Pandora.IO.Read.Index(&HE2AE, cmbMap, 65535)
        Pandora.IO.Read.Index(&HE2B4, cmbMapModel, 65535)
        Pandora.IO.Read.Index(&HE2B6, cmbVehicle, 65535)
        Pandora.IO.Read.Number(&HE2B2, 8, tbPosX, 0, False)
        Pandora.IO.Read.Number(&HE2B3, 8, tbPosY, 0, False)
        Pandora.IO.Read.Number(&HE2BB, 8, tbChocoboX, 0, False)
        Pandora.IO.Read.Number(&HE2BA, 8, tbChocoboY, 0, False)
        Pandora.IO.Read.Number(&HE2BF, 8, tbBlackChocoboX, 0, False)
        Pandora.IO.Read.Number(&HE2BE, 8, tbBlackChocoboY, 0, False)
        Pandora.IO.Read.Number(&HE2C3, 8, tbDragonX, 0, False)
        Pandora.IO.Read.Number(&HE2C2, 8, tbDragonY, 0, False)
        Pandora.IO.Read.Number(&HE2C7, 8, tbSubmarineX, 0, False)
        Pandora.IO.Read.Number(&HE2C6, 8, tbSubmarineY, 0, False)
        Pandora.IO.Read.Number(&HE2CB, 8, tbPirateShipX, 0, False)
        Pandora.IO.Read.Number(&HE2CA, 8, tbPirateShipY, 0, False)
        Pandora.IO.Read.Number(&HE2CF, 8, tbAirshipX, 0, False)
        Pandora.IO.Read.Number(&HE2CE, 8, tbAirshipY, 0, False)
        Pandora.IO.Read.Bitfield(&HE1D8, clbPianos, 0)
        ' Facing sits at &HE2B5, between map model (&HE2B4) and vehicle (&HE2B6), and is handled
        ' the same way as in GetSRAM.
        Select Case Pandora.IO.Read.Number(&HE2B5, 8, 0, False)
            Case 0 : tbFacing.Text = "Up"
            Case 1 : tbFacing.Text = "Right"
            Case 2 : tbFacing.Text = "Down"
            Case 3 : tbFacing.Text = "Left"
        End Select
        ' Jobs are read only on this path. clbJobs is left untouched by GetSRAM.
        Pandora.IO.Read.Bitfield(&HDF7C, clbJobs, 0)
    End Sub
    ''' <summary>
    ''' Writes every field GetVBA reads except facing, at the same addresses.
    ''' </summary>
    Public Sub SetVBA()
        Pandora.IO.SetTimeInFrames(&HE0D8, tbHours, tbMinutes, tbSeconds)
        Pandora.IO.Write.Number(&HE0D4, 32, tbGil, 0)

        Pandora.IO.Write.Number(&HE149, 8, tbCombatFled, 0)
        Pandora.IO.Write.Number(&HE154, 16, tbCombatEnc, 0)
        Pandora.IO.Write.Number(&HE0DC, 16, tbMonstersSlain, 0)

        Pandora.IO.Write.Number(&HE156, 16, tbSavedCount, 0)
        Pandora.IO.Write.Index(&HE2AE, cmbMap, 65535)
        ' The map index is written to &HE2B0 as well as &HE2AE, while GetVBA reads only &HE2AE.
        ' After a save both fields hold the same value.
        Pandora.IO.Write.Index(&HE2B0, cmbMap, 65535)
        Pandora.IO.Write.Index(&HE2B4, cmbMapModel, 65535)
        Pandora.IO.Write.Index(&HE2B6, cmbVehicle, 65535)
        Pandora.IO.Write.Number(&HE2B2, 8, tbPosX, 0)
        Pandora.IO.Write.Number(&HE2B3, 8, tbPosY, 0)
        Pandora.IO.Write.Number(&HE2BB, 8, tbChocoboX, 0)
        Pandora.IO.Write.Number(&HE2BA, 8, tbChocoboY, 0)
        Pandora.IO.Write.Number(&HE2BF, 8, tbBlackChocoboX, 0)
        Pandora.IO.Write.Number(&HE2BE, 8, tbBlackChocoboY, 0)
        Pandora.IO.Write.Number(&HE2C3, 8, tbDragonX, 0)
        Pandora.IO.Write.Number(&HE2C2, 8, tbDragonY, 0)
        Pandora.IO.Write.Number(&HE2C7, 8, tbSubmarineX, 0)
        Pandora.IO.Write.Number(&HE2C6, 8, tbSubmarineY, 0)
        Pandora.IO.Write.Number(&HE2CB, 8, tbPirateShipX, 0)
        Pandora.IO.Write.Number(&HE2CA, 8, tbPirateShipY, 0)
        Pandora.IO.Write.Number(&HE2CF, 8, tbAirshipX, 0)
        Pandora.IO.Write.Number(&HE2CE, 8, tbAirshipY, 0)
        Pandora.IO.Write.Bitfield(&HE1D8, clbPianos, 0)
        ' Jobs are written only here. SetSRAM does not write clbJobs.
        Pandora.IO.Write.Bitfield(&HDF7C, clbJobs, 0)
    End Sub


#End Region
#Region " Controls "
    ''' <summary>
    ''' Ties the enabled state of GroupBox2 and the controls inside it to cbLoc, so unchecking cbLoc
    ''' stops those controls from being edited.
    ''' </summary>
    Private Sub CBLoc_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbLoc.CheckedChanged
        GroupBox2.Enabled = cbLoc.Checked
    End Sub

    ''' <summary>
    ''' Both checked lists share this handler. sender tells which list lost focus and is passed on
    ''' to RemoveSelection unchanged.
    ''' </summary>
    Private Sub LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles clbJobs.LostFocus, clbPianos.LostFocus
        Pandora.IO.RemoveSelection(sender, e)
    End Sub
#End Region

End Class
End Namespace
