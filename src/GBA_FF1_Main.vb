Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_FF1_Main

    Dim FF1_Character As New GBA_FF1_Character
    Dim FF1_Inventory As New GBA_FF1_Inventory
    Dim FF1_Misc As New GBA_FF1_Misc
    Dim FF1_Story As New GBA_FF1_Story
    Dim FF1_Treasure As New GBA_FF1_Treasure

#Region "Form"

    Sub FF1_Main_FormClosed() Handles Me.FormClosed
        'Let the mainframe know that we closed
        Loaded = False
        My.Forms.Main.Show()
    End Sub

    Public Sub InitMain(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Assign the resources to the main form
        Pandora.IO.CreateResources(My.Resources.ResourceManager)
        Me.Icon = My.Resources.Icon

        'Initiate the child forms
        Dim childForms As Form() = New Form() {FF1_Character, FF1_Inventory, FF1_Misc, FF1_Story, FF1_Treasure}
        ' Each form is placed on the tab page at its own index in this array, so the order must
        ' match the tab order: Main Characters, Inventory, Misc, Story, Treasure.
        For Each tempForm As Form In childForms
            'Change from MDI Child to Top Level Form
            tempForm.TopLevel = False
            tempForm.Visible = True

            'Place the forms in the appropriate tabs of the tab control
            TabControl1.TabPages(Array.IndexOf(childForms, tempForm)).Controls.Add(tempForm)
        Next

        ' This runs after the child forms are on their tabs, so their controls also update the
        ' status bar.
        GetChildren(Me)
        CharSkip = 72
        ' Under Mono a form on a tab page loads only when its tab is first shown.
        For i As Integer = TabControl1.TabCount - 1 To 0 Step -1 : TabControl1.SelectedIndex = i : Next
    End Sub
#End Region

#Region "Menu"

    Public Sub OpenSRAM() Handles btnOpenBattery.Click
        'Load the .SAV file
        If Read.File("select a battery save") Then

            'Populate the combobox for saving
            SaveType = 0
            Me.cmbCurSave.Items.Clear()
            Me.cmbCurSave.Items.AddRange(New String() {"Save Slot 1", "Save Slot 2", "Save Slot 3"})
            If CurSlot > 2 Then CurSlot = 0
            ' Setting the index raises ChangeSave, which reloads only if Loaded is already true,
            ' so the Reload below covers a first open.
            Me.cmbCurSave.SelectedIndex = CurSlot

            'Change the currently edited save
            Reload()

            'Mark the file as loaded
            Loaded = True

            'Battery saves cannot be written back, so disable saving
            Disable(Me.btnSave, Me.btnSaveAs)
        Else

            'If the user chose not to choose a file, then don't be mean
            If Not FileIO.FileSystem.FileExists(CurFile) Then
                MessageBox.Show("No file found. Did you select the correct one?")
                Loaded = False
            Else
                'Do nothing
            End If
        End If
    End Sub

    Public Sub OpenVBA() Handles btnOpenState.Click
        'Load the .SGM file
        If Read.File("select a savestate") Then

            'Populate the combobox for saving
            SaveType = 1
            GetVBAStates()
            Me.cmbCurSave.Items.Clear()
            For Each element As KeyValuePair(Of String, String) In SaveStateList
                ' Only the file name after the last backslash is shown. For "C:\saves\a.sgm" that
                ' is "a.sgm", and a path with no backslash is shown whole.
                Me.cmbCurSave.Items.Add(element.Key & " (" & element.Value.Substring(element.Value.LastIndexOf("\"c) + 1) & ")")
            Next
            Me.cmbCurSave.SelectedIndex = CurSlot

            'Change the currently edited save
            Reload()

            'Mark the file as loaded
            Loaded = True

            'Enable the allowed menu items (not for a save that Reload refused)
            If Me.TabControl1.Enabled Then Enable(Me.btnSave, Me.btnSaveAs)
        Else
            ' Read.File failed but the file still exists, so the current data stays loaded.
            If Not FileIO.FileSystem.FileExists(CurFile) Then
                MessageBox.Show("No file found. Did you select the correct one?")
                Loaded = False
            End If
        End If
    End Sub

    Public Sub ChangeSave() Handles cmbCurSave.SelectedIndexChanged

        ' This skips the reload that fires while the combobox is filled before any file has been
        ' loaded.
        If Loaded Then
            'Reset the values
            Select Case SaveType
                Case 0
                    CurSlot = cmbCurSave.SelectedIndex
                Case 1
                    CurSlot = cmbCurSave.SelectedIndex
                    ' Slot indexes follow the order in which SaveStateList was listed into the
                    ' combobox, so the chosen index maps straight back to its file path.
                    CurFile = SaveStateList.Values(CurSlot)
            End Select

            'Change the currently edited save
            Reload()
        End If
    End Sub

    Public Sub Reload() Handles btnReload.Click
        'Fetch the data to be edited
        If Read.QuickFile() Then

            'Fetch the World Map string
            If Read.Number(7952, 8, 0, False) = 88 Then
                Enable(Me.btnReload, Me.btnSave, Me.btnSaveAs)
                Enable(Me.TabControl1)
            Else
                MessageBox.Show("This save is not yet eligible for editing.", "Incomplete Save")
                Disable(Me.btnReload, Me.btnSave, Me.btnSaveAs)
                Disable(Me.TabControl1)
                ' Leaving here skips GetCharData and GetSaveData, so the disabled tabs keep
                ' showing the previous values.
                Exit Sub
            End If
            'Get the current save data
            GetCharData()
            GetSaveData()
        Else
            'Do nothing
        End If
    End Sub

    Public Sub Save() Handles btnSave.Click

        'If this was VBA, we don't need to do any checksumming whatsoever.

        If Loaded Then

            'Get the changed character data
            SetCharData()

            'Get the changed save data
            SetSaveData()
        End If

        Try
            If SaveType = 0 Then
                Checksum()
            End If
            Write.QuickFile()
        Catch ex As Exception
            MessageBox.Show("Write error: " & ex.Message)
        End Try
    End Sub

    Public Sub SaveAs() Handles btnSaveAs.Click

        If Loaded Then

            'Get the changed character data
            SetCharData()

            'Get the changed save data
            SetSaveData()
        End If

        Try
            If SaveType = 0 Then
                Checksum()
            End If
            If Not Write.File("select where to save") Then
                MessageBox.Show("Write error. Did you select the correct file?")
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("Write error: " & ex.Message)
        End Try
    End Sub

    Public Sub ShowHelp() Handles btnHelp.Click
        My.Forms.Main.helpResource = GetResourceString("help_ff1")
        HelpForm.ShowDialog()
    End Sub

#End Region

#Region "Load"

    Public Sub GetCharData()
        FF1_Character.GetData()
    End Sub

    Public Sub GetSaveData()
        FF1_Misc.GetData()
        FF1_Inventory.GetData()
        FF1_Story.GetData()
        FF1_Treasure.GetData()
    End Sub

#End Region

#Region "Save"

    Public Sub SetCharData()
        FF1_Character.SetData()
    End Sub

    Public Sub SetSaveData()
        FF1_Misc.SetData()
        FF1_Inventory.SetData()
        FF1_Story.SetData()
        FF1_Treasure.SetData()
    End Sub

    Public Sub Checksum()

    End Sub

#End Region

#Region "Status Bar"

    Public Sub GetChildren(ByVal parent As Control)
        Dim childControl As New Control
        If parent.HasChildren Then
            For Each childControl In parent.Controls
                ' The inner parts of an up-down control get its Tag, so hovering over them shows
                ' the same status text.
                If TypeOf childControl Is UpDownBase Then
                    For Each element As Control In childControl.Controls
                        element.Tag = childControl.Tag
                    Next
                End If
                ' Each call adds another handler to every control, so this should run once per
                ' control tree.
                AddHandler childControl.MouseEnter, AddressOf Mouseover
                If childControl.HasChildren Then
                    GetChildren(childControl)
                End If
            Next
        End If
    End Sub

    Public Sub Mouseover(ByVal sender As Object, ByVal e As EventArgs)
        status.Text = CStr(CType(sender, Control).Tag)
    End Sub

#End Region

End Class
End Namespace
