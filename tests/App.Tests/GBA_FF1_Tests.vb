Namespace Pelnorix.Tests
''' <summary>The Final Fantasy I editor as Games > Final Fantasy I opens it, on save states made here.</summary>
Public Class GBA_FF1_Tests
    Implements IDisposable
    ''' <summary>
    ''' Work RAM offsets: WorldMap is the byte whose zero makes Open refuse the state; Char1 is the
    ''' first character's name, with the next character 72 bytes on; Inv is the first of the
    ''' inventory rows, which are 4 bytes apart.
    ''' </summary>
    Private Const WorldMap As Integer = 7952, Char1 As Integer = 9932, Inv As Integer = &H27EC

    ''' <summary>A work RAM with a value at each offset the tabs read.</summary>
    Private Shared Function FF1Ram() As Byte()
        Dim ram As Byte() = NewRam()
        ram(WorldMap) = 88
        ram(Char1) = &H41 : ram(Char1 + 2) = &H42                     ' name "AB", 2 bytes a character
        ' Ailments byte 4 is 1 shifted left by 2, so clbAilments shows item 2 ticked.
        ram(9945) = 3 : ram(9946) = 4 : ram(9947) = 10                ' class, ailments, level
        BitConverter.GetBytes(12345).CopyTo(ram, 9948)                 ' experience
        ram(9952) = 44 : ram(9954) = 55 : ram(9961) = 20 : ram(9968) = 26
        ' The editor reads 9973 as the shield, so 6 here appears as cmbShield index 6; 9972 and
        ' 9946 are checked after a save to prove the shield write leaves its neighbours alone.
        ram(9972) = 5 : ram(9973) = 6 : ram(9974) = 7 : ram(9975) = 8 : ram(9976) = 9
        ' Magic bytes 1 to 24 fill 8 grid rows of 3 cells: row 7, cell 2 is byte 21 + 2 = 23,
        ' which holds 24 = &H18 and shows as "18 Magic 18".
        For n As Integer = 0 To 23 : ram(9977 + n) = CByte(n + 1) : Next  ' magic
        ram(9947 + 72) = 33                                            ' second character's level
        ram(Inv) = 1 : ram(Inv + 1) = 3 : ram(Inv + 2) = 4             ' type 1, ID 3, amount 4
        ram(Inv + 4) = 3 : ram(Inv + 5) = 7 : ram(Inv + 6) = 8
        ram(&H20AF) = 5                                                ' key items 0 and 2
        ' The 3 bytes are little-endian: &H01E240 = 123456.
        ram(&H2AB4) = &H40 : ram(&H2AB5) = &HE2 : ram(&H2AB6) = 1       ' gil 123456
        ' Play time is stored in frames at 60 a second: 1h 2m 3s is 3723 s, or 223380 frames.
        BitConverter.GetBytes((3600 + 2 * 60 + 3) * 60).CopyTo(ram, &H2AB8)
        ' X is kept as tile * 16 + 8, so &HA8 = 168 = 10 * 16 + 8 reads as tile 10.
        ram(&H1F20) = 4 : ram(&H1F28) = &HA8                           ' map 4, X tile 10
        ram(&H20A0) = &H30                                             ' locales 0 and 1 (from bit 4)
        ' Bestiary entries are 2 bytes each, so entry 194 is at &H2AD4 + 388.
        ram(&H2AD4) = 7                                                ' bestiary entry 0
        ram(&H2108) = 1                                                ' story row 0
        ' Bit 1 of the treasure byte, so row 1 is the only ticked row.
        ram(&H2000) = 2                                                ' treasure row 1
        Return ram
    End Function

    ''' <summary>Clicks Games > Final Fantasy I on Main; the tab forms count as open forms too, so take the host by name.</summary>
    Private Shared Function Editor() As GBA_FF1_Main
        OpenEditor("btnGBA_FF1")
        Assert.True(My.Forms.GBA_FF1_Main.Visible)
        Return My.Forms.GBA_FF1_Main
    End Function

    ''' <summary>The caption of a message the last Open showed.</summary>
    Private Shared Shown As String

    ''' <summary>Opens the editor from Main and the first state through File > Open Savestate.</summary>
    Private Shared Function Open(ByVal ParamArray rams As Byte()()) As GBA_FF1_Main
        ' All states go into one new folder as FF1-1.sgm, FF1-2.sgm and so on, so the editor's
        ' save list finds the siblings of the file opened.
        Dim folder As String = TempFolder()
        For i As Integer = 0 To rams.Length - 1
            MakeState(System.IO.Path.Combine(folder, "FF1-" & (i + 1) & ".sgm"), rams(i))
        Next
        Dim f As GBA_FF1_Main = Editor()
        ' Shared state from an earlier test is reset so the new load starts on the first character
        ' and first tab.
        Pandora.IO.Loaded = False
        Pandora.IO.CurChar = 0
        Tab(Of GBA_FF1_Character)(f).cmbChar.SelectedIndex = 0
        f.TabControl1.SelectedIndex = 0
        ' The file dialog is answered with the first state; a message box that Open raises is
        ' closed, and its caption is kept in Shown.
        Shown = Modal(Sub() f.btnOpenState.PerformClick(), System.IO.Path.Combine(folder, "FF1-1.sgm"))
        Return f
    End Function

    ''' <summary>
    ''' Runs action and answers the modal windows it opens: a file dialog gets path, any other
    ''' window is closed. Returns the caption of the last window closed.
    ''' </summary>
    Private Shared Function Modal(ByVal action As Action, Optional ByVal path As String = Nothing) As String
        Dim caption As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, so its handler still runs inside the modal
        ' loop that action blocks in.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The newest visible modal form is taken as the window to answer;
                               ' with none open the tick does nothing and caption stays Nothing.
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                               If d Is Nothing Then Return
                               If d.GetType().Name = "DialogForm" Then      ' Mono's file dialog
                                   ' The editable combo box is the file-name field, so the path
                                   ' typed there is what the accept button uses.
                                   Descendants(d).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                   d.AcceptButton.PerformClick()
                               Else
                                   caption = d.Text
                                   d.Close()
                               End If
                           End Sub
        t.Start()
        action()
        ' Disposing stops the timer once action returns, so it cannot close a window of a later
        ' test.
        t.Dispose()
        Return caption
    End Function

    Private Shared Function Tab(Of T As Form)(ByVal f As GBA_FF1_Main) As T
        ' Each tab hosts its form as a child control, so the page is found by the form type it
        ' holds.
        Dim page As TabPage = f.TabControl1.TabPages.Cast(Of TabPage)().First(Function(p) p.Controls.OfType(Of T)().Any())
        f.TabControl1.SelectedTab = page                             ' its buttons act only when shown
        Return page.Controls.OfType(Of T)().First()
    End Function

    ''' <summary>Opens c's context menu as a right-click does and clicks item.</summary>
    Private Shared Sub PopUp(ByVal menu As ContextMenuStrip, ByVal c As Control, ByVal item As ToolStripItem)
        ' The right-click comes first so the menu is open on c when item runs; Close leaves it
        ' shut for the next PopUp.
        RightClick(c)
        item.PerformClick()
        menu.Close()
    End Sub

    ' Closing the editor clears IO.Loaded, as a user's close does, so the next test's editor loads on its own.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only a visible editor is closed, so tests that never opened it do nothing here.
        If My.Forms.GBA_FF1_Main.Visible Then My.Forms.GBA_FF1_Main.Close()
    End Sub

    <Fact>
    Public Sub CharacterTabShowsEditsAndSwitchesCharacter()
        Dim f As GBA_FF1_Main = Open(FF1Ram())
        Dim c As GBA_FF1_Character = Tab(Of GBA_FF1_Character)(f)
        Assert.Equal("AB", c.tbName.Text)
        Assert.Equal(3, c.cmbClass.SelectedIndex)
        Assert.True(c.clbAilments.GetItemChecked(2))
        Assert.Equal(12345D, c.tbExp.Value)
        Assert.Equal(6, c.cmbShield.SelectedIndex)
        ' Row 7, cell 2 is magic byte 23, as traced where the RAM is filled.
        Assert.Equal("18 Magic 18", c.dgvMagic.Rows(7).Cells(2).Value)
        c.tbName.Text = "CD" : c.tbLevel.Value = 11 : c.cmbShield.SelectedIndex = 2
        c.dgvMagic.CurrentCell = c.dgvMagic.Rows(7).Cells(0)
        ' cmbMagic3 writes the third cell of the current row, byte 9977 + 23, whichever cell of
        ' the row is current.
        c.cmbMagic3.SelectedIndex = &H30
        c.cmbChar.SelectedIndex = 1                                  ' writes the first, reads the second
        Assert.Equal(33D, c.tbLevel.Value)
        ' The first character's edits were stored when cmbChar changed, so Save writes both
        ' characters.
        f.Save()
        Dim ram As Byte() = ReadRam(Pandora.IO.CurFile)
        ' "CD" is written 2 bytes a character with zero high bytes, and the byte after the name is
        ' cleared.
        Assert.Equal({&H43, 0, &H44, 0, 0}, ram.Skip(Char1).Take(5).ToArray())
        Assert.Equal(11, ram(9947)) : Assert.Equal(2, ram(9973)) : Assert.Equal(5, ram(9972)) : Assert.Equal(4, ram(9946))
        Assert.Equal(&H30, ram(9977 + 23)) : Assert.Equal(23, ram(9977 + 22))
        Assert.Equal(33, ram(9947 + 72))
    End Sub

    <Fact>
    Public Sub InventoryTabShowsItemsAndItsMenuActsOnTheRows()
        Dim f As GBA_FF1_Main = Open(FF1Ram())
        Dim v As GBA_FF1_Inventory = Tab(Of GBA_FF1_Inventory)(f)
        ' Row 0 is type 1, ID 3 and row 1 type 3, ID 7; a type of 0, as in row 2, shows as Empty.
        Assert.Equal("03 Item 1-03", v.dgvInv.Rows(0).Cells(1).Value)
        Assert.Equal("07 Item 3-07", v.dgvInv.Rows(1).Cells(1).Value)
        Assert.Equal("00 Empty", v.dgvInv.Rows(2).Cells(1).Value)
        ' Key item byte 5 has bits 0 and 2 set.
        Assert.True(v.clbKeyItems.GetItemChecked(2))
        v.dgvInv.CurrentCell = v.dgvInv.Rows(2).Cells(1)
        v.cmbInv.SelectedIndex = 81                                  ' type 2, ID 2
        v.tbAmt.Value = 9
        f.Save()
        Dim ram As Byte() = ReadRam(Pandora.IO.CurFile)
        ' Row 2 starts at Inv + 2 * 4, holding type, ID and amount.
        Assert.Equal({2, 2, 9}, ram.Skip(Inv + 8).Take(3).ToArray())
        PopUp(v.cmsInv, v.dgvInv, v.btnFillInv)
        PopUp(v.cmsInv, v.dgvInv, v.btnMaxAmt)
        f.Save()
        ram = ReadRam(Pandora.IO.CurFile)
        ' After Fill and Max, row 0 holds type 1, ID 1 and row 176 holds type 3, ID 70, each with
        ' amount 99.
        Assert.Equal({1, 1, 99}, ram.Skip(Inv).Take(3).ToArray())
        Assert.Equal({3, 70, 99}, ram.Skip(Inv + 176 * 4).Take(3).ToArray())
        PopUp(v.cmsInv, v.dgvInv, v.btnEmptyInv)
        f.Save()
        ' Empty zeroes every byte of all 178 rows.
        Assert.True(ReadRam(Pandora.IO.CurFile).Skip(Inv).Take(178 * 4).All(Function(b) b = 0))
    End Sub

    <Fact>
    Public Sub MiscTabShowsEditsAndKeepsLocalesAndBestiary()
        Dim f As GBA_FF1_Main = Open(FF1Ram())
        Dim m As GBA_FF1_Misc = Tab(Of GBA_FF1_Misc)(f)
        Assert.Equal(123456D, m.tbGil.Value)
        ' 223380 frames / 60 = 3723 s, split as 1 h, 2 min, 3 s.
        Assert.Equal({1D, 2D, 3D}, {m.tbHours.Value, m.tbMins.Value, m.tbSecs.Value})
        Assert.Equal(4, m.cmbMap.SelectedIndex)
        Assert.Equal(10D, m.tbX.Value)
        Assert.True(m.clbLocales.GetItemChecked(0) AndAlso m.clbLocales.GetItemChecked(1))
        Assert.Equal(7, m.dgvBestiary.Rows(0).Cells(1).Value)
        m.tbGil.Value = 99 : m.tbX.Value = 12 : m.clbLocales.SetItemChecked(2, True)
        m.btnAllBeast.PerformClick()
        f.Save()
        Dim ram As Byte() = ReadRam(Pandora.IO.CurFile)
        ' Gil 99 fills the low byte and clears the other two.
        Assert.Equal({99, 0, 0}, ram.Skip(&H2AB4).Take(3).ToArray())
        ' Tile 12 is written back as 12 * 16 + 8 = 200 = &HC8.
        Assert.Equal(&HC8, ram(&H1F28))
        Assert.Equal(&H70, ram(&H20A0))                              ' locale 2 is bit 6: none shifted
        ' Select all sets each bestiary entry to 999, here entry 194, the one at &H2AD4 + 388.
        Assert.Equal(999US, BitConverter.ToUInt16(ram, &H2AD4 + 194 * 2))
        m.btnNoBeast.PerformClick()
        f.Save()
        ' The no-bestiary button clears entry 0, which held 7 and then 999.
        Assert.Equal(0US, BitConverter.ToUInt16(ReadRam(Pandora.IO.CurFile), &H2AD4))
    End Sub

    <Fact>
    Public Sub StoryTabTicksFilterAndSelectAll()
        Dim f As GBA_FF1_Main = Open(FF1Ram())
        Dim s As GBA_FF1_Story = Tab(Of GBA_FF1_Story)(f)
        Assert.Equal("Show All", s.cmbCategory.Text)
        Assert.Equal(16, s.dgvStory.Rows.Count)                      ' the "ignore" entry has no row
        ' Story byte &H2108 = 1 ticks row 0 only.
        Assert.True(CBool(s.dgvStory.Rows(0).Cells(3).Value))
        Assert.False(CBool(s.dgvStory.Rows(1).Cells(3).Value))
        ' The select menu belongs to Main and is shared by the grids of the tabs.
        PopUp(My.Forms.Main.cms, s.dgvStory, My.Forms.Main.btnSelectAll)
        s.cmbCategory.SelectedItem = "Garland"
        Assert.Equal(1, s.dgvStory.Rows.Count)
        ' The Garland row stays ticked after filtering, so ticks outlive the filter.
        Assert.True(CBool(s.dgvStory.Rows(0).Cells(3).Value))
        f.Save()
        Dim ram As Byte() = ReadRam(Pandora.IO.CurFile)
        ' Select all sets all 16 story rows, which span two bytes.
        Assert.Equal({&HFF, &HFF}, {ram(&H2108), ram(&H2109)})
    End Sub

    <Fact>
    Public Sub TreasureTabTicksFilterAndDeselectAll()
        Dim f As GBA_FF1_Main = Open(FF1Ram())
        Dim t As GBA_FF1_Treasure = Tab(Of GBA_FF1_Treasure)(f)
        Assert.Equal(16, t.dgvTreasure.Rows.Count)                   ' the "FFF" entry has no row
        Assert.True(CBool(t.dgvTreasure.Rows(1).Cells(3).Value))
        t.cmbCategory.SelectedItem = "Coneria"
        Assert.Equal(1, t.dgvTreasure.Rows.Count)
        PopUp(My.Forms.Main.cms, t.dgvTreasure, My.Forms.Main.btnDeselectAll)
        t.cmbCategory.SelectedItem = "Marsh Cave"                    ' also "Marsh Cave B2"
        Assert.Equal(2, t.dgvTreasure.Rows.Count)
        PopUp(My.Forms.Main.cms, t.dgvTreasure, My.Forms.Main.btnSelectAll)
        f.Save()
        ' &HC0: the Coneria deselect cleared bit 1, and the two Marsh Cave rows set bits 6 and 7.
        Assert.Equal(&HC0, ReadRam(Pandora.IO.CurFile)(&H2000))
    End Sub

    <Fact>
    Public Sub CurrentSaveListAndReloadReadTheStateAgain()
        Dim second As Byte() = FF1Ram()
        ' Only the low gil byte differs, so this state shows 5 + &H1E200 = 123397.
        second(&H2AB4) = 5
        Dim f As GBA_FF1_Main = Open(FF1Ram(), second)
        Assert.Equal(2, f.cmbCurSave.Items.Count)
        ' Choosing the second entry loads FF1-2.sgm and makes it CurFile.
        f.cmbCurSave.SelectedIndex = 1
        Assert.Equal(5D + &H1E200, Tab(Of GBA_FF1_Misc)(f).tbGil.Value)
        Assert.EndsWith("FF1-2.sgm", Pandora.IO.CurFile)
        second(&H2AB4) = 6
        ' The file on disk is rewritten, so Reload must read it again to show 6 + &H1E200.
        MakeState(Pandora.IO.CurFile, second)
        f.btnReload.PerformClick()
        Assert.Equal(6D + &H1E200, Tab(Of GBA_FF1_Misc)(f).tbGil.Value)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheEditsToANewFile()
        Dim f As GBA_FF1_Main = Open(FF1Ram())
        Dim first As String = Pandora.IO.CurFile
        Dim target As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(first), "copy.sgm")
        Tab(Of GBA_FF1_Misc)(f).tbGil.Value = 77
        ' The Save As dialog is answered with target, which then becomes CurFile.
        Modal(Sub() f.btnSaveAs.PerformClick(), target)
        Assert.Equal(target, Pandora.IO.CurFile)
        Assert.Equal(77, ReadRam(target)(&H2AB4))
        ' The first file still holds its &H40 low gil byte.
        Assert.Equal(&H40, ReadRam(first)(&H2AB4))
    End Sub

    <Fact>
    Public Sub StateWithoutTheWorldMapIsRefused()
        Dim ram As Byte() = FF1Ram()
        ram(WorldMap) = 0
        ' A valid state is opened first so the tabs hold values to compare.
        Dim f As GBA_FF1_Main = Open(FF1Ram())
        Dim gil As String = Tab(Of GBA_FF1_Misc)(f).tbGil.Text
        Open(ram)
        Assert.Equal("Incomplete Save", Shown)
        Assert.False(f.TabControl1.Enabled)
        Assert.False(f.btnSave.Enabled OrElse f.btnSaveAs.Enabled OrElse f.btnReload.Enabled)
        ' After the refusal the tabs are disabled but not cleared.
        Assert.Equal(gil, Tab(Of GBA_FF1_Misc)(f).tbGil.Text)          ' the tabs keep the last values
    End Sub

    <Fact>
    Public Sub HelpShowsTheFF1HelpText()
        Dim f As GBA_FF1_Main = Editor()
        ' Modal closes the help window and returns its caption.
        Assert.Equal("Pelnorix - Help", Modal(Sub() f.btnHelp.PerformClick()))
        Assert.Equal(My.Resources.help_ff1, My.Forms.HelpForm.l.Text)
    End Sub
End Class
End Namespace
