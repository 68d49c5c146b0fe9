' Main window of a save-state editor. On load it restores a missing state file from an embedded
' resource, places four child forms inside the tab pages and attaches hover status text to every
' control. Opening a state fills the slot list and then calls Reload, which asks each child form
' for GetData. Save and SaveAs call SetData on the child forms first, then Checksum when SaveType
' is 0, and then write the file. The shared IO.Loaded flag decides whether slot changes, region
' changes and saves do anything.
Imports Pandora

Namespace Pelnorix
Public Class NDS_ChronoTrigger_Main
#Region "Vars"
    Private StateFile As String = Application.StartupPath & "\NDS\ChronoTrigger\State.txt"
    Private StateName As String = "state"
    Private StateFolder As String = "\States"

    ''' <summary>
    ''' These forms are created along with this form, and InitMain embeds them into tab pages in
    ''' this order.
    ''' </summary>
    Private ExtFormCharacter As New NDS_ChronoTrigger_Character
    Private ExtFormInventory As New NDS_ChronoTrigger_Inventory
    Private ExtFormTech As New NDS_ChronoTrigger_Tech
    Private ExtFormMisc As New NDS_ChronoTrigger_Misc

#End Region
#Region "Form Handling"
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closing the form clears IO.Loaded and shows the Main form again.
    ''' </summary>
    Public Sub CloseForm() Handles MyBase.FormClosed
        IO.Loaded = False
        My.Forms.Main.Show()
    End Sub

#End Region
#Region "Public Sub"
    'Functions For Main Form
    Public Sub InitMain() Handles MyBase.Load
        ' The resource is written only when the file is missing, so an existing file is never
        ' overwritten.
        If Not System.IO.File.Exists(StateFile) Then
            System.IO.File.WriteAllBytes(StateFile, My.Resources.NDS_CT_State_File)
        End If

        IO.CreateResources(My.Resources.ResourceManager)

        Me.Icon = My.Resources.Icon

        Dim ExtForm As Form() = New Form() {ExtFormCharacter, ExtFormInventory, ExtFormTech, ExtFormMisc}

        For Each CurForm As Form In ExtForm
            CurForm.TopLevel = False
            CurForm.Visible = True
            ' Array.IndexOf sets each form's tab: ExtFormCharacter goes in tab 0 and ExtFormMisc
            ' in tab 3, so tcMain needs at least four pages.
            tcMain.TabPages(Array.IndexOf(ExtForm, CurForm)).Controls.Add(CurForm)
        Next

        ' This runs after the child forms are embedded, so their controls also get hover handlers.
        GetChildren(Me)

        IO.CharSkip = &H60

        ' Setting this raises ChangeRegion, which does not call Reload here because IO.Loaded is
        ' still False during Load.
        cmbRegion.SelectedItem = ("Japanese (US Mod)")
    End Sub

    Public Sub OpenState() Handles btnOpen.Click
        If IO.Read.File(StateName) Then
            cmbCurSave.Items.Clear()

            For Each elem As KeyValuePair(Of String, String) In IO.SaveStateList
                ' Each entry is the key, a colon and the file name after the last backslash. For
                ' example, "2" with "C:\x\a.cts" gives "2: a.cts" followed by a null character.
                cmbCurSave.Items.Add(elem.Key & ": " & elem.Value.Substring(elem.Value.LastIndexOf("\"c) + 1) & vbNullChar)
            Next

            ' This raises ChangeSave, which does nothing on the first open because IO.Loaded is
            ' only set afterwards.
            cmbCurSave.SelectedIndex = IO.CurSlot
            ExtFormCharacter.cmbChar.SelectedIndex = IO.CurChar

            Reload()

            IO.Loaded = True

            IO.Enable(New ToolStripItem() {btnSave, btnSaveAs})
            IO.Enable(New Control() {tcMain})
        ElseIf Not FileIO.FileSystem.FileExists(IO.CurFile) Then
            MessageBox.Show("State File Not Found")
            IO.Loaded = False
            IO.Disable(New ToolStripItem() {btnSave, btnSaveAs})
            IO.Disable(New Control() {tcMain})
        End If
    End Sub

    Public Sub ChangeSave() Handles cmbCurSave.SelectedIndexChanged
        If IO.Loaded Then
            Select Case IO.SaveType
                Case 0
                    IO.CurSlot = cmbCurSave.SelectedIndex
                Case 1
                    IO.CurSlot = cmbCurSave.SelectedIndex
                    ' When SaveType is 1, each slot has its own file, so CurFile becomes the
                    ' SaveStateList value at the slot's position.
                    IO.CurFile = IO.SaveStateList.Values(IO.CurSlot)
            End Select

            Reload()
        End If
    End Sub

    Public Sub Reload() Handles btnReload.Click
        ' Data reaches the forms only when QuickFile returns True, character data first.
        If IO.Read.QuickFile() Then
            GetCharData()
            GetSaveData()
        End If
    End Sub

    Public Sub Save() Handles btnSave.Click
        If IO.Loaded Then
            SetCharData()
            SetSaveData()

            If IO.SaveType = 0 Then
                Checksum()
            End If

            IO.Write.QuickFile()
        End If
    End Sub

    Public Sub SaveAs() Handles btnSaveAs.Click
        If IO.Loaded Then
            SetCharData()
            SetSaveData()

            If IO.SaveType = 0 Then
                Checksum()
            End If

            ' The filter limits the dialog to .cts files, and a False result shows the error
            ' message.
            If Not IO.Write.File("Chrono State File (*.cts)|*.cts") Then
                MessageBox.Show("Error Saving, Is File In Use?")
            End If
        End If
    End Sub

    Public Sub ShowHelp() Handles btnHelp.Click
        ' The help text is handed over through a field on the Main form before the modal dialog
        ' opens.
        My.Forms.Main.helpResource = IO.GetResourceString("Help")
        HelpForm.ShowDialog()
    End Sub


    'Functions For Char Form
    Public Sub GetCharData()
        ExtFormCharacter.GetData()
    End Sub

    Public Sub SetCharData()
        ExtFormCharacter.SetData()
    End Sub

    'Functions For Save Form
    Public Sub GetSaveData()
        ExtFormInventory.GetData()
        ExtFormTech.GetData()
        ExtFormMisc.GetData()
    End Sub

    Public Sub SetSaveData()
        ExtFormInventory.SetData()
        ExtFormTech.SetData()
        ExtFormMisc.SetData()
    End Sub


    Public Sub Checksum()

    End Sub

    Public Sub ChangeRegion() Handles cmbRegion.SelectedIndexChanged
        Select Case cmbRegion.SelectedItem.ToString
            Case "Japanese (US Mod)"
                IO.RegionMod = 0
            Case "English (US Mod)"
                IO.RegionMod = 0
            Case "English (US)"
                IO.RegionMod = 0
        End Select

        If IO.Loaded Then
            Reload()
        End If
    End Sub

    Public Sub GetChildren(ByVal parent As Control)
        Dim child As New Control

        If parent.HasChildren Then
            For Each child In parent.Controls
                ' The inner parts of an up-down control copy its Tag, so hovering over either the
                ' text or the arrows shows the same status text.
                If TypeOf child Is UpDownBase Then
                    For Each subchild As Control In child.Controls
                        subchild.Tag = child.Tag
                    Next
                End If

                AddHandler child.MouseEnter, AddressOf Mouseover

                If child.HasChildren Then
                    GetChildren(child)
                End If
            Next
        End If
    End Sub

    Public Sub Mouseover(sender As Object, e As System.EventArgs)
        ' A control with no Tag leaves the status text empty.
        status.Text = CStr(CType(sender, Control).Tag)
    End Sub

#End Region
End Class
End Namespace
