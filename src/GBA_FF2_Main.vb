Imports Pandora.IO

Namespace Pelnorix
Public Class GBA_FF2_Main

    Dim FF2_Character As New GBA_FF2_Character
    Dim FF2_Inventory As New GBA_FF2_Inventory
    Dim FF2_Misc As New GBA_FF2_Misc
    Dim FF2_Treasure As New GBA_FF2_Treasure

#Region "Form"

    Sub FF2_Main_FormClosed() Handles Me.FormClosed
        'Let the mainframe know that we closed
        Loaded = False
        My.Forms.Main.Show()
    End Sub

    Public Sub InitMain(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Assign the resources to the main form
        Pandora.IO.CreateResources(My.Resources.ResourceManager)
        Me.Icon = My.Resources.Icon

        'Initiate the child forms
        Dim childForms As Form() = New Form() {FF2_Character, FF2_Inventory, FF2_Misc, FF2_Treasure}
        ' Each form is placed on the tab page at its own index in this array, so the order must
        ' match the tab order: Character, Inventory, Misc, Treasure.
        For Each tempForm As Form In childForms
            'Change from MDI Child to Top Level Form
            tempForm.TopLevel = False
            tempForm.Visible = True

            'Place the forms in the appropriate tabs of the tab control
            TabControl1.TabPages(Array.IndexOf(childForms, tempForm)).Controls.Add(tempForm)
        Next

        ' Under Mono a form on a tab page loads only when its tab is first shown, so each tab is
        ' shown once here and every child has filled its lists before a file is opened.
        For Each page As TabPage In TabControl1.TabPages
            TabControl1.SelectedTab = page
        Next
        TabControl1.SelectedIndex = 0

        ' This runs after the child forms are on their tabs, so their controls also update the
        ' status bar.
        GetChildren(Me)
        ' A character record is &H80 bytes: four of them from 7984 end at &H2130, the steps counter.
        CharSkip = 128
        ' A new window's Character list starts on the first character, so Reload does too.
        CurChar = 0
    End Sub
#End Region

#Region "Menu"

    Public Sub OpenVBA() Handles btnOpenState.Click
        'Load the .SGM file
        If Read.File("select a savestate") Then

            'Populate the combobox for saving
            SaveType = 1
            GetVBAStates()
            Me.cmbCurSave.Items.Clear()
            For Each element As KeyValuePair(Of String, String) In SaveStateList
                Me.cmbCurSave.Items.Add(element.Key & " (" & element.Value.Substring(element.Value.LastIndexOf("\"c) + 1) & ")")
            Next
            ' Setting the index raises ChangeSave, which reloads only if Loaded is already true,
            ' so the Reload below covers a first open.
            Me.cmbCurSave.SelectedIndex = CurSlot

            'Change the currently edited save
            Reload()

            'Mark the file as loaded
            Loaded = True

            'Enable the allowed menu items
            Enable(Me.btnSave, Me.btnSaveAs)
        End If
    End Sub

    Public Sub ChangeSave() Handles cmbCurSave.SelectedIndexChanged
        If Loaded Then
            CurSlot = cmbCurSave.SelectedIndex
            CurFile = SaveStateList.Values(CurSlot)
            Reload()
        End If
    End Sub

    Public Sub Reload() Handles btnReload.Click
        'Fetch the data to be edited
        If Read.QuickFile() Then
            ' The selected character's record, by Character's own rule: the first four sit
            ' CharSkip apart, the others start 1780 further on.
            If CurChar > 3 Then
                CharMod = 1780 + (CurChar - 4) * CharSkip
            Else
                CharMod = CurChar * CharSkip
            End If
            FF2_Character.GetVBA()
            FF2_Inventory.GetData()
            FF2_Misc.GetVBA()
            FF2_Treasure.GetData()
        End If
    End Sub

    Public Sub Save() Handles btnSave.Click
        SetSaveData()
        Write.QuickFile()
    End Sub

    Public Sub SaveAs() Handles btnSaveAs.Click
        SetSaveData()
        Write.File("select where to save")
    End Sub

    Public Sub ShowHelp() Handles btnHelp.Click
        My.Forms.GBA_FF2_Info.ShowDialog()
    End Sub

#End Region

#Region "Save"

    Public Sub SetSaveData()
        FF2_Character.SetVBA()
        FF2_Inventory.SetData()
        FF2_Misc.SetVBA()
        FF2_Treasure.SetData()
    End Sub

#End Region

#Region "Status Bar"

    Public Sub GetChildren(ByVal parent As Control)
        For Each childControl As Control In parent.Controls
            ' The inner parts of an up-down control get its Tag, so hovering over them shows
            ' the same status text.
            If TypeOf childControl Is UpDownBase Then
                For Each element As Control In childControl.Controls
                    element.Tag = childControl.Tag
                Next
            End If
            AddHandler childControl.MouseEnter, AddressOf Mouseover
            GetChildren(childControl)
        Next
    End Sub

    Public Sub Mouseover(ByVal sender As Object, ByVal e As EventArgs)
        status.Text = CStr(CType(sender, Control).Tag)
    End Sub

#End Region

End Class
End Namespace
