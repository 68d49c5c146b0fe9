Imports Pandora

Namespace Pelnorix.Tests
''' <summary>Pandora's rules on bytes made here: the save-state round trip, numbers, indexes, bitfields and names.</summary>
Public Class PandoraTests
    ''' <summary>
    ''' Each test starts here: the ram becomes the work RAM of a gzipped Game1.sgm in a fresh
    ''' folder, which is made IO.CurFile and must read back.
    ''' </summary>
    Private Function Open(ByVal ram As Byte()) As String
        IO.CurFile = MakeState(System.IO.Path.Combine(TempFolder(), "Game1.sgm"), ram)
        Assert.True(IO.Read.QuickFile())
        Return IO.CurFile
    End Function

    <Fact>
    Public Sub ASaveStatesWorkRamIsReadChangedWrittenBackAndReadAgain()
        Dim ram As Byte() = NewRam()
        ram(&H39010) = &H12
        ram(&H39011) = &H34
        Dim path As String = Open(ram)
        ' Values are little-endian: &H12 at &H39010 and &H34 after it read as &H3412, and &HBEEF
        ' is stored as EF then BE.
        Assert.Equal(&H3412L, IO.Read.Number(&H39010, 16))
        IO.Write.Number(&H39010, 16, &HBEEF)
        IO.Write.QuickFile()
        Dim back As Byte() = ReadRam(path)
        Assert.Equal(New Byte() {&HEF, &HBE}, back.Skip(&H39010).Take(2).ToArray())
        Assert.True(IO.Read.QuickFile())
        Assert.Equal(&HBEEFL, IO.Read.Number(&H39010, 16))
    End Sub

    <Fact>
    Public Sub ABatterySaveIsTheBufferAsItIs()
        IO.CurFile = System.IO.Path.Combine(TempFolder(), "Game.sav")
        System.IO.File.WriteAllBytes(IO.CurFile, New Byte() {1, 2, 3, 4})
        Assert.True(IO.Read.QuickFile())
        ' For a .sav file the whole file is the buffer, so offset 1 is the file's second byte.
        IO.Write.Number(1, 8, 9)
        IO.Write.QuickFile()
        Assert.Equal(New Byte() {1, 9, 3, 4}, System.IO.File.ReadAllBytes(IO.CurFile))
    End Sub

    <Fact>
    Public Sub NumbersOfEachWidthAreLittleEndianAndMaskedToTheirBits()
        Dim ram As Byte() = NewRam()
        ram(0) = &H81
        Open(ram)
        ' &H81 read as 7 bits drops the top bit and gives 1; writing 5 into those 7 bits keeps
        ' that top bit, giving &H85.
        Assert.Equal(1L, IO.Read.Number(0, 7))
        IO.Write.Number(0, 7, 5L)
        Assert.Equal(&H85L, IO.Read.Number(0, 8))
        IO.Write.Number(8, 24, &H1234567)
        Assert.Equal(&H234567L, IO.Read.Number(8, 24))
        ' Writing &H1234567 as 24 bits leaves &H234567 in bytes 8 to 10, and the extra &H01 does
        ' not reach byte 11.
        Assert.Equal(0L, IO.Read.Number(11, 8))
        IO.Write.Number(16, 32, &HFFFFFFFEL)
        Assert.Equal(&HFFFFFFFEL, IO.Read.Number(16, 32, 0, False))
        Dim box As New System.Windows.Forms.NumericUpDown With {.Maximum = 999}
        IO.Read.Number(16, 32, box, 0, False)
        Assert.Equal(999D, box.Value)
        box.Value = 300
        IO.Write.Number(20, 16, box, 0, False)
        Assert.Equal(300L, IO.Read.Number(20, 16))
    End Sub

    <Fact>
    Public Sub AnIndexSelectsItsEntryAndPastTheListNothing()
        Dim ram As Byte() = NewRam()
        ram(0) = 1
        ram(1) = 7
        Open(ram)
        Dim combo As New ComboBox
        IO.AddItems(New String() {"00 A", "01 B", "02 C"}, combo)
        IO.Read.Index(0, combo, &HFF)
        ' Byte 0 holds 1, the hex ID of "01 B"; byte 1 holds 7, which no entry has, so nothing is
        ' selected.
        Assert.Equal(1, combo.SelectedIndex)
        IO.Read.Index(1, combo, &HFF)
        Assert.Equal(-1, combo.SelectedIndex)
        combo.SelectedIndex = 2
        IO.Write.Index(0, combo, &HFF)
        Assert.Equal(2L, IO.Read.Number(0, 8))
        IO.Read.Index(0, combo, New List(Of String) From {"00 A", "02 C", "01 B"}, 8)
        ' Given a list, byte 0 (now 2) is a position in it: position 2 is "01 B", not the entry
        ' with ID 2.
        Assert.Equal("01 B", combo.SelectedItem)
    End Sub

    <Fact>
    Public Sub ABitfieldFromAStartBitKeepsItsNeighbours()
        Dim ram As Byte() = NewRam()
        ram(0) = &H30
        Open(ram)
        Dim list As New CheckedListBox
        IO.AddItems(New String() {"a", "b", "c", "d", "e", "f"}, list)
        IO.Read.Bitfield(0, list, 4)
        ' &H30 has bits 4 and 5 set, so counting from start bit 4 the first two items are ticked.
        Assert.Equal(New Integer() {0, 1}, list.CheckedIndices.Cast(Of Integer).ToArray())
        list.SetItemChecked(0, False)
        list.SetItemChecked(4, True)
        IO.Write.Number(0, 8, &H3F)
        IO.Write.Bitfield(0, list, 4)
        ' Items 1 and 4 are now ticked: from &H3F, bits 0 to 3 below the start stay, bit 5 stays,
        ' and bits 4, 6 and 7 clear, giving &H2F; item 4 is bit 8, the low bit of byte 1.
        Assert.Equal(&H2FL, IO.Read.Number(0, 8))
        Assert.Equal(1L, IO.Read.Number(1, 8))
    End Sub

    <Fact>
    Public Sub AGridRowsBitComesFromItsSramOrStateOffset()
        Open(NewRam())
        Dim grid As New System.Windows.Forms.DataGridView With {.AllowUserToAddRows = False}
        For i As Integer = 0 To 2
            grid.Columns.Add("c" & i, "")
        Next
        grid.Columns.Add(New DataGridViewCheckBoxColumn())
        grid.Rows.Add(&H10, &H20, 3, True)
        IO.SaveType = 1
        IO.Write.Bitfield(grid, False)
        ' The row holds offsets &H10 and &H20 and bit 3; with SaveType 1 the second offset is
        ' used, so &H20 gets 8.
        Assert.Equal(8L, IO.Read.Number(&H20, 8))
        IO.SaveType = 0
        IO.Library = New Integer() {0, &H100}
        IO.CurSlot = 1
        IO.Write.Bitfield(grid, False)
        ' With SaveType 0 the first offset moves by the current slot's Library entry: &H10 + &H100
        ' = &H110.
        Assert.Equal(8L, IO.Read.Number(&H110, 8))
        IO.Read.Number(0, 8)
        IO.Write.Bitfield(grid, True)
        Assert.Equal(8L, IO.Read.Number(&H10, 8))
        ' IO is shared, so the slot is put back for later tests.
        IO.CurSlot = 0
    End Sub

    <Fact>
    Public Sub ANameGoesThroughItsTextTable()
        Open(NewRam())
        Dim table As New Dictionary(Of Integer, String) From {{&H8A, "A"}, {&H8B, "B"}, {&HFF, " "}}
        Dim box As New TextBox With {.Text = "BA"}
        IO.Write.CustomText(0, 4, table, box, 2)
        ' "BA" becomes the codes &H8B and &H8A, two bytes each, and the rest of the four
        ' characters is zero.
        Assert.Equal(New Long() {&H8B, &H8A, 0, 0}, Enumerable.Range(0, 4).Select(Function(i) IO.Read.Number(i * 2, 16)).ToArray())
        box.Text = ""
        Assert.Equal("BA", IO.Read.CustomText(0, 4, table, box, 2))
        Assert.Equal("BA", box.Text)
    End Sub

    <Fact>
    Public Sub TheStatesBesideTheFileAreListedInTheirNumbersOrder()
        Dim folder As String = TempFolder()
        For Each n As String In {"10", "2", "1"}
            MakeState(System.IO.Path.Combine(folder, "Game" & n & ".sgm"), NewRam())
        Next
        MakeState(System.IO.Path.Combine(folder, "Other1.sgm"), NewRam())
        IO.CurFile = System.IO.Path.Combine(folder, "Game2.sgm")
        IO.GetVBAStates()
        ' Only the Game states are listed, ordered by their number so 10 follows 2, and the
        ' current slot is Game2.sgm's position among them.
        Assert.Equal(New String() {"Game1.sgm", "Game2.sgm", "Game10.sgm"}, IO.SaveStateList.Values.Select(AddressOf System.IO.Path.GetFileName).ToArray())
        Assert.Equal(1, IO.CurSlot)
    End Sub

    <Fact>
    Public Sub AnIDIsTheHexBeforeTheSeparator()
        Assert.Equal(&H1A, IO.GetID("1A Potion"))
        Assert.Equal(&H2, IO.GetID("2;Chest", ";"c))
        ' Text with no hex ID before the separator, or no text at all, gives 0.
        Assert.Equal(0, IO.GetID("No Item"))
        Assert.Equal(0, IO.GetID(Nothing))
        Assert.Equal("Potion", IO.Suffix("1A Potion", " "c))
    End Sub

    <Fact>
    Public Sub PlayTimeIsAFrameCountAtSixtyASecondKeepingTheFramesPastTheSecond()
        Dim ram As Byte() = NewRam()
        ram(0) = 45
        Open(ram)
        Dim h As New TextBox With {.Text = "2"}, m As New TextBox With {.Text = "3"}, s As New TextBox With {.Text = "4"}
        IO.SetTimeInFrames(0, h, m, s)
        ' 2 h 3 min 4 s is 7384 seconds, or 443040 frames, and the 45 frames already past the last
        ' whole second stay, giving 443085.
        Assert.Equal((2L * 3600 + 3 * 60 + 4) * 60 + 45, IO.Read.Number(0, 32))
        h.Text = "" : m.Text = "" : s.Text = ""
        IO.GetTimeFromFrames(0, h, m, s)
        Assert.Equal({"2", "3", "4"}, {h.Text, m.Text, s.Text})
    End Sub
End Class
End Namespace
