Namespace Pelnorix.Tests
''' <summary>
''' Drives the shared My.Forms.Main window through the TestSupport helpers. Clicking Info must show
''' the Help resource. Each Games menu item must hide Main while its editor is open, and Main must
''' show again once that editor closes. The context menu's select and deselect buttons must tick or
''' clear a grid's checkbox column. Main is a single instance across tests, so each test closes or
''' removes what it opened or added.
''' </summary>
Public Class MainTests
    <Fact>
    Public Sub InfoShowsTheHelpText()
        ShowMain()
        Dim shown As String = HelpShownBy(AddressOf My.Forms.Main.btnInfo.PerformClick)
        Assert.Equal(My.Resources.Help, shown)
    End Sub

    <Theory>
    <InlineData("btnGBA_FF1", "GBA_FF1_Main")>
    <InlineData("btnGBA_FF2", "GBA_FF2_Main")>
    <InlineData("btnGBA_FF4", "GBA_FF4_Main")>
    <InlineData("btnGBA_FF5", "GBA_FF5_Main")>
    <InlineData("btnGBA_FF6", "GBA_FF6_Main")>
    Public Sub EachGamesItemHidesMainAndOpensItsEditor(ByVal item As String, ByVal editor As String)
        Dim f As Form = OpenEditor(item)
        Assert.Equal(editor, f.Name)
        Assert.False(My.Forms.Main.Visible)
        f.Close()
        Assert.True(My.Forms.Main.Visible)
    End Sub

    <Fact>
    Public Sub SelectAllTicksTheCheckBoxColumnOfAGridAndKeepsItsOffsets()
        ShowMain()
        Dim grid As New DataGridView With {.AllowUserToAddRows = False, .ContextMenuStrip = My.Forms.Main.cms}
        grid.Columns.Add("cSRAM", "")
        grid.Columns.Add("cVBA", "")
        grid.Columns.Add("cBit", "")
        grid.Columns.Add(New DataGridViewCheckBoxColumn())
        grid.Rows.Add("1A", "2A", "3", False)
        My.Forms.Main.Controls.Add(grid)
        RightClick(grid)
        My.Forms.Main.btnSelectAll.PerformClick()
        Assert.Equal(True, grid.Rows(0).Cells(3).Value)
        ' Only the checkbox column changes; the offset cells keep their text.
        Assert.Equal("1A", grid.Rows(0).Cells(0).Value)
        RightClick(grid)
        My.Forms.Main.btnDeselectAll.PerformClick()
        Assert.Equal(False, grid.Rows(0).Cells(3).Value)
        My.Forms.Main.Controls.Remove(grid)
    End Sub
End Class
End Namespace
