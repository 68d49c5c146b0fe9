' Hosts five sub-editor forms on tabs and drives loading and saving of either a battery SRAM file
' or a list of VBA save states, with all shared state kept in IO (SaveType 0 for SRAM and 1 for
' states, CurSlot, CurChar, CurFile, Loaded). Opening a file fills the name lists through
' LoadNames, then Reload reads the file and GetCharData and GetSaveData set the character offsets
' before each sub-form reads its fields. Saving runs the same path in reverse, and SRAM files get
' fresh checksums just before being written.
Imports Pandora

Namespace Pelnorix
Public Class GBA_FF6_Main
    Dim Abilities As GBA_FF6_Abilities = New GBA_FF6_Abilities
    Dim Character As GBA_FF6_Character = New GBA_FF6_Character
    Dim Inventory As GBA_FF6_Inventory = New GBA_FF6_Inventory
    Dim Misc As GBA_FF6_Misc = New GBA_FF6_Misc
    Dim Treasure As GBA_FF6_Treasure = New GBA_FF6_Treasure

    ' Events
    Sub FF6_Main_FormClosed() Handles MyBase.FormClosed
        ' Clearing Loaded makes ChangeSave ignore later selection changes.
        IO.Loaded = False
        My.Forms.Main.Show()
    End Sub
    Sub Main_Load() Handles MyBase.Load
        IO.CreateResources(My.Resources.ResourceManager)
        Icon = My.Resources.Icon
        ' Array.IndexOf gives each form's tab index, so this order must match tcMain's tabs; tab 1
        ' holds Character.
        Dim Forms As Form() = {Treasure, Character, Abilities, Inventory, Misc}
        For Each Form As Form In Forms
            Form.TopLevel = False
            ' Under Mono a CenterScreen form on a tab page is placed as if on the screen, off its page.
            Form.StartPosition = FormStartPosition.Manual
            Form.Visible = True
            tcMain.TabPages(Array.IndexOf(Forms, Form)).Controls.Add(Form)
        Next
        tcMain.SelectedTab = tcMain.TabPages(1)
        ' Character records are 37 bytes apart; for slot 1, character 2 starts at &HA00 + 2*37 =
        ' &HA4A.
        IO.CharSkip = 37
        ' The slot bases, as Checksum sums them.
        IO.Library = {&H0, &HA00, &H1400, &H3800}
    End Sub

    ' Under Mono a form on a tab page loads only when its tab is first shown; done once the editor
    ' is shown, as selecting the tabs during Load showed the hidden Main window again.
    Private Sub LoadTabs() Handles MyBase.Shown
        ' Selecting each tab in turn makes every hosted form load, then Character is shown again.
        For Each tp As TabPage In tcMain.TabPages : tcMain.SelectedTab = tp : Next
        tcMain.SelectedTab = tcMain.TabPages(1)
    End Sub

    ' Nested Events/Subs
    Sub OpenSRAM() Handles btnOpenBattery.Click
        ' A cancelled dialog changes nothing while the previous file still exists.
        If IO.Read.File("SRAM File|*.sav") Then
            IO.SaveType = 0
            cmbCurSave.Items.Clear()
            ' The four entries line up with the four IO.Library bases, so "Edited" at index 3
            ' reads from &H3800.
            cmbCurSave.Items.AddRange(New String() {"Unknown 1", "Unknown 2", "Unknown 3", "Edited"})
            cmbCurSave.SelectedIndex = 0
            LoadNames()
            Reload()
            ' ChangeSave acts only when Loaded is True, so the index changes above reach it only
            ' if a file was already open.
            IO.Loaded = True
        ElseIf Not FileIO.FileSystem.FileExists(IO.CurFile) Then
            MessageBox.Show("No save file selected to open.")
            IO.Loaded = False
        End If
    End Sub
    Sub OpenVBA() Handles btnOpenVBA.Click
        If IO.Read.File("VBA State List|sfs;*.sgm|Standard SVS files|*.sgm") Then
            IO.SaveType = 1
            IO.GetVBAStates()
            cmbCurSave.Items.Clear()
            For Each Pair As KeyValuePair(Of String, String) In IO.SaveStateList
                ' Shows the key and the file name after the last backslash, e.g. "1 - game.sgm ->"
                ' for a value ending "\game.sgm".
                cmbCurSave.Items.Add(Pair.Key & " - " & Pair.Value.Substring(Pair.Value.LastIndexOf("\"c) + 1) & " ->")
            Next
            LoadNames()
            cmbCurSave.SelectedIndex = IO.CurSlot
            Character.cmbChar.SelectedIndex = IO.CurChar
            Reload()
            IO.Loaded = True
            IO.Enable(btnSave, btnSaveAs)
        ElseIf Not FileIO.FileSystem.FileExists(IO.CurFile) Then
            MessageBox.Show("No save file selected to open.")
            IO.Loaded = False
        End If
    End Sub
    Sub ChangeSave() Handles cmbCurSave.SelectedIndexChanged
        If IO.Loaded Then
            Select Case IO.SaveType
                Case 0
                    IO.CurSlot = cmbCurSave.SelectedIndex
                Case 1
                    IO.CurSlot = cmbCurSave.SelectedIndex
                    ' Each state slot is its own file, so a new slot also switches CurFile.
                    IO.CurFile = IO.SaveStateList.Values(IO.CurSlot)
            End Select
            ' The names come from the chosen state, and are listed before Reload sets the party.
            IO.Read.QuickFile()
            LoadNames()
            Reload()
            ' LoadNames has cleared and refilled the character list, so both selections are set
            ' again.
            cmbCurSave.SelectedIndex = IO.CurSlot
            Character.cmbChar.SelectedIndex = IO.CurChar
        End If
    End Sub
    Sub Reload() Handles btnReload.Click
        ' If QuickFile returns False, the forms keep their old values.
        If IO.Read.QuickFile Then
            GetCharData()
            GetSaveData()
        End If
    End Sub
    Sub Save() Handles btnSave.Click
        If IO.Loaded Then
            ' Form values go into the buffer first, so the checksums below cover the edits.
            SetCharData()
            SetSaveData()
        End If
        Try
            ' Only SRAM files carry checksums; states are written as they are.
            If IO.SaveType = 0 Then Checksum()
            IO.Write.QuickFile()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub SaveAs() Handles btnSaveAs.Click
        If IO.Loaded Then
            SetCharData()
            SetSaveData()
        End If
        Try
            If IO.SaveType = 0 Then Checksum()
            If IO.Write.File("SRAM File|*.sav") = False Then
                MessageBox.Show("No save file selected to save to.")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub Checksum()
        Try
            ' Each sum covers &H9FE bytes from a slot base and is stored in the two bytes right
            ' after them, e.g. &HA00 to &H13FD stored at &H13FE.
            IO.Write.Number(&H9FE, 16, IO.AddBytes(&H0, &H9FE), 0, False)
            IO.Write.Number(&H13FE, 16, IO.AddBytes(&HA00, &H9FE), 0, False)
            IO.Write.Number(&H1DFE, 16, IO.AddBytes(&H1400, &H9FE), 0, False)
            IO.Write.Number(&H41FE, 16, IO.AddBytes(&H3800, &H9FE), 0, False)

            ' These &H400 blocks sum &H3FE bytes plus one. None of the twelve ranges overlaps
            ' another's sum, so the order of writes does not matter.
            IO.Write.Number(&H23FE, 16, IO.AddBytes(&H2000, &H3FE) + 1, 0, False)
            IO.Write.Number(&H27FE, 16, IO.AddBytes(&H2400, &H3FE) + 1, 0, False)
            IO.Write.Number(&H2BFE, 16, IO.AddBytes(&H2800, &H3FE) + 1, 0, False)
            IO.Write.Number(&H45FE, 16, IO.AddBytes(&H4200, &H3FE) + 1, 0, False)

            IO.Write.Number(&H2FFE, 16, IO.AddBytes(&H2C00, &H3FE) + 1, 0, False)
            IO.Write.Number(&H33FE, 16, IO.AddBytes(&H3000, &H3FE) + 1, 0, False)
            IO.Write.Number(&H37FE, 16, IO.AddBytes(&H3400, &H3FE) + 1, 0, False)
            IO.Write.Number(&H49FE, 16, IO.AddBytes(&H4600, &H3FE) + 1, 0, False)
        Catch ex As Exception
            ' The error is caught here, so Save and SaveAs go on to write the file anyway.
            MessageBox.Show(String.Format("{0}{1}{1}{2}", ex.Message, IO.NewLine, ex.StackTrace), "Error Generating Save")
        End Try
    End Sub
    '
    '
    '  Misc Sub Routines
    Sub LoadNames()
        Dim intBasicLoc As Integer
        Dim intLoc As Integer
        Dim strMod As String
        ' SRAM names sit 2 bytes into the current slot; states hold them at the fixed &H1602.
        If IO.SaveType = 0 Then
            intBasicLoc = 2 + IO.Library(IO.CurSlot)
        Else
            intBasicLoc = &H1602
        End If
        Try
            Misc.cmbParty1.Items.Clear()
            Misc.cmbParty3.Items.Clear()

            Misc.cmbParty2.Items.Clear()
            Misc.cmbParty4.Items.Clear()

            Character.cmbChar.Items.Clear()
            For intCount As Integer = 0 To 15
                ' 16 names of 6 characters, 37 bytes apart; in a state, character 3 is at &H1602 +
                ' 111 = &H1671.
                intLoc = intBasicLoc + (intCount * IO.CharSkip)
                strMod = IO.Read.CustomText(intLoc, 6, GBA_FF6.CharName, Nothing, 1)
                Misc.cmbParty1.Items.Add(strMod)
                Misc.cmbParty2.Items.Add(strMod)
                Misc.cmbParty3.Items.Add(strMod)
                Misc.cmbParty4.Items.Add(strMod)
                Character.cmbChar.Items.Add(strMod)
            Next
        Catch
        End Try
    End Sub
    Sub GetCharData()
        If IO.SaveType = 0 Then
            ' Two offsets are kept: a 37-byte stride in IO and a 64-byte stride in GBA_FF6, both
            ' from the slot base. For slot 1, character 2, they give &HA4A and &HA80.
            IO.CharMod = IO.Library(IO.CurSlot) + (IO.CurChar * IO.CharSkip)
            GBA_FF6.CharMod = IO.Library(IO.CurSlot) + (IO.CurChar * 64)
            Character.GetSRAM()
        Else
            IO.CharMod = (IO.CurChar * IO.CharSkip)
            GBA_FF6.CharMod = IO.CurChar * 64
            Character.GetVBA()
        End If
    End Sub
    Sub SetCharData()
        If IO.SaveType = 0 Then
            ' Must match GetCharData, so edited values go back where they were read from.
            IO.CharMod = IO.Library(IO.CurSlot) + (IO.CurChar * IO.CharSkip)
            GBA_FF6.CharMod = IO.Library(IO.CurSlot) + (IO.CurChar * 64)
            Character.SetSRAM()
        Else
            IO.CharMod = IO.CurChar * IO.CharSkip
            GBA_FF6.CharMod = IO.CurChar * 64
            Character.SetVBA()
        End If
    End Sub
    Sub GetSaveData()
        ' Inventory and Treasure use one method for both file kinds; Misc and Abilities have one
        ' method per kind.
        Inventory.GetData()
        Treasure.GetData()
        If IO.SaveType = 0 Then
            Misc.GetSRAM()
            Abilities.GetSRAM()
        Else
            Abilities.GetVBA()
            Misc.GetVBA()
        End If
    End Sub
    Sub SetSaveData()
        If IO.SaveType = 0 Then
            Misc.SetSRAM()
            Abilities.SetSRAM()
        Else
            Misc.SetVBA()
            Abilities.SetVBA()
        End If
        Inventory.SetData()
        Treasure.SetData()
    End Sub
    '
    '  Help Subs
    Sub ShowHelp() Handles btnHelp.Click
        ' Sets the help text on the Main form before the help dialog opens modally.
        My.Forms.Main.helpResource = IO.GetResourceString("txtInterfaceFF6")
        HelpForm.ShowDialog()
    End Sub
End Class
End Namespace
