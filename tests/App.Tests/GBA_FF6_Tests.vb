Namespace Pelnorix.Tests
Public Class GBA_FF6_Tests
    Implements IDisposable

    ' Work RAM of a state: three characters, party, time, gil, map, abilities, inventory and two chests.
    Private Shared Function Ram(Optional ByVal level As Byte = 25, Optional ByVal name As String = "TERRA") As Byte()
        Dim r As Byte() = NewRam()
        ' w copies the low-order bytes of BitConverter's output on a little-endian machine:
        ' w(&H1866, 9876, 3) stores &H94, &H26, &H00.
        Dim w = Sub(offset As Integer, value As Integer, bytes As Integer) BitConverter.GetBytes(value).Take(bytes).ToArray().CopyTo(r, offset)
        Dim names As String() = {name, "LOCKE", "EDGAR"}
        For c As Integer = 0 To 2
            ' Character records are 37 bytes apart from &H1600, with the same field offsets from b
            ' in each.
            Dim b As Integer = &H1600 + 37 * c
            ' Byte 0 is c and byte 1 is c + 1, and the name starts at b + 2; only the first
            ' character takes the name parameter.
            w(b, c, 1) : w(b + 1, c + 1, 1) : System.Text.Encoding.ASCII.GetBytes(names(c)).CopyTo(r, b + 2)
            ' Level at b + 8 (saved back at &H1608), then two-byte current and max HP and MP and
            ' three-byte experience; the first character gets the level parameter, the others 19
            ' and 18.
            w(b + 8, If(c = 0, level, 20 - c), 1) : w(b + 9, 500 + c, 2) : w(b + 11, 600 + c, 2) : w(b + 13, 40 + c, 2) : w(b + 15, 50 + c, 2) : w(b + 17, 12345 + c, 3)
            ' Commands at b + 22 to b + 25 and four stats at b + 26 to b + 29, offset by c; the
            ' first character shows commands 01 to 04 and stats 30 to 33.
            For k As Integer = 0 To 3 : w(b + 22 + k, 1 + k + c, 1) : w(b + 26 + k, 30 + k + c, 1) : Next
            ' Seven equipment bytes at b + 30 to b + 36; for the first character the test shows
            ' esper 05, right hand 06, body 09 and second relic 0B.
            For k As Integer = 0 To 6 : w(b + 30 + k, 5 + k + c, 1) : Next
            ' Spell lists are 64 bytes per character from &H1869, and 255 at position c ticks
            ' spell c for character c.
            r(&H1869 + 64 * c + c) = 255
        Next
        ' &H201 sets bits 0 and 9 of the first character's two bytes at b + 20, and 255 at &H1869
        ' + 3 adds spell 3, so ailments and magic both tick {0, 3}… ailments {0, 9} and magic {0,
        ' 3}.
        w(&H1614, &H201, 2) : r(&H1869 + 3) = 255
        ' Party bytes &HC1, &H49, &H51, &H59, which the party tests check after saving.
        w(&H1850, &H595149C1, 4)
        ' Play time 12:34:56, 9876 steps, 54321 gil, map 5 and position 10, 20, as the Misc test
        ' reads them back.
        w(&H21B, 12, 1) : w(&H21C, 34, 1) : w(&H21D, 56, 1) : w(&H1866, 9876, 3) : w(&H1860, 54321, 3) : w(&H1F64, 5, 1) : w(&H1FC0, 10, 1) : w(&H1FC1, 20, 1)
        ' 3 ticks Bushido 0 and 1, 5 Blitz 0 and 2, 1 Lore 0, &H80 Rage 7, 2 Dance 1 and 1 Esper
        ' 0.
        w(&H1D28, 5, 1) : w(&H1CF7, 3, 1) : w(&H1D29, 1, 1) : w(&H1D2C, &H80, 1) : w(&H1D4C, 2, 1) : w(&H39000, 1, 1)
        ' IDs from &H39010, amounts 288 bytes later: slot 0 is item 5 ×3, and slot 1 reads as item
        ' &H110 ×5 since bit 7 of &H85 adds &H100 to ID byte &H10; &H1EBA = 1 ticks the first rare
        ' item.
        w(&H39010, &H1005, 2) : w(&H39010 + 288, &H8503, 2) : w(&H1EBA, 1, 1)
        ' &H1E40 = 1 and &H1E41 = 4 tick Chest_000 and Chest_00A.
        w(&H1E40, &H401, 2)
        Return r
    End Function

    ' Opens the editor from the Games menu and the first state through File > Open VBA Save.
    Private Shared Function Open(ByVal ParamArray rams As Byte()()) As GBA_FF6_Main
        ' The state is opened through the File > Open VBA Save button, with AnswerDialog supplying
        ' FF6-1.sgm to its dialog.
        Dim f As GBA_FF6_Main = DirectCast(OpenEditor("btnGBA_FF6").TopLevelControl, GBA_FF6_Main)
        Dim folder As String = TempFolder()
        For i As Integer = 0 To rams.Length - 1
            MakeState(System.IO.Path.Combine(folder, "FF6-" & (i + 1) & ".sgm"), rams(i))
        Next
        ' CurChar is shared, so it is reset in case an earlier test left another character
        ' selected.
        Pandora.IO.CurChar = 0
        AnswerDialog(System.IO.Path.Combine(folder, "FF6-1.sgm"))
        f.btnOpenVBA.PerformClick()
        Return f
    End Function

    Private Shared Function Tab(Of T As Form)(ByVal f As GBA_FF6_Main) As T
        Dim form As T = f.tcMain.TabPages.Cast(Of TabPage)().SelectMany(Function(p) p.Controls.OfType(Of T)()).First()
        ' This helper also selects the form's tab page.
        f.tcMain.SelectedTab = DirectCast(form.Parent, TabPage)
        Return form
    End Function

    Private Shared Function Ticked(ByVal list As CheckedListBox) As Integer()
        ' CheckedIndices lists the ticked indices in ascending order.
        Return list.CheckedIndices.Cast(Of Integer)().ToArray()
    End Function

    Private Shared Function Bytes(ByVal offset As Integer, ByVal count As Integer) As Integer()
        ' Each call rereads the current file, so it sees the latest save.
        Return ReadRam(Pandora.IO.CurFile).Skip(offset).Take(count).Select(Function(b) CInt(b)).ToArray()
    End Function

    Public Sub New()
        ' The test runner runs a shadow copy of App.exe, and GameXml reads XML/ beside that copy.
        Dim app As Reflection.Assembly = GetType(GBA_FF6_Main).Assembly
        Dim copy As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(app.Location), "XML")
        ' CodeBase gives the built assembly's folder and Location the shadow copy's; XML files are
        ' copied from the first to the second, overwriting older copies.
        Dim built As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(New Uri(app.CodeBase).LocalPath), "XML")
        System.IO.Directory.CreateDirectory(copy)
        For Each file As String In System.IO.Directory.GetFiles(built)
            System.IO.File.Copy(file, System.IO.Path.Combine(copy, System.IO.Path.GetFileName(file)), True)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If My.Forms.GBA_FF6_Main.Visible Then My.Forms.GBA_FF6_Main.Close()
    End Sub

    <Fact>
    Public Sub GamesMenuOpensTheEditorWithEachFormOnItsTabAndClosingReturnsToMain()
        Dim f As GBA_FF6_Main = DirectCast(OpenEditor("btnGBA_FF6").TopLevelControl, GBA_FF6_Main)
        Assert.False(My.Forms.Main.Visible)
        ' Each page's first control is its form; page text and form name are compared in tab
        ' order.
        Assert.Equal({"Treasure GBA_FF6_Treasure", "Character GBA_FF6_Character", "Abilities GBA_FF6_Abilities", "Inventory GBA_FF6_Inventory", "Misc. GBA_FF6_Misc"},
                     f.tcMain.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text & " " & p.Controls(0).Name))
        ' 288 inventory slots and 512 treasure rows exist before any state is opened.
        Assert.Equal(288, Tab(Of GBA_FF6_Inventory)(f).dgvInv.RowCount)
        Assert.Equal(512, Tab(Of GBA_FF6_Treasure)(f).dgvTreasure.RowCount)
        f.Close()
        Assert.True(My.Forms.Main.Visible)
    End Sub

    <Fact>
    Public Sub CharacterShowsItsFieldsAndSwitchingShowsTheNextOnesMagic()
        Dim f As GBA_FF6_Main = Open(Ram())
        Dim c As GBA_FF6_Character = Tab(Of GBA_FF6_Character)(f)
        Assert.Equal("TERRA", c.tbName.Text)
        Assert.Equal({25D, 500D, 600D, 40D, 50D, 12345D, 30D, 31D, 32D, 33D}, {c.tbLevel.Value, c.tbCurHP.Value, c.tbMaxHP.Value, c.tbCurMP.Value, c.tbMaxMP.Value, c.tbExp.Value, c.tbStr.Value, c.tbSpeed.Value, c.tbStam.Value, c.tbMagic.Value})
        Assert.Equal({"01 Command 01", "04 Command 04", "05 Esper 05", "06 Hand 06", "09 Body 09", "0B Relic 0B"}, {c.cmbCmd1.Text, c.cmbCmd4.Text, c.cmbEsper.Text, c.cmbRHand.Text, c.cmbBody.Text, c.cmbRelic2.Text})
        Assert.Equal({0, 9}, Ticked(c.clbAilments))
        Assert.Equal({0, 3}, Ticked(c.clbMagic))
        ' Level 30 and the cleared spell 3 must be written back on switching, before LOCKE's
        ' single spell 1 is shown.
        c.tbLevel.Value = 30
        c.clbMagic.SetItemChecked(3, False)
        c.cmbChar.SelectedIndex = 1
        Assert.Equal("LOCKE", c.tbName.Text)
        Assert.Equal({1}, Ticked(c.clbMagic))
        f.btnSave.PerformClick()
        Assert.Equal(30, Bytes(&H1608, 1)(0))
        ' The first character's spells save as {255, 0, 0, 0} with spell 3 cleared, and LOCKE's
        ' second byte stays 255.
        Assert.Equal({255, 0, 0, 0}, Bytes(&H1869, 4))
        Assert.Equal({0, 255}, Bytes(&H1869 + 64, 2))
    End Sub

    <Fact>
    Public Sub AbilitiesTickTheLearnedOnesAndSaveAnEdit()
        Dim f As GBA_FF6_Main = Open(Ram())
        Dim a As GBA_FF6_Abilities = Tab(Of GBA_FF6_Abilities)(f)
        Assert.Equal({8, 8, 8, 24, 256, 128}, {a.clbBushido.Items.Count, a.clbBlitz.Items.Count, a.clbDance.Items.Count, a.clbLore.Items.Count, a.clbRage.Items.Count, a.clbEsper.Items.Count})
        Assert.Equal({0, 1}, Ticked(a.clbBushido))
        Assert.Equal({0, 2}, Ticked(a.clbBlitz))
        Assert.Equal({0}, Ticked(a.clbLore))
        Assert.Equal({7}, Ticked(a.clbRage))
        Assert.Equal({1}, Ticked(a.clbDance))
        Assert.Equal({0}, Ticked(a.clbEsper))
        ' Rage 255 and Esper 127 are bit 7 of their blocks' last bytes: &H1D2C + 31 = &H1D4B and
        ' &H39000 + 15 = &H3900F.
        a.clbRage.SetItemChecked(255, True)
        a.clbEsper.SetItemChecked(127, True)
        f.btnSave.PerformClick()
        Assert.Equal(&H80, Bytes(&H1D4B, 1)(0))
        Assert.Equal(&H80, Bytes(&H3900F, 1)(0))
    End Sub

    <Fact>
    Public Sub InventoryShowsItemsAboveFFAndFillAllAndEmptyAllAreSaved()
        Dim f As GBA_FF6_Main = Open(Ram())
        Dim inv As GBA_FF6_Inventory = Tab(Of GBA_FF6_Inventory)(f)
        ' Row 1 is item 110 from ID byte &H10 with amount bit 7 set; empty slot 2 shows "---" and
        ' 0.
        Assert.Equal({"05 Item 05", "3", "110 Item 110", "5", "---", "0"}, inv.dgvInv.Rows.Cast(Of DataGridViewRow)().Take(3).SelectMany(Function(r) {CStr(r.Cells(0).Value), CStr(r.Cells(1).Value)}))
        Assert.Equal({0}, Ticked(inv.clbRare))
        ' After Fill, slot n holds item n: slots 0 and 1 get ID bytes 0 and 1 and slot 270 item
        ' &H10E, each amount 3.
        inv.btnFill.PerformClick()
        f.btnSave.PerformClick()
        ' Slot 270 holds item &H10E: its ID byte &H0E, bit 7 of its amount set.
        Assert.Equal({0, 1, &HE}, Bytes(&H39010, 2).Concat(Bytes(&H39010 + 270, 1)))
        Assert.Equal({3, 3, &H83}, Bytes(&H39010 + 288, 2).Concat(Bytes(&H39010 + 288 + 270, 1)))
        inv.btnEmpty.PerformClick()
        f.btnSave.PerformClick()
        ' Empty zeroes all 576 bytes, 288 IDs and 288 amounts.
        Assert.True(Bytes(&H39010, 576).All(Function(b) b = 0))
    End Sub

    <Fact>
    Public Sub MiscShowsTimeStepsGilMapPositionAndPartyAndSavesThem()
        Dim f As GBA_FF6_Main = Open(Ram())
        Dim m As GBA_FF6_Misc = Tab(Of GBA_FF6_Misc)(f)
        Assert.Equal({12D, 34D, 56D, 9876D, 54321D, 5D, 10D, 20D}, {m.tbHours.Value, m.tbMin.Value, m.tbSec.Value, m.tbSteps.Value, m.tbGil.Value, m.tbMap.Value, m.tbX.Value, m.tbY.Value})
        Assert.Equal({"TERRA", "LOCKE", "EDGAR"}, {m.cmbParty1.Text, m.cmbParty2.Text, m.cmbParty3.Text})
        m.tbGil.Value = 1000
        ' Index 4 in the second party box replaces LOCKE.
        m.cmbParty2.SelectedIndex = 4
        f.btnSave.PerformClick()
        ' 1000 is &H3E8, saved as &HE8, &H03, 0 in gil's three bytes.
        Assert.Equal({1000 And &HFF, 1000 >> 8, 0}, Bytes(&H1860, 3))
        ' The old party bytes are cleared, all 16 of them.
        Assert.Equal({&HC1, 0, &H51, &H59, &H49, 0}, Bytes(&H1850, 6))
    End Sub

    <Fact>
    Public Sub SaveWithoutEditsKeepsValuesAbove100()
        Dim r As Byte() = Ram()
        ' Map, position and stat values above 100 must survive loading and saving; switching
        ' characters makes the character tab write back, yet the file must stay byte for byte the
        ' same.
        r(&H1F64) = 200 : r(&H1FC0) = 150 : r(&H1FC1) = 160 : r(&H1600 + 26) = 120 : r(&H1600 + 37 + 27) = 101
        Dim f As GBA_FF6_Main = Open(r)
        Dim m As GBA_FF6_Misc = Tab(Of GBA_FF6_Misc)(f)
        Assert.Equal({200D, 150D, 160D}, {m.tbMap.Value, m.tbX.Value, m.tbY.Value})
        Tab(Of GBA_FF6_Character)(f).cmbChar.SelectedIndex = 1
        f.btnSave.PerformClick()
        Assert.Equal(r, ReadRam(Pandora.IO.CurFile))
    End Sub

    <Fact>
    Public Sub SaveKeepsTheByteBeforeThePartyOfTwo()
        Dim r As Byte() = Ram()
        ' Zeroing the third and fourth party bytes gives a party of two, so the third party box
        ' shows nothing.
        r(&H1852) = 0 : r(&H1853) = 0
        Dim f As GBA_FF6_Main = Open(r)
        Assert.Equal(-1, Tab(Of GBA_FF6_Misc)(f).cmbParty3.SelectedIndex)
        f.btnSave.PerformClick()
        ' The byte before the party, at &H184F, must stay 0.
        Assert.Equal(0, Bytes(&H184F, 1)(0))
    End Sub

    <Fact>
    Public Sub TreasureShowsTheOpenedChestsAndSavesATick()
        Dim f As GBA_FF6_Main = Open(Ram())
        Dim t As GBA_FF6_Treasure = Tab(Of GBA_FF6_Treasure)(f)
        Dim shown = Function() t.dgvTreasure.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CBool(r.Cells(3).Value)).Select(Function(r) CStr(r.Cells(4).Value)).ToArray()
        Assert.Equal({"Chest_000", "Chest_00A"}, shown())
        ' Row 1's tick must survive the switch to Chests; the save has &H1E40 = 3 (bits 0 and 1)
        ' and &H1E41 = 4.
        t.dgvTreasure.Rows(1).Cells(3).Value = True
        t.cmbCategory.SelectedItem = "Chests"
        Assert.Equal({"Chest_000", "Chest_001", "Chest_00A"}, shown())
        f.btnSave.PerformClick()
        Assert.Equal({3, 4}, Bytes(&H1E40, 2))
    End Sub

    <Fact>
    Public Sub CurrentSaveShowsTheChosenStateAndKeepsItsParty()
        Dim f As GBA_FF6_Main = Open(Ram(), Ram(level:=40, name:="CELES"))
        Dim c As GBA_FF6_Character = Tab(Of GBA_FF6_Character)(f)
        ' Index 1 loads the state named CELES with level 40, and the first party box shows that
        ' name.
        f.cmbCurSave.SelectedIndex = 1
        Assert.Equal({"CELES", "CELES"}, {c.cmbChar.Text, c.tbName.Text})
        Assert.Equal(40D, c.tbLevel.Value)
        Assert.Equal("CELES", Tab(Of GBA_FF6_Misc)(f).cmbParty1.Text)
        f.btnSave.PerformClick()
        Assert.EndsWith("FF6-2.sgm", Pandora.IO.CurFile)
        ' Saving writes FF6-2.sgm with its party bytes and the zero before them unchanged.
        Assert.Equal({0, &HC1, &H49, &H51, &H59}, Bytes(&H184F, 5))
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheEditsToTheChosenFile()
        Dim f As GBA_FF6_Main = Open(Ram())
        Tab(Of GBA_FF6_Misc)(f).tbSteps.Value = 4321
        Dim target As String = System.IO.Path.Combine(TempFolder(), "copy.sgm")
        AnswerDialog(target)
        f.btnSaveAs.PerformClick()
        Assert.Equal(target, Pandora.IO.CurFile)
        ' 4321 is &H10E1, saved low byte first as &HE1, &H10.
        Assert.Equal({4321 And &HFF, 4321 >> 8}, Bytes(&H1866, 2))
    End Sub

    <Fact>
    Public Sub HelpShowsTheFF6HelpText()
        Dim f As GBA_FF6_Main = DirectCast(OpenEditor("btnGBA_FF6").TopLevelControl, GBA_FF6_Main)
        ' The text shown must equal the FF6 interface resource.
        Dim shown As String = HelpShownBy(AddressOf f.btnHelp.PerformClick)
        Assert.Equal(My.Resources.txtInterfaceFF6, shown)
    End Sub
End Class
End Namespace
