Namespace Pelnorix.Tests
''' <summary>The Final Fantasy V editor, opened from the Games menu, on save states made here.</summary>
Public Class GBA_FF5_Tests
    ''' <summary>
    ''' InvQty lies 544 bytes after InvIds, twice the 272 inventory rows.
    ''' </summary>
    Private Const InvIds As Integer = 56396, InvQty As Integer = 56940, Rare As Integer = &HE1DF
    Private Const Gil As Integer = &HE0D4, White As Integer = &HE0E0, Chests As Integer = &HE160

    ''' <summary>
    ''' gilValue lets a second state differ from the first in gil.
    ''' </summary>
    Private Function Ram(Optional ByVal gilValue As Integer = 1234) As Byte()
        Dim r As Byte() = NewRam()
        r(InvIds) = 5 : r(InvQty) = 12 : r(Rare) = 1
        BitConverter.GetBytes(gilValue).CopyTo(r, Gil)
        ' 3723 seconds is 1 h 2 min 3 s; stored times 60, it comes back in the Misc tab as 1, 2
        ' and 3.
        BitConverter.GetBytes(3723 * 60).CopyTo(r, &HE0D8)
        ' Fled 7, encounters 44, slain 55 and saved 9, in the order the Misc test checks them.
        r(&HE149) = 7 : r(&HE154) = 44 : r(&HE0DC) = 55 : r(&HE156) = 9
        ' Map index 3 and vehicle index 1; &HE1D8 = 2 ticks the second piano and &HDF7C = 1 the
        ' first job.
        r(&HE2AE) = 3 : r(&HE2B6) = 1 : r(&HE1D8) = 2 : r(&HDF7C) = 1
        ' &H4 ticks the first White spell, &H10 in the third magic byte the first Black one, and
        ' Chests = 1 the first treasure row.
        r(White) = &H4 : r(&HE0E2) = &H10 : r(Chests) = 1
        Return r
    End Function

    ''' <summary>Opens the editor from the Games menu and a state in it as Open VBA Save does after its dialog.</summary>
    Private Function Open(ByVal ParamArray rams As Byte()()) As GBA_FF5_Main
        Dim main As GBA_FF5_Main = Editor()
        Dim folder As String = TempFolder()
        ' CurFile is set to FFV1 explicitly afterwards, so the loop order does not matter here.
        For i As Integer = 0 To rams.Length - 1
            MakeState(System.IO.Path.Combine(folder, "FFV" & (i + 1) & ".sgm"), rams(i))
        Next
        Pandora.IO.CurFile = System.IO.Path.Combine(folder, "FFV1.sgm")
        Pandora.IO.SaveType = 1
        Pandora.IO.GetVBAStates()
        ' Clearing first leaves only this folder's states in the combo.
        main.cmbCurSave.Items.Clear()
        For Each s As KeyValuePair(Of String, String) In Pandora.IO.SaveStateList : main.cmbCurSave.Items.Add(s.Key) : Next
        main.cmbCurSave.SelectedIndex = Pandora.IO.CurSlot
        ' Reload fills every tab from the selected state before Loaded is set and the save buttons
        ' enabled.
        main.Reload()
        Pandora.IO.Loaded = True
        Pandora.IO.Enable(main.btnSave, main.btnSaveAs)
        Return main
    End Function

    ''' <summary>Clicks Games > Final Fantasy V; the window it opened is the default instance (under Mono the tab forms are in OpenForms too).</summary>
    Private Function Editor() As GBA_FF5_Main
        OpenEditor("btnGBA_FF5")
        Return My.Forms.GBA_FF5_Main
    End Function

    Private Function Tab(Of T As Form)(ByVal main As GBA_FF5_Main) As T
        ' First throws when no tab page hosts a form of type T.
        Return main.TabControl1.TabPages.Cast(Of TabPage)().SelectMany(Function(p) p.Controls.OfType(Of T)()).First()
    End Function

    <Fact>
    Public Sub GamesMenuOpensTheEditorWithEveryTabLoadedAndClosingShowsMain()
        Dim m As GBA_FF5_Main = Editor()
        Assert.True(m.Visible)
        Assert.False(My.Forms.Main.Visible)
        ' The inventory grid has 272 rows and the treasure grid one per CurrentTreasure entry
        ' before any state is opened.
        Assert.Equal(272, Tab(Of GBA_FF5_Inventory)(m).dgvInv.Rows.Count)
        Assert.Equal(GBA_FF5.CurrentTreasure.Length, Tab(Of GBA_FF5_Treasure)(m).dgvTreasure.Rows.Count)
        m.Close()
        Assert.True(My.Forms.Main.Visible)
        ' Closing the editor also clears Loaded.
        Assert.False(Pandora.IO.Loaded)
    End Sub

    <Fact>
    Public Sub InventoryShowsItemsAndFillAndEmptyAreSaved()
        Dim main As GBA_FF5_Main = Open(Ram())
        Dim inv As GBA_FF5_Inventory = Tab(Of GBA_FF5_Inventory)(main)
        Assert.Equal("05 Item 005", inv.dgvInv.Rows(0).Cells(0).Value)
        Assert.Equal(12, CInt(inv.dgvInv.Rows(0).Cells(1).Value))
        Assert.True(inv.clbRareItems.GetItemChecked(0))
        ' Fill then save writes 2 and 3 into the first and third ID bytes and 99 into the first
        ' quantity; ticking rare item 1 ORs bit 1 in, turning 1 into 3.
        inv.btnFillInv.PerformClick()
        inv.clbRareItems.SetItemChecked(1, True)
        main.btnSave.PerformClick()
        Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
        Assert.Equal({2, 0, 3, 0}, r.Skip(InvIds).Take(4).Select(Function(b) CInt(b)).ToArray())
        Assert.Equal(99, CInt(r(InvQty)))
        Assert.Equal(3, CInt(r(Rare)))
        ' Empty zeroes the first ID byte that Fill had set to 2.
        inv.btnEmptyInv.PerformClick()
        main.btnSave.PerformClick()
        Assert.Equal(0, CInt(ReadRam(Pandora.IO.CurFile)(InvIds)))
        ' The class has no Dispose, so each test closes the editor itself.
        main.Close()
    End Sub

    <Fact>
    Public Sub MagicCheckAllAndUncheckAllKeepTheNeighbouringSchool()
        Dim main As GBA_FF5_Main = Open(Ram())
        Dim magic As GBA_FF5_Magic = Tab(Of GBA_FF5_Magic)(main)
        Assert.True(magic.clbWhite.GetItemChecked(0))
        Assert.True(magic.clbBlackMagic.GetItemChecked(0))
        ' The right-click makes clbWhite the list the menu items act on.
        RightClick(magic.clbWhite)
        magic.btnCheckAll.PerformClick()
        main.btnSave.PerformClick()
        ' Bits 2 to 19 set give &HFC, &HFF and &H0F; Black's bit 4 (&H10) in the third byte makes
        ' it &H1F.
        Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
        ' White's 18 spells are bits 2 to 19; Black starts at bit 4 of the third byte.
        Assert.Equal({&HFC, &HFF, &H1F}, r.Skip(White).Take(3).Select(Function(b) CInt(b)).ToArray())
        RightClick(magic.clbWhite)
        magic.btnUncheckAll.PerformClick()
        main.btnSave.PerformClick()
        ' Uncheck All clears only White's bits, so Black's &H10 stays.
        Assert.Equal({0, 0, &H10}, ReadRam(Pandora.IO.CurFile).Skip(White).Take(3).Select(Function(b) CInt(b)).ToArray())
        main.Close()
    End Sub

    <Fact>
    Public Sub MiscShowsItsFieldsAndSavesGil()
        Dim main As GBA_FF5_Main = Open(Ram())
        Dim misc As GBA_FF5_Misc = Tab(Of GBA_FF5_Misc)(main)
        Assert.Equal(1234D, misc.tbGil.Value)
        Assert.Equal({1D, 2D, 3D}, {misc.tbHours.Value, misc.tbMinutes.Value, misc.tbSeconds.Value})
        Assert.Equal({7D, 44D, 55D, 9D}, {misc.tbCombatFled.Value, misc.tbCombatEnc.Value, misc.tbMonstersSlain.Value, misc.tbSavedCount.Value})
        Assert.Equal(3, misc.cmbMap.SelectedIndex)
        Assert.Equal(1, misc.cmbVehicle.SelectedIndex)
        Assert.True(misc.clbPianos.GetItemChecked(1))
        Assert.Equal(26, misc.clbJobs.Items.Count)
        Assert.True(misc.clbJobs.GetItemChecked(0))
        ' 999999 fits the four bytes at Gil.
        misc.tbGil.Value = 999999
        main.btnSave.PerformClick()
        Assert.Equal(999999, BitConverter.ToInt32(ReadRam(Pandora.IO.CurFile), Gil))
        main.Close()
    End Sub

    <Fact>
    Public Sub StoryListsItsEvents()
        Dim main As GBA_FF5_Main = Open(Ram())
        Dim story As GBA_FF5_Story = Tab(Of GBA_FF5_Story)(main)
        ' One row per GBA_FF5_Story entry; its third cell is the second ';'-separated field of
        ' that entry.
        Assert.Equal(GBA_FF5.GBA_FF5_Story.Length, story.dgvStory.Rows.Count)
        Assert.Equal(Split(GBA_FF5.GBA_FF5_Story(0), ";")(1), story.dgvStory.Rows(0).Cells(2).Value)
        main.Close()
    End Sub

    <Fact>
    Public Sub TreasureShowsATickedChestAndItsCategoriesNarrowIt()
        Dim main As GBA_FF5_Main = Open(Ram())
        Dim t As GBA_FF5_Treasure = Tab(Of GBA_FF5_Treasure)(main)
        Assert.True(CBool(t.dgvTreasure.Rows(0).Cells(3).Value))
        Assert.False(CBool(t.dgvTreasure.Rows(1).Cells(3).Value))
        Assert.Equal({"Show All", "Area 1", "Area 2", "Area 3", "Area 4"}, t.cmbCategory.Items.Cast(Of String)())
        ' Index 0 shows everything; index 1 narrows to Area 1.
        t.cmbCategory.SelectedIndex = 1
        Dim shown As String = t.cmbCategory.SelectedItem.ToString()
        ' The filter must leave some rows but fewer than all, and each shown row's column 5 must
        ' start with the category name.
        Assert.InRange(t.dgvTreasure.Rows.Count, 1, GBA_FF5.CurrentTreasure.Length - 1)
        Assert.All(t.dgvTreasure.Rows.Cast(Of DataGridViewRow)(), Sub(row) Assert.StartsWith(shown, CStr(row.Cells(5).Value)))
        ' Ticking a row in the filtered view and saving must keep chest 0's flag from the state.
        t.dgvTreasure.Rows(0).Cells(3).Value = True
        main.btnSave.PerformClick()
        Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
        Assert.Equal(1, r(Chests) And 1)
        ' Column 1 is the row's byte offset and column 2 its bit, so the flag is (byte >> bit) And
        ' 1, And binding looser than >>.
        Assert.Equal(1, r(CInt(t.dgvTreasure.Rows(0).Cells(1).Value)) >> CInt(t.dgvTreasure.Rows(0).Cells(2).Value) And 1)
        main.Close()
    End Sub

    <Fact>
    Public Sub CharactersSwitchSetsCurCharAndCharMod()
        Dim main As GBA_FF5_Main = Open(Ram())
        Dim c As GBA_FF5_Character = Tab(Of GBA_FF5_Character)(main)
        Assert.Equal(4, c.cmbChar.Items.Count)
        ' Index 2 sets CurChar to 2 and CharMod to 200.
        c.cmbChar.SelectedIndex = 2
        Assert.Equal(2, Pandora.IO.CurChar)
        Assert.Equal(200, Pandora.IO.CharMod)
        ' Going back to index 0 keeps the shared CurChar and CharMod from carrying into later
        ' tests.
        c.cmbChar.SelectedIndex = 0
        main.Close()
    End Sub

    <Fact>
    Public Sub CurrentSaveAndReloadReadTheChosenState()
        Dim main As GBA_FF5_Main = Open(Ram(), Ram(4321))
        Dim misc As GBA_FF5_Misc = Tab(Of GBA_FF5_Misc)(main)
        main.cmbCurSave.SelectedIndex = 1
        ' The second entry switches CurFile to FFV2.sgm, made with gil 4321.
        Assert.EndsWith("FFV2.sgm", Pandora.IO.CurFile)
        Assert.Equal(4321D, misc.tbGil.Value)
        misc.tbGil.Value = 1
        ' Reload drops the unsaved gil 1 and rereads 4321 from that file.
        main.btnReload.PerformClick()
        Assert.Equal(4321D, misc.tbGil.Value)
        main.Close()
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheEditsToTheNewFile()
        Dim main As GBA_FF5_Main = Open(Ram())
        Tab(Of GBA_FF5_Misc)(main).tbGil.Value = 777
        Dim target As String = System.IO.Path.Combine(TempFolder(), "FFV9.sgm")
        ' AnswerDialog supplies the Save As path, and Save As makes that file current.
        AnswerDialog(target)
        main.btnSaveAs.PerformClick()
        Assert.Equal(target, Pandora.IO.CurFile)
        Assert.Equal(777, BitConverter.ToInt32(ReadRam(target), Gil))
        main.Close()
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpWindow()
        Dim main As GBA_FF5_Main = Editor()
        ' Only that some help text was shown is checked, not its content.
        Dim shown As Boolean = HelpShownBy(AddressOf main.btnHelp.PerformClick) IsNot Nothing
        Assert.True(shown)
        main.Close()
    End Sub

End Class
End Namespace
