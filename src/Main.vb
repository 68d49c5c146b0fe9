' The main form opens each game's editor and provides shared Select All and Deselect All
' context-menu actions. On load it attaches one click handler to all five game menu items, and it
' exits if the XML folder next to the executable is missing. The select handlers find the control
' the context menu was opened on. They then tick every CheckedListBox item or set column 3 in
' every DataGridView row. The info button stores the help text in a public field before opening
' the help dialog modally.
Imports System.IO

Namespace Pelnorix
Public Class Main
    Public helpResource As String
    Private f As Form

    Private Sub SelectAll(ByVal s As Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        ' The sender must be a ToolStripMenuItem owned by a ContextMenuStrip, or the casts throw.
        ' SourceControl is the control that was right-clicked, so one menu can serve many lists
        ' and grids.
        Dim cs As Control = DirectCast(DirectCast(s, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl
        Dim cklbClass As CheckedListBox = New CheckedListBox
        Dim dgvClass As DataGridView = New DataGridView

        ' Any other kind of source control is left unchanged.
        If TypeOf (cs) Is CheckedListBox Then
            cklbClass = DirectCast(cs, CheckedListBox)
            For i As Integer = 0 To cklbClass.Items.Count - 1
                cklbClass.SetItemChecked(i, True)
            Next
        ElseIf TypeOf (cs) Is DataGridView Then
            dgvClass = DirectCast(cs, DataGridView)
            ' Commits any pending cell edit before the loop writes column 3, the grids' check-box
            ' column (column 0 holds the hidden SRAM offset).
            dgvClass.EndEdit()
            For i As Integer = 0 To dgvClass.Rows.Count - 1
                dgvClass.Rows(i).Cells(3).Value = True
            Next
        End If
    End Sub

    Private Sub DeselectAll(ByVal s As Object, ByVal e As System.EventArgs) Handles btnDeselectAll.Click
        Dim cs As Control = DirectCast(DirectCast(s, ToolStripMenuItem).Owner, ContextMenuStrip).SourceControl
        Dim cklbClass As CheckedListBox = New CheckedListBox
        Dim dgvClass As DataGridView = New DataGridView

        If TypeOf (cs) Is CheckedListBox Then
            cklbClass = DirectCast(cs, CheckedListBox)
            For i As Integer = 0 To cklbClass.Items.Count - 1
                cklbClass.SetItemChecked(i, False)
            Next
        ElseIf TypeOf (cs) Is DataGridView Then
            dgvClass = DirectCast(cs, DataGridView)
            dgvClass.EndEdit()
            For i As Integer = 0 To dgvClass.Rows.Count - 1
                ' This clears the same check-box column that SelectAll sets.
                dgvClass.Rows(i).Cells(3).Value = False
            Next
        End If
    End Sub

    Private Sub mi_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The main form is hidden rather than closed, so the application stays alive while a game
        ' form is open.
        Me.Hide()
        ' Dispatch depends on the item's designer Name. A name with no matching case shows no
        ' form.
        Select Case DirectCast(sender, ToolStripMenuItem).Name
            Case "btnGBA_FF1"
                f = My.Forms.GBA_FF1_Main
                My.Forms.GBA_FF1_Main.Show()
            Case "btnGBA_FF2"
                My.Forms.GBA_FF2_Main.Show()
            Case "btnGBA_FF4"
                My.Forms.GBA_FF4_Main.Show()
            Case "btnGBA_FF5"
                My.Forms.GBA_FF5_Main.Show()
            Case "btnGBA_FF6"
                My.Forms.GBA_FF6_Main.Show()
        End Select
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Wiring these at load lets all five items share mi_Click instead of each having its own
        ' Handles clause.
        AddHandler Me.btnGBA_FF1.Click, New System.EventHandler(AddressOf mi_Click)
        AddHandler Me.btnGBA_FF2.Click, New System.EventHandler(AddressOf mi_Click)
        AddHandler Me.btnGBA_FF4.Click, New System.EventHandler(AddressOf mi_Click)
        AddHandler Me.btnGBA_FF5.Click, New System.EventHandler(AddressOf mi_Click)
        AddHandler Me.btnGBA_FF6.Click, New System.EventHandler(AddressOf mi_Click)

        ' The folder is resolved against the executable's directory, not the current working
        ' directory.
        If Not Directory.Exists(Application.StartupPath & "\XML") Then
            MessageBox.Show("The XML folder was not found in your directory. Pelnorix cannot run without it.", "Missing folder")
            Application.Exit()
        End If
    End Sub

    Private Sub btnInfo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnInfo.Click
        ' The text is assigned before the modal dialog opens.
        helpResource = My.Resources.Help
        HelpForm.ShowDialog()
    End Sub
End Class
End Namespace
