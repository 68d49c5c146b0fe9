<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Namespace Pelnorix.Tests
''' <summary>Makes emulator save states for the tests and opens editors as the Games menu does.</summary>
Friend Module TestSupport
    ' A VisualBoyAdvance state of version 8: 24 bytes of header, 45 registers, the 267-byte
    ' saveGameStruct, stopState and IRQTicks, internal RAM (&H8000) and palette RAM (&H400), then
    ' the 256 KiB of work RAM.
    Public Const RamAt As Integer = 4 + 16 + 4 + 180 + 267 + 8 + &H8400

    Public Function NewRam() As Byte()
        Return New Byte(&H40000 - 1) {}
    End Function

    ''' <summary>Writes ram as the work RAM of a gzipped state at path and returns path.</summary>
    Public Function MakeState(ByVal path As String, ByVal ram As Byte()) As String
        Dim state(RamAt + ram.Length + &H100 - 1) As Byte
        BitConverter.GetBytes(8).CopyTo(state, 0)
        ram.CopyTo(state, RamAt)
        System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(path))
        Using fs As New System.IO.FileStream(path, System.IO.FileMode.Create), gz As New System.IO.Compression.GZipStream(fs, System.IO.Compression.CompressionMode.Compress)
            gz.Write(state, 0, state.Length)
        End Using
        Return path
    End Function

    ''' <summary>The work RAM of the state at path.</summary>
    Public Function ReadRam(ByVal path As String) As Byte()
        Using gz As New System.IO.Compression.GZipStream(System.IO.File.OpenRead(path), System.IO.Compression.CompressionMode.Decompress), ms As New System.IO.MemoryStream
            gz.CopyTo(ms)
            Return ms.ToArray().Skip(RamAt).Take(&H40000).ToArray()
        End Using
    End Function

    ''' <summary>A new folder for one test's states.</summary>
    Public Function TempFolder() As String
        Dim folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "pelnorix-" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Shows the Main window as the program starts it. Main looks for the XML folder beside the
    ''' running program, which under a test is the test host's folder; the lists load from beside App.exe.
    ''' </summary>
    Public Sub ShowMain()
        System.IO.Directory.CreateDirectory(System.IO.Path.Combine(Application.StartupPath, "XML"))
        My.Forms.Main.Show()
    End Sub

    ''' <summary>Shows the Main window and clicks the named Games menu item; returns the window it opened.</summary>
    Public Function OpenEditor(ByVal itemName As String) As Form
        ShowMain()
        Dim item As ToolStripItem = My.Forms.Main.tsMain.Items.OfType(Of ToolStripDropDownButton)().
            SelectMany(Function(b) AllItems(b.DropDownItems)).First(Function(i) i.Name = itemName)
        item.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.Cast(Of Form)().Last(Function(f) f IsNot My.Forms.Main AndAlso f.TopLevel AndAlso f.Visible)
    End Function

    ''' <summary>Opens a control's context menu as a right-click does: the control gets WM_CONTEXTMENU.</summary>
    Public Sub RightClick(ByVal target As Control)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {Message.Create(target.Handle, &H7B, target.Handle, New IntPtr(-1))})
    End Sub

    ''' <summary>Answers the next modal file dialog: types path into its name box and presses its accept button.</summary>
    Public Sub AnswerDialog(ByVal path As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If d Is Nothing Then Return
                               t.Dispose()
                               Descendants(d).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                               d.AcceptButton.PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>The text the help window shows when click opens it; the window is closed again.</summary>
    Public Function HelpShownBy(ByVal click As Action) As String
        Dim shown As String = Nothing
        Dim grab As EventHandler = Sub(s, e)
                                       If My.Forms.HelpForm.Visible Then
                                           shown = My.Forms.HelpForm.l.Text
                                           My.Forms.HelpForm.BeginInvoke(New Action(AddressOf My.Forms.HelpForm.Close))
                                       End If
                                   End Sub
        AddHandler My.Forms.HelpForm.VisibleChanged, grab
        click()
        RemoveHandler My.Forms.HelpForm.VisibleChanged, grab
        Return shown
    End Function

    Public Function Descendants(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) New Control() {x}.Concat(Descendants(x)))
    End Function

    Private Function AllItems(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        Return items.Cast(Of ToolStripItem)().SelectMany(Function(i) New ToolStripItem() {i}.Concat(If(TypeOf i Is ToolStripMenuItem, AllItems(DirectCast(i, ToolStripMenuItem).DropDownItems), Enumerable.Empty(Of ToolStripItem)())))
    End Function
End Module
End Namespace
