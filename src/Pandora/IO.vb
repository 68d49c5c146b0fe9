Namespace Pandora
''' <summary>
''' The program's helper library: the open save as one byte buffer, the editors' shared state and
''' the reads and writes of numbers, indexes, bitfields and names at offsets into that buffer.
''' A battery save (.sav) is the buffer as it is. A VisualBoyAdvance save state (.sgm) is a gzip
''' stream; its buffer is the game's work RAM (EWRAM, 256 KiB at GBA address &amp;H2000000), taken
''' out of the decompressed state and put back into it on write.
''' </summary>
Public Module IO
    Public CharSkip, CharMod, CurSlot, CurChar As Integer
    ''' <summary>0 battery save, 1 emulator save state.</summary>
    Public SaveType As Integer
    Public Loaded As Boolean
    Public CurFile As String = ""
    Public Library As Integer() = New Integer() {0, 0, 0, 0}
    Public RegionMod As Integer
    Public SaveStateList As New Dictionary(Of String, String)
    Public NewLine As String = Environment.NewLine

    Public Enum CartType
        BackupEeprom = 0
    End Enum

    Friend Buffer As Byte() = New Byte() {}
    ' The whole decompressed state and where its work RAM starts; Nothing for a battery save.
    Private state As Byte()
    Private ramStart As Integer
    Private Const WorkRamSize As Integer = &H40000
    Private resources As Resources.ResourceManager

    ''' <summary>
    ''' Where the work RAM starts in a decompressed VisualBoyAdvance state: version, ROM title (16),
    ''' useBios, 45 registers, the 267-byte saveGameStruct, stopState (version 3 on) and IRQTicks
    ''' (version 4 on), then internal RAM (&amp;H8000) and palette RAM (&amp;H400).
    ''' </summary>
    Private Function WorkRamOffset(ByVal version As Integer) As Integer
        Dim offset As Integer = 4 + 16 + 4 + 45 * 4 + 267
        If version >= 3 Then offset += 4
        If version >= 4 Then offset += 4
        Return offset + &H8000 + &H400
    End Function

    Private Sub Load(ByVal path As String)
        Dim raw As Byte() = System.IO.File.ReadAllBytes(path)
        If raw.Length > 2 AndAlso raw(0) = &H1F AndAlso raw(1) = &H8B Then
            Using gz As New System.IO.Compression.GZipStream(New System.IO.MemoryStream(raw), System.IO.Compression.CompressionMode.Decompress), ms As New System.IO.MemoryStream
                gz.CopyTo(ms)
                state = ms.ToArray()
            End Using
            ramStart = WorkRamOffset(BitConverter.ToInt32(state, 0))
            Buffer = New Byte(WorkRamSize - 1) {}
            Array.Copy(state, ramStart, Buffer, 0, Math.Min(WorkRamSize, state.Length - ramStart))
        Else
            state = Nothing
            Buffer = raw
        End If
    End Sub

    Private Sub Save(ByVal path As String)
        If state Is Nothing Then
            System.IO.File.WriteAllBytes(path, Buffer)
            Return
        End If
        Array.Copy(Buffer, 0, state, ramStart, Math.Min(WorkRamSize, state.Length - ramStart))
        Using fs As New System.IO.FileStream(path, System.IO.FileMode.Create), gz As New System.IO.Compression.GZipStream(fs, System.IO.Compression.CompressionMode.Compress)
            gz.Write(state, 0, state.Length)
        End Using
    End Sub

    Private Function GetByte(ByVal offset As Integer) As Integer
        Return Buffer(offset)
    End Function

    Private Function GetValue(ByVal offset As Integer, ByVal bytes As Integer) As Long
        Dim value As Long = 0
        For i As Integer = bytes - 1 To 0 Step -1
            value = (value << 8) Or Buffer(offset + i)
        Next
        Return value
    End Function

    Private Sub SetValue(ByVal offset As Integer, ByVal bytes As Integer, ByVal value As Long)
        For i As Integer = 0 To bytes - 1
            Buffer(offset + i) = CByte((value >> (8 * i)) And &HFF)
        Next
    End Sub

    Private Function ValueOf(ByVal value As Object) As Long
        If TypeOf value Is System.Windows.Forms.NumericUpDown Then Return CLng(DirectCast(value, System.Windows.Forms.NumericUpDown).Value)
        If TypeOf value Is Control Then Return CLng(Val(DirectCast(value, Control).Text))
        Return CLng(value)
    End Function

    Private Function Items(ByVal list As Object) As IEnumerable(Of String)
        If TypeOf list Is Dictionary(Of Integer, String) Then
            Dim d As Dictionary(Of Integer, String) = DirectCast(list, Dictionary(Of Integer, String))
            Return d.Keys.OrderBy(Function(k) k).Select(Function(k) d(k))
        End If
        Return DirectCast(list, IEnumerable).Cast(Of Object).Select(Function(o) CStr(o))
    End Function

    Public Class Read
        ''' <summary>Asks for a file; the argument is the dialog's filter when it holds "|", else its title.</summary>
        Public Shared Function File(ByVal filterOrTitle As String) As Boolean
            Using d As New OpenFileDialog
                If filterOrTitle.Contains("|") Then d.Filter = filterOrTitle Else d.Title = filterOrTitle
                If d.ShowDialog() <> DialogResult.OK Then Return False
                CurFile = d.FileName
            End Using
            Return QuickFile()
        End Function

        Public Shared Function QuickFile() As Boolean
            If String.IsNullOrEmpty(CurFile) OrElse Not System.IO.File.Exists(CurFile) Then Return False
            Load(CurFile)
            Return True
        End Function

        Public Shared Function Number(ByVal offset As Integer, ByVal bits As Integer) As Long
            If bits = 7 Then Return GetByte(offset) And &H7F
            Return GetValue(offset, bits \ 8)
        End Function

        Public Shared Function Number(ByVal offset As Integer, ByVal bits As Integer, ByVal unused As Integer, Optional ByVal flag As Boolean = False) As Long
            Return Number(offset, bits)
        End Function

        ''' <summary>Fills a NumericUpDown's Value, kept within its range, or another control's Text.</summary>
        Public Shared Function Number(ByVal offset As Integer, ByVal bits As Integer, ByVal target As Control, Optional ByVal unused As Integer = 0, Optional ByVal flag As Boolean = False) As Long
            Dim value As Long = Number(offset, bits)
            If TypeOf target Is System.Windows.Forms.NumericUpDown Then
                Dim n As System.Windows.Forms.NumericUpDown = DirectCast(target, System.Windows.Forms.NumericUpDown)
                n.Value = Math.Min(n.Maximum, Math.Max(n.Minimum, CDec(value)))
            ElseIf target IsNot Nothing Then
                target.Text = value.ToString()
            End If
            Return value
        End Function

        Public Shared Sub Index(ByVal offset As Integer, ByVal combo As ComboBox, ByVal mask As Integer)
            Dim value As Integer = GetByte(offset) And mask
            combo.SelectedIndex = If(value < combo.Items.Count, value, -1)
        End Sub

        Public Shared Sub Index(ByVal offset As Integer, ByVal combo As ComboBox, ByVal list As Object, ByVal bits As Integer)
            Dim entries As String() = Items(list).ToArray()
            Dim value As Integer = CInt(Number(offset, bits))
            combo.SelectedIndex = If(value < entries.Length, combo.Items.IndexOf(entries(value)), -1)
        End Sub

        ''' <summary>Item i is bit startBit + i, counted from the lowest bit at offset.</summary>
        Public Shared Sub Bitfield(ByVal offset As Integer, ByVal list As CheckedListBox, Optional ByVal startBit As Integer = 0)
            For i As Integer = 0 To list.Items.Count - 1
                Dim b As Integer = startBit + i
                list.SetItemChecked(i, (GetByte(offset + b \ 8) And (1 << (b Mod 8))) <> 0)
            Next
        End Sub

        ''' <summary>Ticks column 3 of each row by the bit that the row's offset and bit columns name.</summary>
        Public Shared Sub Bitfield(ByVal grid As System.Windows.Forms.DataGridView, ByVal absolute As Boolean)
            ' Under Mono the current check box cell keeps the value it had when its edit began, and
            ' Write's EndEdit would put that back over the bit read here; so the edit ends first.
            grid.EndEdit()
            For Each row As DataGridViewRow In grid.Rows
                If row.IsNewRow Then Continue For
                Dim b As Integer = RowBit(row)
                row.Cells(3).Value = (GetByte(RowOffset(row, absolute) + b \ 8) And (1 << (b Mod 8))) <> 0
            Next
        End Sub

        Public Shared Function Bitflag(ByVal value As Long, ByVal bit As Integer) As Boolean
            Return ((value >> bit) And 1) = 1
        End Function

        Public Shared Function Bitflag(ByVal offset As Integer, ByVal bits As Integer, ByVal bit As Integer, Optional ByVal box As CheckBox = Nothing, Optional ByVal flag As Boolean = False) As Boolean
            Dim isSet As Boolean = Bitflag(Number(offset, bits), bit)
            If box IsNot Nothing Then box.Checked = isSet
            Return isSet
        End Function

        ''' <summary>Reads a name through a text table (code to character); an unknown code ends it.</summary>
        Public Shared Function CustomText(ByVal offset As Integer, ByVal length As Integer, ByVal table As Dictionary(Of Integer, String), ByVal box As Control, ByVal bytesPerChar As Integer, Optional ByVal fill As Integer = 0) As String
            Dim text As New System.Text.StringBuilder
            For i As Integer = 0 To length - 1
                Dim code As Integer = CInt(GetValue(offset + i * bytesPerChar, bytesPerChar))
                If Not table.ContainsKey(code) Then Exit For
                text.Append(table(code))
            Next
            If box IsNot Nothing Then box.Text = text.ToString()
            Return text.ToString()
        End Function

        Public Shared Function AsciiText(ByVal offset As Integer, ByVal length As Integer, ByVal box As Control, ByVal bytesPerChar As Integer, Optional ByVal flag As Object = Nothing) As String
            Dim text As New System.Text.StringBuilder
            For i As Integer = 0 To length - 1
                Dim code As Integer = CInt(GetValue(offset + i * bytesPerChar, bytesPerChar))
                If code = 0 Then Exit For
                text.Append(ChrW(code))
            Next
            If box IsNot Nothing Then box.Text = text.ToString()
            Return text.ToString()
        End Function
    End Class

    Public Class Write
        Public Shared Function File(ByVal filterOrTitle As String) As Boolean
            Using d As New SaveFileDialog
                If filterOrTitle.Contains("|") Then d.Filter = filterOrTitle Else d.Title = filterOrTitle
                If d.ShowDialog() <> DialogResult.OK Then Return False
                CurFile = d.FileName
            End Using
            QuickFile()
            Return True
        End Function

        Public Shared Sub QuickFile()
            Save(CurFile)
        End Sub

        ''' <summary>Writes a value, or a control's value, masked to bits; 7 bits keep the top bit.</summary>
        Public Shared Sub Number(ByVal offset As Integer, ByVal bits As Integer, ByVal value As Object, Optional ByVal unused As Integer = 0, Optional ByVal flag As Boolean = False)
            Dim v As Long = ValueOf(value)
            If bits = 7 Then
                Buffer(offset) = CByte((Buffer(offset) And &H80) Or (v And &H7F))
            Else
                SetValue(offset, bits \ 8, v)
            End If
        End Sub

        Public Shared Sub Index(ByVal offset As Integer, ByVal combo As ComboBox, ByVal mask As Integer)
            Buffer(offset) = CByte(combo.SelectedIndex And mask And &HFF)
        End Sub

        Public Shared Sub Bitfield(ByVal offset As Integer, ByVal list As CheckedListBox, Optional ByVal startBit As Integer = 0)
            For i As Integer = 0 To list.Items.Count - 1
                SetBit(offset, startBit + i, list.GetItemChecked(i))
            Next
        End Sub

        Public Shared Sub Bitfield(ByVal grid As System.Windows.Forms.DataGridView, ByVal absolute As Boolean)
            grid.EndEdit()
            For Each row As DataGridViewRow In grid.Rows
                If row.IsNewRow Then Continue For
                SetBit(RowOffset(row, absolute), RowBit(row), CBool(If(row.Cells(3).Value, False)))
            Next
        End Sub

        Public Shared Sub Bitflag(ByVal offset As Integer, ByVal bits As Integer, ByVal bit As Integer, ByVal box As CheckBox, ByVal flag As Boolean)
            SetBit(offset, bit, box.Checked)
        End Sub

        Public Shared Sub Bitflag(ByVal offset As Integer, ByVal bit As Integer, ByVal value As Boolean, ByVal flag As Boolean)
            SetBit(offset, bit, value)
        End Sub

        ''' <summary>Writes a name through a text table (character to code); the rest is filled.</summary>
        Public Shared Sub CustomText(ByVal offset As Integer, ByVal length As Integer, ByVal table As Dictionary(Of Integer, String), ByVal box As Control, ByVal bytesPerChar As Integer, Optional ByVal fill As Integer = 0)
            Dim text As String = box.Text
            For i As Integer = 0 To length - 1
                Dim code As Integer = fill
                If i < text.Length Then
                    Dim c As String = text(i)
                    code = table.Where(Function(p) p.Value = c).Select(Function(p) p.Key).DefaultIfEmpty(fill).First()
                End If
                SetValue(offset + i * bytesPerChar, bytesPerChar, code)
            Next
        End Sub

        Public Shared Sub AsciiText(ByVal offset As Integer, ByVal length As Integer, ByVal box As Control, ByVal bytesPerChar As Integer, Optional ByVal flag As Object = Nothing)
            Dim text As String = box.Text
            For i As Integer = 0 To length - 1
                SetValue(offset + i * bytesPerChar, bytesPerChar, If(i < text.Length, AscW(text(i)), 0))
            Next
        End Sub
    End Class

    Private Sub SetBit(ByVal offset As Integer, ByVal bit As Integer, ByVal value As Boolean)
        Dim at As Integer = offset + bit \ 8
        Dim m As Integer = 1 << (bit Mod 8)
        Buffer(at) = CByte(If(value, Buffer(at) Or m, Buffer(at) And Not m))
    End Sub

    ' A story, treasure or tech row: [0] SRAM offset, [1] state offset (the numbers the editors'
    ' Init put there from their hex lists), [2] bit, [3] check box. absolute True takes column 0
    ' whatever the save type.
    Private Function RowOffset(ByVal row As DataGridViewRow, ByVal absolute As Boolean) As Integer
        If absolute Then Return CInt(row.Cells(0).Value)
        If SaveType = 0 Then Return CInt(row.Cells(0).Value) + Library(CurSlot)
        Return CInt(row.Cells(1).Value)
    End Function

    Private Function RowBit(ByVal row As DataGridViewRow) As Integer
        Return CInt(Val(row.Cells(2).Value))
    End Function

    ''' <summary>Lists the save states in CurFile's folder named as the emulator names them (game, then a number, .sgm).</summary>
    Public Sub GetVBAStates()
        SaveStateList.Clear()
        Dim folder As String = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(CurFile))
        Dim game As String = System.IO.Path.GetFileNameWithoutExtension(CurFile).TrimEnd("0123456789".ToCharArray())
        Dim states = System.IO.Directory.GetFiles(folder, game & "*.sgm").
            Where(Function(f) IsNumeric(System.IO.Path.GetFileNameWithoutExtension(f).Substring(game.Length))).
            OrderBy(Function(f) CInt(System.IO.Path.GetFileNameWithoutExtension(f).Substring(game.Length)))
        For Each f As String In states
            SaveStateList.Add("Save State " & System.IO.Path.GetFileNameWithoutExtension(f).Substring(game.Length), f)
        Next
        If SaveStateList.Count = 0 Then SaveStateList.Add("Save State", System.IO.Path.GetFullPath(CurFile))
        CurSlot = Math.Max(0, SaveStateList.Values.ToList().IndexOf(System.IO.Path.GetFullPath(CurFile)))
    End Sub

    ''' <summary>Adds a list (String(), List(Of String) or a Dictionary's values in key order) to each ComboBox or CheckedListBox.</summary>
    Public Sub AddItems(ByVal list As Object, ByVal ParamArray controls() As Object)
        Dim entries As Object() = Items(list).Cast(Of Object).ToArray()
        For Each c As Object In controls
            If TypeOf c Is IEnumerable Then
                For Each inner As Object In DirectCast(c, IEnumerable)
                    AddItems(list, inner)
                Next
            ElseIf TypeOf c Is ComboBox Then
                DirectCast(c, ComboBox).Items.AddRange(entries)
            ElseIf TypeOf c Is CheckedListBox Then
                DirectCast(c, CheckedListBox).Items.AddRange(entries)
            End If
        Next
    End Sub

    ''' <summary>The hex ID before the separator; 0 where there is none.</summary>
    Public Function GetID(ByVal text As Object, Optional ByVal separator As Char = " "c) As Integer
        Dim id As Integer
        If text Is Nothing OrElse Not Integer.TryParse(Prefix(CStr(text), separator), Globalization.NumberStyles.HexNumber, Nothing, id) Then Return 0
        Return id
    End Function

    Public Function Prefix(ByVal text As String, ByVal separator As Char) As String
        Dim at As Integer = text.IndexOf(separator)
        Return If(at < 0, text, text.Substring(0, at))
    End Function

    Public Function Suffix(ByVal text As String, ByVal separator As Char) As String
        Dim at As Integer = text.IndexOf(separator)
        Return If(at < 0, "", text.Substring(at + 1))
    End Function

    Public Function ToDec(ByVal hexText As String) As Integer
        Return Convert.ToInt32(hexText, 16)
    End Function

    Public Function ToggleBit(ByVal value As Long, ByVal bit As Integer) As Long
        Return value Xor (1L << bit)
    End Function

    Public Function AddBytes(ByVal offset As Integer, ByVal count As Integer) As Long
        Dim sum As Long = 0
        For i As Integer = 0 To count - 1
            sum += Buffer(offset + i)
        Next
        Return sum
    End Function

    ''' <summary>Shows a 32-bit frame count (60 a second) as hours, minutes and seconds.</summary>
    Public Sub GetTimeFromFrames(ByVal offset As Integer, ByVal hours As Control, ByVal minutes As Control, ByVal seconds As Control)
        Dim total As Long = GetValue(offset, 4) \ 60
        SetShown(hours, total \ 3600)
        SetShown(minutes, (total \ 60) Mod 60)
        SetShown(seconds, total Mod 60)
    End Sub

    Public Sub SetTimeInFrames(ByVal offset As Integer, ByVal hours As Control, ByVal minutes As Control, ByVal seconds As Control)
        ' The frames past the last whole second are kept.
        SetValue(offset, 4, (ValueOf(hours) * 3600 + ValueOf(minutes) * 60 + ValueOf(seconds)) * 60 + GetValue(offset, 4) Mod 60)
    End Sub

    Private Sub SetShown(ByVal target As Control, ByVal value As Long)
        If TypeOf target Is System.Windows.Forms.NumericUpDown Then
            Dim n As System.Windows.Forms.NumericUpDown = DirectCast(target, System.Windows.Forms.NumericUpDown)
            n.Value = Math.Min(n.Maximum, Math.Max(n.Minimum, CDec(value)))
        Else
            target.Text = value.ToString()
        End If
    End Sub

    Public Sub Enable(ByVal ParamArray items() As Object)
        SetEnabled(items, True)
    End Sub

    Public Sub Disable(ByVal ParamArray items() As Object)
        SetEnabled(items, False)
    End Sub

    Private Sub SetEnabled(ByVal items() As Object, ByVal value As Boolean)
        For Each item As Object In items
            If TypeOf item Is Control Then DirectCast(item, Control).Enabled = value
            If TypeOf item Is ToolStripItem Then DirectCast(item, ToolStripItem).Enabled = value
        Next
    End Sub

    ''' <summary>Clears a CheckedListBox's highlight when it loses focus.</summary>
    Public Sub RemoveSelection(ByVal sender As Object, ByVal e As EventArgs)
        If TypeOf sender Is ListBox Then DirectCast(sender, ListBox).ClearSelected()
    End Sub

    Public Sub CreateResources(ByVal manager As Resources.ResourceManager)
        resources = manager
    End Sub

    ''' <summary>The resource string, or Nothing where the key or the manager is missing.</summary>
    Public Function GetResourceString(ByVal key As String) As String
        If resources Is Nothing OrElse String.IsNullOrEmpty(key) Then Return Nothing
        Try
            Return resources.GetString(key)
        Catch ex As Resources.MissingManifestResourceException
            Return Nothing
        End Try
    End Function

    Public Function GetGameMod() As Integer
        Return RegionMod
    End Function
End Module

''' <summary>A NumericUpDown whose Interval is its step; unless a designer sets its own, its Maximum holds any 32-bit field.</summary>
Public Class NumericUpDown
    Inherits System.Windows.Forms.NumericUpDown
    Public Sub New()
        Maximum = UInteger.MaxValue
    End Sub

    Public Property ShowBar As Boolean
    Public Property Interval As Decimal
        Get
            Return Increment
        End Get
        Set(ByVal value As Decimal)
            Increment = value
        End Set
    End Property
End Class

Public Class DataGridView
    Inherits System.Windows.Forms.DataGridView
    Public Property NullValues As String()
End Class
End Namespace
