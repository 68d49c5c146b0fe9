Imports Pandora
Namespace Pelnorix
Public Class GBA_LZ3_Main
    Dim spPath As String = Application.StartupPath & "\savepaths.txt"
    Dim spDefault As String = "C:\"
    Dim spState As String = "savestates.dat"

    Dim gbaLZ3inv As New GBA_LZ3_Inventory
    Dim others As New Form

#Region "Init / Info"

    Public Sub CloseForm() Handles Me.FormClosed
        IO.Loaded = False

        My.Forms.Main.Show()
    End Sub

    '   Sets up the form and readies it for usage.
    Public Sub InitMain() Handles Me.Load
        'Add resources
        IO.CreateResources(My.Resources.ResourceManager)
        Icon = My.Resources.Icon

        'Add childforms
        Dim inventoryForms() As Form = {gbaLZ3inv, others}
        For Each frm As Form In inventoryForms
            frm.TopLevel = False
            frm.Visible = True
            ' Each child form goes on the tab at its own array position, so the first form lands
            ' on the first page added to tcMain, tp2 ("Battle Courses"). Reordering the array or
            ' the tabs moves the forms.
            tcMain.TabPages(Array.IndexOf(inventoryForms, frm)).Controls.Add(frm)
        Next

        ' This must run after the child forms are added so their controls also get the mouseover
        ' handler.
        Call GetChildren(Me)

        ' 0x15C in decimal 
        IO.CharSkip = 348

        ' Select PAL Region
        cmbRegion.SelectedItem = "PAL"
    End Sub

#End Region

#Region "Menu"


    '   Open state that contains all save files.
    Public Sub OpenState() Handles btnOpenVBA.Click
        ' If the read fails but IO.CurFile exists, the buttons and tabs keep their current state.
        If IO.Read.File(spState) Then
            cmbCurSave.Items.Clear()

            For Each kvp As KeyValuePair(Of String, String) In IO.SaveStateList
                ' The text after the last backslash is shown, so "C:\saves\a.sav" becomes "a.sav".
                ' A value with no backslash is shown whole.
                cmbCurSave.Items.Add(kvp.Key & " - " & kvp.Value.Substring(kvp.Value.LastIndexOf("\"c) + 1) & ".")
            Next
            ' Setting the index raises SelectedIndexChanged, but ChangeSave only acts on it when
            ' IO.Loaded is already True.
            cmbCurSave.SelectedIndex = IO.CurSlot

            ' Add quick reload
            Reload()

            ' Open children and buttons
            IO.Loaded = True

            ' Activate all toolstripbuttons
            IO.Enable(btnSave, btnSaveAs)
            ' Activate all forms
            IO.Enable(tcMain)
        ElseIf Not FileIO.FileSystem.FileExists(IO.CurFile) Then
            MessageBox.Show("No last save file established.")
            IO.Loaded = False

            ' Disable all toolstripbuttons
            IO.Disable(btnSave, btnSaveAs)
            ' Disable all forms
            IO.Disable(tcMain)
        End If
    End Sub

    '   Reload & statebased save slot changing.
    Public Sub ChangeSave() Handles cmbCurSave.SelectedIndexChanged
        If IO.Loaded Then
            ' Choose based on current save type
            Select Case IO.SaveType
                Case 0
                    IO.CurSlot = cmbCurSave.SelectedIndex
                Case Else
                    ' Save the index (ID)
                    IO.CurSlot = cmbCurSave.SelectedIndex
                    ' Save the file.
                    IO.CurFile = IO.SaveStateList.Values(IO.CurSlot)
            End Select

            ' Reload the data
            Reload()
        End If
    End Sub
    Public Sub Reload() Handles btnReload.Click
        ' On a failed read the tabs keep their previous values.
        If IO.Read.QuickFile() Then
            Call GetSaveData()
        End If
    End Sub
    Public Sub Save() Handles btnSave.Click
        If IO.Loaded Then
            Call SetSaveData()

            ' Update the checksum
            If IO.SaveType = 0 Then Call Checksum()

            IO.Write.QuickFile()
        End If
    End Sub
    Public Sub SaveAs() Handles btnSaveAs.Click
        If IO.Loaded Then
            Call SetSaveData()

            ' Update the checksum
            If IO.SaveType = 0 Then Call Checksum()

            If Not IO.Write.File("Savegame File - Sav|*.sav|All files|*.*") Then
                MessageBox.Show("An error occured in saving this save in a custom location.")
            End If
        End If
    End Sub

    Public Sub ShowHelp() Handles btnHelp.Click
        My.Forms.Main.helpResource = IO.GetResourceString("help")
        HelpForm.ShowDialog()
    End Sub

#End Region

#Region "Save File Parsing"

    ' Resets the entire save in use.
    Public Sub GetSaveData()
        gbaLZ3inv.GetData()

    End Sub
    Public Sub SetSaveData()
        gbaLZ3inv.SetData()
    End Sub
    Public Sub Checksum()
        ' No Need
    End Sub

#End Region

    Public Sub ChangeRegion() Handles cmbRegion.SelectedIndexChanged
        Select Case cmbRegion.SelectedItem.ToString
            Case "USA"
                IO.RegionMod = 0
            Case "JP"
                IO.RegionMod = 0
            Case "PAL"
                IO.RegionMod = 0
        End Select

        ' Selecting PAL in InitMain also runs this handler.
        If IO.Loaded Then
            Reload()
        End If
    End Sub

#Region "Mouseover"

    '   Goes through all children of the parent control and gives them an on mouse enter event.
    Public Sub GetChildren(ByVal parent As Control)
        ' Gets all children recursively of a parent container.
        Dim child As New Control

        ' Check if the parent has children.
        If parent.HasChildren Then
            For Each child In parent.Controls
                ' Assign UpDown others
                If TypeOf child Is UpDownBase Then
                    For Each cControl As Control In child.Controls
                        ' An up-down control's inner edit box and buttons take the mouse events,
                        ' so they need the parent's Tag to show the same status text.
                        cControl.Tag = child.Tag
                    Next
                End If

                ' Assign the event
                AddHandler child.MouseEnter, AddressOf Mouseover

                ' Check if the current child also has children.
                If child.HasChildren Then
                    Call GetChildren(child)
                End If
            Next
        End If
    End Sub

    '   Sets the text properly according to the mouseover event.
    Public Sub Mouseover(ByVal sender As Object, ByVal e As EventArgs)
        ' A control without a Tag clears the status text, since CStr(Nothing) is an empty string.
        status.Text = CStr(CType(sender, Control).Tag)
    End Sub

#End Region

End Class
End Namespace
