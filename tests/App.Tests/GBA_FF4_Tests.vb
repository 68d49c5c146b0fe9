Namespace Pelnorix.Tests
Public Class GBA_FF4_Tests
    Implements IDisposable

    ' Work RAM of a state: two characters, inventory, Fat Chocobo, misc fields and two opened chests.
    Private Shared Function Ram(Optional ByVal level As Byte = 25) As Byte()
        ' NewRam gives the buffer; each value after it goes to a fixed offset, and the tests read
        ' the same offsets back after saving.
        Dim r As Byte() = NewRam()
        ' w copies the first `bytes` bytes of BitConverter's output, which are the low-order bytes
        ' on a little-endian machine: w(&H69FA, 600, 2) stores &H58 then &H02, and a value wider
        ' than `bytes` is cut without error.
        Dim w = Sub(offset As Integer, value As Integer, bytes As Integer) BitConverter.GetBytes(value).Take(bytes).ToArray().CopyTo(r, offset)
        ' The first character's fields, which the character test expects back as level 25,
        ' experience 12345, max HP 600 and base strength 20.
        w(&H6A03, level, 1) : w(&H6A38, 12345, 4) : w(&H69FA, 600, 2) : w(&H6A04, 20, 1) : w(&H6A1C, 5, 1)
        System.Text.Encoding.ASCII.GetBytes("Cecil").CopyTo(r, &H6D58)
        ' The second character's fields sit 72 bytes after the first's, so switching to index 1
        ' shows level 10 and max HP 300.
        w(&H6A03 + 72, 10, 1) : w(&H69FA + 72, 300, 2)
        System.Text.Encoding.ASCII.GetBytes("Kain").CopyTo(r, &H6D60)
        ' Inventory slots are four bytes, a two-byte ID then a two-byte amount: &H10 ×5 and &H123
        ' ×2 fill the first two slots, and &H6FA4 starts the Fat Chocobo list with &H20 ×7.
        w(&H6EE4, &H10, 2) : w(&H6EE6, 5, 2) : w(&H6EE8, &H123, 2) : w(&H6EEA, 2, 2) : w(&H6FA4, &H20, 2) : w(&H6FA6, 7, 2)
        ' Minutes at &H69E4 come before hours at &H69E5; the Misc test expects 12 h, 34 min and
        ' 98765 gil, and 1 and &H15 in the second party box and the map box.
        w(&H69E5, 12, 1) : w(&H69E4, 34, 1) : w(&H72BC, 98765, 4) : w(&H69E7, 1, 1) : w(&H719C, &H15, 1)
        ' Map-cache entries are 8 bytes from &H71B8, a two-byte map then two bytes shown as 5 and
        ' 6; entry 31, at &H71B8 + 248, holds map &H203.
        w(&H6DC4, &H19, 1) : w(&H71B8, &H102, 2) : w(&H71BA, 5, 1) : w(&H71BB, 6, 1) : w(&H71B8 + 31 * 8, &H203, 2)
        ' Bit 0 of &H72C0 and bit 1 of &H72C1, which the treasure grid shows as Chest_01 and
        ' Chest_10 ticked.
        w(&H72C0, 1, 1) : w(&H72C1, 2, 1)
        Return r
    End Function

    ' Opens the editor from the Games menu and the states as Open (VBA) does after its file dialog.
    Private Shared Function Open(ByVal ParamArray rams As Byte()()) As GBA_FF4_Main
        ' The cast goes through the top-level control of what OpenEditor returns, so the form is
        ' the window opened from the Games menu.
        Dim f As GBA_FF4_Main = DirectCast(OpenEditor("btnGBA_FF4").TopLevelControl, GBA_FF4_Main)
        Dim folder As String = TempFolder()
        ' Counting down makes FF4-1.sgm the last MakeState result assigned, so CurFile is left on
        ' the first state.
        For i As Integer = rams.Length - 1 To 0 Step -1
            Pandora.IO.CurFile = MakeState(System.IO.Path.Combine(folder, "FF4-" & (i + 1) & ".sgm"), rams(i))
        Next
        ' CurChar and SaveType are set before GetVBAStates, whose SaveStateList keys become the
        ' combo entries and whose CurSlot picks one.
        Pandora.IO.CurChar = 0
        Pandora.IO.SaveType = 1
        Pandora.IO.GetVBAStates()
        For Each kv As KeyValuePair(Of String, String) In Pandora.IO.SaveStateList
            f.cmbCurSave.Items.Add(kv.Key)
        Next
        f.cmbCurSave.SelectedIndex = Pandora.IO.CurSlot
        ' Reload runs after the slot is chosen, so the tabs are filled from that state; Loaded and
        ' the save buttons come after it.
        f.Reload()
        Pandora.IO.Loaded = True
        Pandora.IO.Enable(f.btnSave, f.btnSaveAs)
        Return f
    End Function

    ''' <summary>
    ''' First throws when no tab page hosts a form of type T.
    ''' </summary>
    Private Shared Function Tab(Of T As Form)(ByVal f As GBA_FF4_Main) As T
        Return f.TabControl1.TabPages.Cast(Of TabPage)().SelectMany(Function(p) p.Controls.OfType(Of T)()).First()
    End Function

    ' Runs a context-menu item as a right-click on the grid opens it.
    Private Shared Sub Menu(ByVal item As ToolStripMenuItem, ByVal grid As Control)
        ' Each tab form sits directly in a TabPage; selecting that page first makes the grid
        ' visible before it is right-clicked.
        Dim page As TabPage = DirectCast(grid.FindForm().Parent, TabPage)
        DirectCast(page.Parent, TabControl).SelectedTab = page
        RightClick(grid)
        item.PerformClick()
        ' Closing the strip keeps it from staying open into the next Menu call.
        DirectCast(item.Owner, ContextMenuStrip).Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes each test's instance, so the default editor instance is closed after
        ' every test and the next one opens it from the Games menu again.
        If My.Forms.GBA_FF4_Main.Visible Then My.Forms.GBA_FF4_Main.Close()
    End Sub

    <Fact>
    Public Sub GamesMenuOpensTheEditorWithItsTabsLoadedAndClosingReturnsToMain()
        Dim f As GBA_FF4_Main = DirectCast(OpenEditor("btnGBA_FF4").TopLevelControl, GBA_FF4_Main)
        Assert.False(My.Forms.Main.Visible)
        ' The grids have their rows before any state is opened: 48 inventory slots and 16 chests.
        Assert.Equal(48, Tab(Of GBA_FF4_Inventory)(f).dgvInv.RowCount)
        Assert.Equal(16, Tab(Of GBA_FF4_Treasure)(f).dgvTreasure.RowCount)
        f.Close()
        Assert.True(My.Forms.Main.Visible)
    End Sub

    <Fact>
    Public Sub CharactersShowAndSwitchingWritesTheFirstBackAndReadsTheSecond()
        Dim f As GBA_FF4_Main = Open(Ram())
        Dim c As GBA_FF4_Character = Tab(Of GBA_FF4_Character)(f)
        Assert.Equal({25D, 12345D, 600D, 20D}, {c.tbLevel.Value, c.tbExp.Value, c.tbMaxHP.Value, c.tbBaseStr.Value})
        Assert.Equal("Cecil", c.tbName.Text)
        Assert.Equal("05 Item 05", c.cmbRHand.Text)
        c.tbLevel.Value = 30
        c.tbName.Text = "Cid"
        ' Switching must write the edited level and name back before the second character is
        ' shown.
        c.cmbChar.SelectedIndex = 1
        Assert.Equal({10D, 300D}, {c.tbLevel.Value, c.tbMaxHP.Value})
        Assert.Equal("Kain", c.tbName.Text)
        f.btnSave.PerformClick()
        Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
        Assert.Equal(30, r(&H6A03))
        ' "Cid" is saved as the ASCII codes 67, 105, 100, and the fourth byte, the "i" of "Cecil"
        ' before, becomes 255 after the shorter name.
        Assert.Equal({67, 105, 100, 255}, r.Skip(&H6D58).Take(4).Select(Function(b) CInt(b)))
    End Sub

    <Fact>
    Public Sub InventoryAndFatChocoboShowAndTheirMenusAndDeleteEdit()
        Dim f As GBA_FF4_Main = Open(Ram())
        Dim inv As GBA_FF4_Inventory = Tab(Of GBA_FF4_Inventory)(f)
        Assert.Equal({"10 Item 10", "123 Item 123"}, {inv.dgvInv.Rows(0).Cells(0).Value, inv.dgvInv.Rows(1).Cells(0).Value})
        Assert.Equal("20 Item 20", inv.dgvFatInv.Rows(0).Cells(0).Value)
        ' Max Amount sets the amounts, row 1 then gets item &H30 from the combo, and Delete clears
        ' row 0; the save has slot 0 zeroed and slot 1 as &H30 with amount 99.
        Menu(inv.btnMaxAmt, inv.dgvInv)
        inv.dgvInv.CurrentCell = inv.dgvInv.Rows(1).Cells(0)
        inv.cmbInv.SelectedItem = "30 Item 30"
        inv.dgvInv.CurrentCell = inv.dgvInv.Rows(0).Cells(0)
        ' OnKeyDown is protected, so reflection calls it on the grid and its Delete handling runs
        ' without the grid having focus.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(inv.dgvInv, {New KeyEventArgs(Keys.Delete)})
        ' Empty on the Fat Chocobo grid zeroes its first slot, which held &H20 ×7.
        Menu(inv.btnEmptyInv, inv.dgvFatInv)
        f.btnSave.PerformClick()
        Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
        Assert.Equal({0, 0, 0, 0, &H30, 0, 99, 0}, r.Skip(&H6EE4).Take(8).Select(Function(b) CInt(b)))
        Assert.Equal({0, 0, 0, 0}, r.Skip(&H6FA4).Take(4).Select(Function(b) CInt(b)))
    End Sub

    <Fact>
    Public Sub MiscShowsTimeGilPartyMapMagicAndMapCacheAndSavesThem()
        Dim f As GBA_FF4_Main = Open(Ram())
        Dim m As GBA_FF4_Misc = Tab(Of GBA_FF4_Misc)(f)
        Assert.Equal({12D, 34D, 98765D}, {m.tbHours.Value, m.tbMins.Value, m.tbGil.Value})
        Assert.Equal({"01 Character 01", "15 Map 15"}, {m.cmbParty2.Text, m.cmbMap.Text})
        Assert.Equal("19 Magic 19", m.dgvMagic.Rows(0).Cells(0).Value)
        Assert.Equal({"102 Map 102", "5", "6"}, m.dgvMapCache.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value)))
        Assert.Equal("203 Map 203", m.dgvMapCache.Rows(31).Cells(0).Value)
        ' The white magic put into the first category stays when another category is shown.
        Menu(m.btnWhite, m.dgvMagic)
        m.cmbCat.SelectedIndex = 1
        m.tbGil.Value = 1234 : m.tbPosX.Value = 120 : m.tbFacing.Value = 2 : m.tbMapCacheSize.Value = 9
        ' Only the third byte of entry 31 is edited; the map &H203 in its first two bytes must
        ' come back unchanged.
        m.dgvMapCache.Rows(31).Cells(1).Value = 140
        f.btnSave.PerformClick()
        Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
        Assert.Equal(1234, BitConverter.ToInt32(r, &H72BC))
        ' The first magic byte, &H19 before, holds 1 after the White menu item although another
        ' category was shown at save.
        Assert.Equal(1, r(&H6DC4))
        ' X position, facing and cache size land at &H71A0, &H71B4 and &H71B5.
        Assert.Equal({120, 2, 9, &H203, 140}, {CInt(r(&H71A0)), CInt(r(&H71B4)), CInt(r(&H71B5)), CInt(BitConverter.ToInt16(r, &H71B8 + 31 * 8)), CInt(r(&H71B8 + 31 * 8 + 2))})
    End Sub

    <Fact>
    Public Sub TreasureShowsTheOpenedChestsTheFilterKeepsThemAndSelectAllTicksAll()
        Dim f As GBA_FF4_Main = Open(Ram())
        Dim t As GBA_FF4_Treasure = Tab(Of GBA_FF4_Treasure)(f)
        ' Column 3 holds the tick and column 4 the chest name.
        Dim ticked = Function() t.dgvTreasure.Rows.Cast(Of DataGridViewRow)().Where(Function(row) CBool(row.Cells(3).Value)).Select(Function(row) CStr(row.Cells(4).Value)).ToArray()
        Assert.Equal({"Chest_01", "Chest_10"}, ticked())
        t.cmbCategory.SelectedItem = "Helmets"
        ' Helmets leaves 4 rows, and the tick on Chest_10 survives it and the switch back to All
        ' Items.
        Assert.Equal(4, t.dgvTreasure.RowCount)
        Assert.Equal({"Chest_10"}, ticked())
        t.cmbCategory.SelectedItem = "All Items"
        Assert.Equal({"Chest_01", "Chest_10"}, ticked())
        ' Select All is the main form's menu item, run against the treasure grid; the later switch
        ' to Arrows must not lose the ticks, so both flag bytes save as 255.
        Menu(My.Forms.Main.btnSelectAll, t.dgvTreasure)
        t.cmbCategory.SelectedItem = "Arrows"
        f.btnSave.PerformClick()
        Assert.Equal({&HFF, &HFF}, ReadRam(Pandora.IO.CurFile).Skip(&H72C0).Take(2).Select(Function(b) CInt(b)))
    End Sub

    <Fact>
    Public Sub TreasureTicksAreSavedWithoutAFilterChange()
        Dim f As GBA_FF4_Main = Open(Ram())
        Dim t As GBA_FF4_Treasure = Tab(Of GBA_FF4_Treasure)(f)
        ' Rows map in order to bits: unticking row 0 clears bit 0 and ticking row 1 sets bit 1, so
        ' &H72C0 goes from 1 to 2 and &H72C1 stays 2, with no filter change to commit the edit.
        t.dgvTreasure.Rows(0).Cells(3).Value = False
        t.dgvTreasure.Rows(1).Cells(3).Value = True
        f.btnSave.PerformClick()
        Assert.Equal({2, 2}, ReadRam(Pandora.IO.CurFile).Skip(&H72C0).Take(2).Select(Function(b) CInt(b)))
    End Sub

    <Fact>
    Public Sub CurrentSaveAndReloadReadTheChosenState()
        Dim f As GBA_FF4_Main = Open(Ram(), Ram(level:=40))
        Dim c As GBA_FF4_Character = Tab(Of GBA_FF4_Character)(f)
        ' Index 1 loads the second state, the one made with level 40.
        f.cmbCurSave.SelectedIndex = 1
        Assert.Equal(40D, c.tbLevel.Value)
        c.tbLevel.Value = 50
        ' Reload rereads the file, dropping the unsaved level 50.
        f.btnReload.PerformClick()
        Assert.Equal(40D, c.tbLevel.Value)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheEditsToTheChosenFile()
        Dim f As GBA_FF4_Main = Open(Ram())
        Tab(Of GBA_FF4_Misc)(f).tbGil.Value = 4321
        Dim target As String = System.IO.Path.Combine(TempFolder(), "copy.sgm")
        ' AnswerDialog supplies the path the Save As dialog returns.
        AnswerDialog(target)
        f.btnSaveAs.PerformClick()
        Assert.Equal(target, Pandora.IO.CurFile)
        Assert.Equal(4321, BitConverter.ToInt32(ReadRam(target), &H72BC))
    End Sub

    <Fact>
    Public Sub SaveThatCannotWriteTellsTheUser()
        Dim f As GBA_FF4_Main = Open(Ram())
        ' A directory with the state file's name makes the save's write fail.
        System.IO.File.Delete(Pandora.IO.CurFile)
        System.IO.Directory.CreateDirectory(Pandora.IO.CurFile)
        Dim told As Boolean = False
        ' The timer ticks on the UI thread while the error box runs its modal loop; the handler
        ' closes the last modal form and records that the user was told.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If d Is Nothing Then Return
                               t.Dispose()
                               told = True
                               d.Close()
                           End Sub
        t.Start()
        ' The click returns only once the box is closed; if no box appears, told stays False and
        ' the assertion fails.
        f.btnSave.PerformClick()
        t.Dispose()
        Assert.True(told)
    End Sub


    <Fact>
    Public Sub HelpShowsTheFF4HelpText()
        Dim f As GBA_FF4_Main = DirectCast(OpenEditor("btnGBA_FF4").TopLevelControl, GBA_FF4_Main)
        ' HelpShownBy returns the text the help window showed after the click.
        Dim shown As String = HelpShownBy(AddressOf f.btnHelp.PerformClick)
        Assert.Equal(My.Resources.help_ff4, shown)
    End Sub
End Class
End Namespace
