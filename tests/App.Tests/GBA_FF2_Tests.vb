Namespace Pelnorix.Tests
''' <summary>The Final Fantasy II editor as Games > Final Fantasy II opens it, on save states made here.</summary>
Public Class GBA_FF2_Tests
    ''' <summary>
    ''' Character records start at 7984; the one at 1780 past that start is where CharMod points for
    ''' character index 4.
    ''' </summary>
    Private Const Elemental As Integer = 7984 + 1780

    ''' <summary>Work RAM with a character, an elemental, an inventory row, the misc fields and an opened chest.</summary>
    Private Shared Function Ram() As Byte()
        Dim r As Byte() = NewRam()
        ' &H43 shows as model 3 and row 1, and saving model 5 with row 0 writes 5: model in the
        ' low bits, row above them as &H40; the name is 2 bytes a character from 7986.
        r(7984) = &H43 : r(7986) = AscW("A"c) : r(7988) = AscW("b"c)
        ' Current HP is 16 bits at record offset 18; max HP follows at 8004.
        BitConverter.GetBytes(CShort(350)).CopyTo(r, 8002)
        r(8010) = 12 : r(8019) = &H20
        ' Spell row 0 shows the ID at 8042, then 9 from 8075 and 40 from 8074.
        r(8042) = &H11 : r(8074) = 40 : r(8075) = 9
        ' Record offset 18 again, so the elemental's current HP shows as 77.
        BitConverter.GetBytes(CShort(77)).CopyTo(r, Elemental + 18)
        ' Inventory IDs and amounts are parallel arrays of 194 bytes at &H2140 and &H2203.
        r(&H2140) = 5 : r(&H2203) = 7
        BitConverter.GetBytes(12345).CopyTo(r, &H2134)
        ' Steps are &H10E1 = 4321.
        r(&H2130) = &HE1 : r(&H2131) = &H10
        BitConverter.GetBytes((2 * 3600 + 3 * 60 + 4) * 60).CopyTo(r, &H2138)
        ' Locale byte 5 ticks locales 0 and 2, key term row 0 holds 7, and treasure byte 3 ticks
        ' rows 0 and 1.
        r(&H29E4) = 5 : r(&H23D4) = 7 : r(&H29F0) = 3
        Return r
    End Function

    ''' <summary>Clicks Games > Final Fantasy II; the window it opened (OpenForms also lists the tabs' forms).</summary>
    Private Shared Function Editor() As GBA_FF2_Main
        OpenEditor("btnGBA_FF2")
        Return My.Forms.GBA_FF2_Main
    End Function

    ''' <summary>Opens the editor and a state as Open Savestate does after its file dialog.</summary>
    Private Shared Function Open(ByVal ram As Byte()) As GBA_FF2_Main
        Dim f As GBA_FF2_Main = Editor()
        ' Open Savestate is followed without its dialog: CurFile, the save type and the state list
        ' are set before Reload reads them.
        Pandora.IO.CurFile = MakeState(System.IO.Path.Combine(TempFolder(), "FF2-1.sgm"), ram)
        Pandora.IO.SaveType = 1
        Pandora.IO.GetVBAStates()
        For Each s As KeyValuePair(Of String, String) In Pandora.IO.SaveStateList
            f.cmbCurSave.Items.Add(s.Key)
        Next
        f.cmbCurSave.SelectedIndex = Pandora.IO.CurSlot
        f.Reload()
        ' Loaded is set only after Reload, followed by the enabling of the two save buttons.
        Pandora.IO.Loaded = True
        Pandora.IO.Enable(f.btnSave, f.btnSaveAs)
        Return f
    End Function

    Private Shared Function Page(Of T As Form)(ByVal f As GBA_FF2_Main, ByVal index As Integer) As T
        ' Each tab page holds its form as its first control, at the fixed tab order checked in the
        ' menu test.
        Return DirectCast(f.TabControl1.TabPages(index).Controls(0), T)
    End Function

    <Fact>
    Public Sub GamesMenuOpensTheEditorWithItsTabsLoadedAndClosingShowsMain()
        ' A non-zero CurChar shows that opening the editor resets it to 0, with CharSkip 128.
        Pandora.IO.CurChar = 5
        Dim f As GBA_FF2_Main = Editor()
        Assert.Equal({0, 128}, {Pandora.IO.CurChar, Pandora.IO.CharSkip})
        Assert.Equal({"Character", "Inventory", "Misc", "Treasure"}, f.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        Assert.False(f.btnOpenBattery.Enabled)
        Assert.Equal(16, Page(Of GBA_FF2_Character)(f, 0).dgvSpell.RowCount)
        Assert.Equal(194, Page(Of GBA_FF2_Inventory)(f, 1).dgvInv.RowCount)
        Assert.Equal(15, Page(Of GBA_FF2_Misc)(f, 2).dgvKeyTerms.RowCount)
        Assert.Equal(20, Page(Of GBA_FF2_Treasure)(f, 3).dgvTreasure.RowCount)
        f.Close()
        Assert.True(My.Forms.Main.Visible)
        Assert.False(Pandora.IO.Loaded)
    End Sub

    <Fact>
    Public Sub OpeningAStateShowsItsBytesOnEachTab()
        Dim f As GBA_FF2_Main = Open(Ram())
        Try
            Dim c As GBA_FF2_Character = Page(Of GBA_FF2_Character)(f, 0)
            Assert.Equal({"Ab", "350", "12", "03 Model 03", "01 Row 01", "20 Item 20"}, {c.tbName.Text, c.tbCurHP.Text, c.tbStr.Text, c.cmbModel.Text, c.cmbRow.Text, c.cmbRHand.Text})
            Assert.Equal({"11 Spell 11", "9", "40"}, c.dgvSpell.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(x) CStr(x.Value)).ToArray())
            Dim inv As GBA_FF2_Inventory = Page(Of GBA_FF2_Inventory)(f, 1)
            Assert.Equal({"05 Item 05", "7"}, {CStr(inv.dgvInv.Rows(0).Cells(0).Value), CStr(inv.dgvInv.Rows(0).Cells(1).Value)})
            Dim m As GBA_FF2_Misc = Page(Of GBA_FF2_Misc)(f, 2)
            ' 4321 comes from the two steps bytes &HE1, &H10.
            Assert.Equal({12345D, 4321D, 2D, 3D, 4D}, {m.tbGil.Value, m.tbSteps.Value, m.tbHours.Value, m.tbMins.Value, m.tbSecs.Value})
            Assert.Equal({0, 2}, m.clbLocales.CheckedIndices.Cast(Of Integer)().ToArray())
            Assert.Equal("07 Key Term 07", CStr(m.dgvKeyTerms.Rows(0).Cells(0).Value))
            Dim t As GBA_FF2_Treasure = Page(Of GBA_FF2_Treasure)(f, 3)
            Assert.Equal({0, 1}, t.dgvTreasure.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CBool(r.Cells(3).Value)).Select(Function(r) r.Index).ToArray())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SwitchingCharacterKeepsTheEditAndShowsTheElementalsRecord()
        Dim f As GBA_FF2_Main = Open(Ram())
        Try
            Dim c As GBA_FF2_Character = Page(Of GBA_FF2_Character)(f, 0)
            c.tbCurHP.Value = 351
            c.cmbChar.SelectedIndex = 4
            Assert.Equal(1780, Pandora.IO.CharMod)
            ' Index 4 moves CharMod to the elemental record, whose HP is 77; switching back shows
            ' the 351 edit kept.
            Assert.Equal(77D, c.tbCurHP.Value)
            c.cmbChar.SelectedIndex = 0
            Assert.Equal(351D, c.tbCurHP.Value)
            ' Reload finds the selected character by the same rule.
            c.cmbChar.SelectedIndex = 5
            f.Reload()
            ' The character after the elemental sits one CharSkip, 128, further on.
            Assert.Equal(1780 + 128, Pandora.IO.CharMod)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveWritesEachTabsEditsToTheState()
        Dim f As GBA_FF2_Main = Open(Ram())
        Try
            Dim c As GBA_FF2_Character = Page(Of GBA_FF2_Character)(f, 0)
            c.tbMaxHP.Value = 999 : c.cmbModel.SelectedIndex = 5 : c.cmbRow.SelectedIndex = 0
            c.dgvSkill.Rows(2).Cells(1).Value = 12
            Dim inv As GBA_FF2_Inventory = Page(Of GBA_FF2_Inventory)(f, 1)
            inv.dgvInv.Rows(1).Cells(0).Value = "30 Item 30" : inv.dgvInv.Rows(1).Cells(1).Value = 3
            Dim m As GBA_FF2_Misc = Page(Of GBA_FF2_Misc)(f, 2)
            m.tbGil.Value = 500 : m.clbLocales.SetItemChecked(1, True)
            m.dgvKeyTerms.Rows(1).Cells(0).Value = "1A Key Term 1A"
            Page(Of GBA_FF2_Treasure)(f, 3).dgvTreasure.Rows(19).Cells(3).Value = True
            f.btnSave.PerformClick()
            Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
            Assert.Equal(999, BitConverter.ToInt16(r, 8004))
            ' Skills are 2 bytes each from 8058, so row 2, cell 1 is 8058 + 4 + 1.
            Assert.Equal({5, 12}, {CInt(r(7984)), CInt(r(8058 + 2 * 2 + 1))})
            Assert.Equal({&H30, 3}, {CInt(r(&H2141)), CInt(r(&H2204))})
            Assert.Equal(500, BitConverter.ToInt32(r, &H2134) And &HFFFFFF)
            ' Locales 5 plus bit 1 give 7; key term row 1 is &H23D5; treasure row 19 is bit 3 of
            ' byte &H29F0 + 2, so 8.
            Assert.Equal({7, &H1A, 7, 3, 8}, {CInt(r(&H29E4)), CInt(r(&H23D5)), CInt(r(&H23D4)), CInt(r(&H29F0)), CInt(r(&H29F2))})
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheEditsToTheChosenFile()
        Dim f As GBA_FF2_Main = Open(Ram())
        Dim target As String = System.IO.Path.Combine(TempFolder(), "FF2-2.sgm")
        Try
            Page(Of GBA_FF2_Misc)(f, 2).tbGil.Value = 42
            ' The dialog answer is arranged before the click, which does not return while Save As
            ' is open.
            AnswerDialog(target)
            f.btnSaveAs.PerformClick()
            Assert.Equal(target, Pandora.IO.CurFile)
            Assert.Equal(42, ReadRam(target)(&H2134))
        Finally
            f.Close()
        End Try
    End Sub


    <Fact>
    Public Sub InventoryEmptyFillAndMax()
        Dim f As GBA_FF2_Main = Open(Ram())
        Try
            Dim inv As GBA_FF2_Inventory = Page(Of GBA_FF2_Inventory)(f, 1)
            inv.btnFillInv.PerformClick()
            inv.btnMaxAmt.PerformClick()
            ' Fill puts IDs in rows 0 to 177 and leaves row 178 Empty.
            Assert.Equal({"10 Item 10", "C3 Item C3", "Empty"}, {CStr(inv.dgvInv.Rows(0).Cells(0).Value), CStr(inv.dgvInv.Rows(177).Cells(0).Value), CStr(inv.dgvInv.Rows(178).Cells(0).Value)})
            ' Max sets the amount of each of the 194 rows to 99, empty rows included.
            Assert.True(inv.dgvInv.Rows.Cast(Of DataGridViewRow)().All(Function(row) CInt(row.Cells(1).Value) = 99))
            inv.btnEmptyInv.PerformClick()
            f.Save()
            Dim r As Byte() = ReadRam(Pandora.IO.CurFile)
            ' Empty zeroes both 194-byte arrays once saved.
            Assert.True(r.Skip(&H2140).Take(194).All(Function(b) b = 0) AndAlso r.Skip(&H2203).Take(194).All(Function(b) b = 0))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TreasureFilterShowsTheCategoryAndKeepsTicks()
        Dim f As GBA_FF2_Main = Open(Ram())
        Try
            Dim t As GBA_FF2_Treasure = Page(Of GBA_FF2_Treasure)(f, 3)
            t.dgvTreasure.Rows(11).Cells(3).Value = True
            ' Row 11 is the Crest row, so the filtered view shows it ticked at the top.
            t.cmbCategory.SelectedItem = "Crest"
            Assert.Equal({"Crest", "Unknown Crest"}, t.dgvTreasure.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(5).Value)).ToArray())
            Assert.True(CBool(t.dgvTreasure.Rows(0).Cells(3).Value))
            t.cmbCategory.SelectedItem = "All"
            ' Back on All, the tick from the state in row 1 and the one set in row 11 both remain.
            Assert.True(CBool(t.dgvTreasure.Rows(1).Cells(3).Value) AndAlso CBool(t.dgvTreasure.Rows(11).Cells(3).Value))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub HelpShowsTheFF2InfoWindow()
        Dim f As GBA_FF2_Main = Editor()
        Dim shown As String = Nothing
        Dim grab As EventHandler = Sub(s, e)
                                       If My.Forms.GBA_FF2_Info.Visible Then
                                           shown = My.Forms.GBA_FF2_Info.l.Text
                                           ' The close is posted with BeginInvoke so it runs after
                                           ' VisibleChanged returns, letting PerformClick finish.
                                           My.Forms.GBA_FF2_Info.BeginInvoke(New Action(AddressOf My.Forms.GBA_FF2_Info.Close))
                                       End If
                                   End Sub
        AddHandler My.Forms.GBA_FF2_Info.VisibleChanged, grab
        Try
            f.btnHelp.PerformClick()
        Finally
            ' The handler is removed so the shared form instance does not keep it in later tests.
            RemoveHandler My.Forms.GBA_FF2_Info.VisibleChanged, grab
            f.Close()
        End Try
        Assert.Equal(My.Resources.ResourceName, shown)
    End Sub
End Class
End Namespace
