' Hosts four editor forms in tabs and lets the user open either a battery save or a VBA save
' state. IO.SaveType records which kind was opened: 0 for battery, 1 for save state. Reload
' re-reads the current file and fills the tabs through GetCharData and GetSaveData. Save and
' SaveAs push tab values back with SetCharData and SetSaveData before writing. IO.Loaded is set
' only after a successful first Reload, so slot changes and edits before then are ignored.
Imports Pandora
Imports Pandora.Util
Imports My.Resources
Imports Pelnorix.FormWrapper
Imports System.IO
Namespace Pelnorix
Public Class GBA_FF4_Main
    Private CharDat As New GBA_FF4_Character
    Private InvDat As New GBA_FF4_Inventory
    Private MiscDat As New GBA_FF4_Misc
    Private BufferDat As New Form
    Private TreasureDat As New GBA_FF4_Treasure
    ''' <summary>
    ''' Clears the loaded flag so a later open starts fresh, then shows the launcher form again.
    ''' </summary>
    Public Sub CloseForm() Handles MyBase.FormClosed
        IO.Loaded = False

        My.Forms.Main.Show()
    End Sub

    Public Sub InitMain() Handles MyBase.Load
        IO.CreateResources(My.Resources.ResourceManager)
        Icon = My.Resources.Icon
        Dim arrForms As Form() = {CharDat, InvDat, MiscDat, TreasureDat}
        Dim tempForm As Form
        For Each tempForm In arrForms
            ' A form must stop being top-level before it can be added as a child control.
            tempForm.TopLevel = False
            tempForm.Visible = True
            ' Each form goes onto the tab page at its own position in arrForms, so the tab order
            ' must match this array.
            TabControl1.TabPages(Array.IndexOf(arrForms, tempForm)).Controls.Add(tempForm)
        Next

        IO.CharSkip = 72
        ' One character-block base per battery slot, indexed by IO.CurSlot: the four entries of the
        ' slot list, 4408 bytes apart.
        IO.Library = {64, 4472, 8880, 13288}
    End Sub

    ' Under Mono a form on a tab page loads only when its tab is first shown. Done once the editor
    ' is shown: selecting the tabs during Load showed the hidden Main window again.
    Private Sub LoadTabs() Handles MyBase.Shown
        For Each tp As TabPage In TabControl1.TabPages : TabControl1.SelectedTab = tp : Next
        TabControl1.SelectedIndex = 0
    End Sub

    Public Sub OpenSRAM() Handles btnOpenBattery.Click
        If IO.Read.File(Filter_SGA & Filter_All) Then
            IO.SaveType = 0
            cmbCurSave.Items.Clear()
            cmbCurSave.Items.AddRange({"FREE SLOT 1", "FREE SLOT 2", "FREE SLOT 3", "UNUSED SAVE"})
            ' While IO.Loaded is still False, this selection change does not make ChangeSave
            ' reload.
            cmbCurSave.SelectedIndex = IO.CurSlot
            CharDat.cmbChar.SelectedIndex = IO.CurChar
            Reload()
            IO.Loaded = True

            ' Battery saves open with Save and Save As turned off; OpenVBA turns them on.
            IO.Disable(btnSave, btnSaveAs)
        Else
            ' A failed read is reported only when the file itself is gone.
            If Not FileIO.FileSystem.FileExists(IO.CurFile) Then
                MessageBox.Show(Feedback_Error_SaveMissing)
                IO.Loaded = False
            End If
        End If
    End Sub

    Public Sub OpenVBA() Handles btnOpenVBA.Click
        If IO.Read.File(Filter_SaveState) Then
            IO.SaveType = 1
            IO.GetVBAStates()
            cmbCurSave.Items.Clear()
            For Each kvpEach As KeyValuePair(Of String, String) In IO.SaveStateList
                ' Each entry shows the key and the file name after the last backslash, in
                ' SaveStateList order.
                cmbCurSave.Items.Add(kvpEach.Key & " - " & kvpEach.Value.Substring(kvpEach.Value.LastIndexOf("\"c) + 1) & " (Date Modified)")
            Next
            cmbCurSave.SelectedIndex = IO.CurSlot
            CharDat.cmbChar.SelectedIndex = IO.CurChar
            Reload()
            IO.Loaded = True

            IO.Enable(btnSave, btnSaveAs)
        Else
            If Not FileIO.FileSystem.FileExists(IO.CurFile) Then
                MessageBox.Show(Feedback_Error_SaveMissing)
                IO.Loaded = False
            End If
        End If
    End Sub

    Public Sub ChangeSave() Handles cmbCurSave.SelectedIndexChanged
        If IO.Loaded = True Then
            Select Case IO.SaveType
                Case 0
                    IO.CurSlot = cmbCurSave.SelectedIndex
                Case 1
                    IO.CurSlot = cmbCurSave.SelectedIndex
                    ' Because the combo was filled in SaveStateList order, the selected index also
                    ' picks the matching state file.
                    IO.CurFile = IO.SaveStateList.Values(IO.CurSlot)
            End Select
            Reload()
        End If
    End Sub

    Public Sub Reload() Handles btnReload.Click
        If IO.Read.QuickFile Then
            GetCharData()
            GetSaveData()
        End If
    End Sub

    Public Sub Save() Handles btnSave.Click
        If IO.Loaded = True Then
            SetCharData()
            SetSaveData()
        End If
        Try
            IO.Write.QuickFile()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub SaveAs() Handles btnSaveAs.Click
        If IO.Loaded = True Then
            SetCharData()
            SetSaveData()
        End If
        Try
            If Not IO.Write.File(Filter_SGA) Then
                MessageBox.Show(FF4_Message_NotSRAM)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub ShowHelp() Handles btnHelp.Click
        My.Forms.Main.helpResource = IO.GetResourceString(FF4_Resource_Help)
        HelpForm.ShowDialog()

    End Sub

    Public Sub GetCharData()
        If IO.SaveType = 0 Then
            ' The battery offset is the slot base plus 72 bytes per character; slot 1, character 2
            ' gives 4472 + 2 × 72 = 4616.
            IO.CharMod = IO.Library(IO.CurSlot) + (IO.CurChar * IO.CharSkip)
            CharDat.GetSRAM()
        Else
            ' Save states have a single character block, so only the per-character step is used,
            ' with no slot base.
            IO.CharMod = (IO.CurChar * IO.CharSkip)
            CharDat.GetVBA()
        End If
    End Sub

    Public Sub GetSaveData()
        ' Battery saves fill only the Misc tab here; the inventory and treasure tabs are read only
        ' from save states.
        If IO.SaveType = 0 Then
            MiscDat.GetSRAM()
        Else
            InvDat.GetVBA()
            MiscDat.GetVBA()
            TreasureDat.GetData()
        End If
    End Sub

    Public Sub SetCharData()
        If IO.SaveType = 0 Then
            IO.CharMod = IO.Library(IO.CurSlot) + (IO.CurChar * IO.CharSkip)
            CharDat.SetSRAM()
        Else
            IO.CharMod = (IO.CurChar * IO.CharSkip)
            CharDat.SetVBA()
        End If
    End Sub

    Public Sub SetSaveData()
        ' Only save states write inventory, misc and treasure data back; battery saves keep just
        ' the character changes.
        If IO.SaveType <> 0 Then
            InvDat.SetVBA()
            MiscDat.SetVBA()
            TreasureDat.SetData()
        End If
    End Sub
End Class
End Namespace
