' Hosts six editor forms inside the tabs of one window and drives them through the shared
' Pandora.IO state. Opening a battery file or emulator state sets SaveType to 0 or 1, fills the
' slot list and calls Reload, which rereads the file and has each form pull its values. Saving
' runs the reverse path, pushing form values back before the write. CharMod must be computed from
' CurSlot and CurChar before the character form reads or writes.
Namespace Pelnorix
Public Class GBA_FF5_Main

#Region "Class Variables"

    ''' <summary>
    ''' Each form is created once with this window; every Get and Set call below reuses these
    ''' instances.
    ''' </summary>
    Dim frmCharacter As New GBA_FF5_Character
    Dim frmInventory As New GBA_FF5_Inventory
    Dim frmMagic As New GBA_FF5_Magic
    Dim frmMisc As New GBA_FF5_Misc
    Dim frmStory As New GBA_FF5_Story
    Dim frmTreasure As New GBA_FF5_Treasure

#End Region

    ''' <summary>
    ''' Clearing Loaded keeps the shared IO state from counting as open once this window is gone.
    ''' </summary>
    Public Sub FFV_Main_FormClosed() Handles Me.FormClosed
        Pandora.IO.Loaded = False
        My.Forms.Main.Show()
    End Sub

    Public Sub InitMain(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Pandora.IO.CreateResources(My.Resources.ResourceManager)
        Icon = My.Resources.Icon

        ' The index of each form in this array picks its tab page, so the array order must match
        ' the tab order.
        Dim frms As Form() = {frmCharacter, frmInventory, frmMagic, frmMisc, frmStory, frmTreasure}
        For Each frm As Form In frms
            frm.TopLevel = False
            frm.Visible = True
            TabControl1.TabPages(Array.IndexOf(frms, frm)).Controls.Add(frm)
        Next

        ' CharSkip is the distance between characters, e.g. CurChar 2 gives 200 added to the base.
        Pandora.IO.CharSkip = 100

        ' Under Mono a form on a tab page loads only when its tab is first shown; show each once
        ' so that every tab has loaded before a file is opened.
        For Each page As TabPage In TabControl1.TabPages : TabControl1.SelectedTab = page : Next
        TabControl1.SelectedIndex = 0
    End Sub

    Public Sub OpenSRAM() Handles btnOpenBattery.Click
        If Pandora.IO.Read.File("") Then
            Pandora.IO.SaveType = 0
            cmbCurSave.Items.Clear()
            ' Setting SelectedIndex below raises ChangeSave, which does nothing unless Loaded is
            ' already true.
            cmbCurSave.Items.AddRange(New String() {"", "", "", ""})
            cmbCurSave.SelectedIndex = 0
            Reload()
            Pandora.IO.Loaded = True
        ElseIf Not FileIO.FileSystem.FileExists(Pandora.IO.CurFile) Then
            MessageBox.Show("")
            Pandora.IO.Loaded = False
        End If
    End Sub

    Public Sub OpenVBA() Handles btnOpenVBA.Click
        If Pandora.IO.Read.File("") Then
            Pandora.IO.SaveType = 1
            Pandora.IO.GetVBAStates()
            cmbCurSave.Items.Clear()
            For Each state As KeyValuePair(Of String, String) In Pandora.IO.SaveStateList
                ' Each entry joins the key with the file name taken after the last backslash of
                ' the path.
                cmbCurSave.Items.Add(state.Key & "" & state.Value.Substring(state.Value.LastIndexOf("\"c) + 1) & "")
            Next
            cmbCurSave.SelectedIndex = Pandora.IO.CurSlot
            Reload()
            Pandora.IO.Loaded = True
            ' Only the state-file path enables Save and Save As here.
            Pandora.IO.Enable(New ToolStripItem() {btnSave, btnSaveAs})
        ElseIf Not FileIO.FileSystem.FileExists(Pandora.IO.CurFile) Then
            MessageBox.Show("")
            Pandora.IO.Loaded = False
        End If
    End Sub

    Public Sub ChangeSave() Handles cmbCurSave.SelectedIndexChanged
        If Pandora.IO.Loaded Then
            Select Case Pandora.IO.SaveType
                Case 0
                    Pandora.IO.CurSlot = cmbCurSave.SelectedIndex
                Case 1
                    Pandora.IO.CurSlot = cmbCurSave.SelectedIndex
                    ' ElementAtOrDefault gives Nothing for an index past the list, such as a
                    ' SelectedIndex of -1.
                    Pandora.IO.CurFile = Pandora.IO.SaveStateList.Values.ElementAtOrDefault(Pandora.IO.CurSlot)
            End Select
            Pandora.IO.GetGameMod()
            Reload()
        End If
    End Sub

    Public Sub Reload() Handles btnReload.Click
        If Pandora.IO.Read.QuickFile() Then
            GetCharData()
            GetSaveData()
        End If
    End Sub

    Public Sub Save() Handles btnSave.Click
        If Pandora.IO.Loaded Then
            ' Form values are pushed only when loaded, but the write in the Try still runs either
            ' way.
            SetCharData()
            SetSaveData()
        End If
        ' Battery saves get Checksum before writing. Any exception from the write is shown to the user.
        Try
            If Pandora.IO.SaveType = 0 Then
                Checksum()
            End If
            Pandora.IO.Write.QuickFile()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub SaveAs() Handles btnSaveAs.Click
        If Pandora.IO.Loaded Then
            SetCharData()
            SetSaveData()
        End If
        Try
            If Pandora.IO.SaveType = 0 Then
                Checksum()
            End If
            ' A False result is reported by a message; exceptions go to the catch instead.
            If Not Pandora.IO.Write.File("") Then
                MessageBox.Show("")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Public Sub ShowHelp() Handles btnHelp.Click
        My.Forms.Main.helpResource = Pandora.IO.GetResourceString("")
        HelpForm.ShowDialog()
    End Sub

    Public Sub GetCharData()
        If Pandora.IO.SaveType = 0 Then
            ' The slot base from Library is added, e.g. base plus 3 times 100 = base plus 300 for
            ' CurChar 3.
            Pandora.IO.CharMod = Pandora.IO.Library(Pandora.IO.CurSlot) + Pandora.IO.CurChar * Pandora.IO.CharSkip
            frmCharacter.GetSRAM()
        Else
            ' State files use no slot base, so the offset is CurChar times CharSkip alone.
            Pandora.IO.CharMod = Pandora.IO.CurChar * Pandora.IO.CharSkip
            frmCharacter.GetVBA()
        End If
    End Sub

    Public Sub GetSaveData()
        If Pandora.IO.SaveType = 0 Then
            frmInventory.GetSRAM()
            frmMagic.GetSRAM()
            frmMisc.GetSRAM()
        Else
            frmInventory.GetVBA()
            frmMagic.GetVBA()
            frmMisc.GetVBA()
            ' Story and Treasure are read only for state files; battery saves skip them.
            frmStory.GetVBA()
            frmTreasure.GetData()
        End If
    End Sub

    Public Sub SetCharData()
        If Pandora.IO.SaveType = 0 Then
            ' This is the same offset as in GetCharData, so writes land where the reads came from.
            Pandora.IO.CharMod = Pandora.IO.Library(Pandora.IO.CurSlot) + Pandora.IO.CurChar * Pandora.IO.CharSkip
            frmCharacter.SetSRAM()
        Else
            Pandora.IO.CharMod = Pandora.IO.CurChar * Pandora.IO.CharSkip
            frmCharacter.SetVBA()
        End If
    End Sub

    Public Sub SetSaveData()
        If Pandora.IO.SaveType = 0 Then
            frmInventory.SetSRAM()
            frmMagic.SetSRAM()
            frmMisc.SetSRAM()
        Else
            frmInventory.SetVBA()
            frmMagic.SetVBA()
            frmMisc.SetVBA()
            frmStory.SetVBA()
            frmTreasure.SetData()
        End If
    End Sub

    Public Sub Checksum()
    End Sub

End Class
End Namespace
