Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF5_Magic
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.clbSongs = New System.Windows.Forms.CheckedListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnCheckAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnUncheckAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.clbSpellblade = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.clbSummonMagic = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.clbTimeMagic = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.clbBlackMagic = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.clbWhite = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.clbDarkArts = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.clbBlueMagic = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox14.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.clbSongs)
        Me.GroupBox14.Location = New System.Drawing.Point(308, 332)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(300, 84)
        Me.GroupBox14.TabIndex = 34
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Songs"
        '
        'clbSongs
        '
        Me.clbSongs.CheckOnClick = True
        Me.clbSongs.ColumnWidth = 144
        Me.clbSongs.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbSongs.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbSongs.FormattingEnabled = True
        Me.clbSongs.Location = New System.Drawing.Point(4, 16)
        Me.clbSongs.MultiColumn = True
        Me.clbSongs.Name = "clbSongs"
        Me.clbSongs.Size = New System.Drawing.Size(292, 64)
        Me.clbSongs.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCheckAll, Me.btnUncheckAll})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(138, 48)
        '
        'btnCheckAll
        '
        Me.btnCheckAll.Name = "btnCheckAll"
        Me.btnCheckAll.Size = New System.Drawing.Size(137, 22)
        Me.btnCheckAll.Text = "Check All"
        '
        'btnUncheckAll
        '
        Me.btnUncheckAll.Name = "btnUncheckAll"
        Me.btnUncheckAll.Size = New System.Drawing.Size(137, 22)
        Me.btnUncheckAll.Text = "Uncheck All"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.clbSpellblade)
        Me.GroupBox13.Location = New System.Drawing.Point(308, 168)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(300, 160)
        Me.GroupBox13.TabIndex = 33
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Dancer's Spellblade*"
        '
        'clbSpellblade
        '
        Me.clbSpellblade.CheckOnClick = True
        Me.clbSpellblade.ColumnWidth = 144
        Me.clbSpellblade.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbSpellblade.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbSpellblade.FormattingEnabled = True
        Me.clbSpellblade.Location = New System.Drawing.Point(4, 16)
        Me.clbSpellblade.MultiColumn = True
        Me.clbSpellblade.Name = "clbSpellblade"
        Me.clbSpellblade.Size = New System.Drawing.Size(292, 139)
        Me.clbSpellblade.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.clbSummonMagic)
        Me.GroupBox12.Location = New System.Drawing.Point(4, 332)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(300, 144)
        Me.GroupBox12.TabIndex = 32
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Summoner's Summons"
        '
        'clbSummonMagic
        '
        Me.clbSummonMagic.CheckOnClick = True
        Me.clbSummonMagic.ColumnWidth = 144
        Me.clbSummonMagic.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbSummonMagic.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbSummonMagic.FormattingEnabled = True
        Me.clbSummonMagic.Location = New System.Drawing.Point(4, 16)
        Me.clbSummonMagic.MultiColumn = True
        Me.clbSummonMagic.Name = "clbSummonMagic"
        Me.clbSummonMagic.Size = New System.Drawing.Size(292, 124)
        Me.clbSummonMagic.TabIndex = 0
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.clbTimeMagic)
        Me.GroupBox11.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(300, 160)
        Me.GroupBox11.TabIndex = 30
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Time Mage's Magicks"
        '
        'clbTimeMagic
        '
        Me.clbTimeMagic.CheckOnClick = True
        Me.clbTimeMagic.ColumnWidth = 144
        Me.clbTimeMagic.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbTimeMagic.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbTimeMagic.FormattingEnabled = True
        Me.clbTimeMagic.Location = New System.Drawing.Point(4, 16)
        Me.clbTimeMagic.MultiColumn = True
        Me.clbTimeMagic.Name = "clbTimeMagic"
        Me.clbTimeMagic.Size = New System.Drawing.Size(292, 139)
        Me.clbTimeMagic.TabIndex = 0
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.clbBlackMagic)
        Me.GroupBox10.Location = New System.Drawing.Point(4, 168)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(300, 160)
        Me.GroupBox10.TabIndex = 29
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Black Mage's Magicks"
        '
        'clbBlackMagic
        '
        Me.clbBlackMagic.CheckOnClick = True
        Me.clbBlackMagic.ColumnWidth = 144
        Me.clbBlackMagic.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbBlackMagic.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbBlackMagic.FormattingEnabled = True
        Me.clbBlackMagic.Location = New System.Drawing.Point(4, 16)
        Me.clbBlackMagic.MultiColumn = True
        Me.clbBlackMagic.Name = "clbBlackMagic"
        Me.clbBlackMagic.Size = New System.Drawing.Size(292, 139)
        Me.clbBlackMagic.TabIndex = 0
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.clbWhite)
        Me.GroupBox9.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 160)
        Me.GroupBox9.TabIndex = 28
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "White Mage's Magicks"
        '
        'clbWhite
        '
        Me.clbWhite.CheckOnClick = True
        Me.clbWhite.ColumnWidth = 144
        Me.clbWhite.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbWhite.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbWhite.FormattingEnabled = True
        Me.clbWhite.Location = New System.Drawing.Point(4, 16)
        Me.clbWhite.MultiColumn = True
        Me.clbWhite.Name = "clbWhite"
        Me.clbWhite.Size = New System.Drawing.Size(292, 139)
        Me.clbWhite.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.clbDarkArts)
        Me.GroupBox5.Location = New System.Drawing.Point(612, 260)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox5.TabIndex = 31
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dark Arts User*"
        '
        'clbDarkArts
        '
        Me.clbDarkArts.CheckOnClick = True
        Me.clbDarkArts.ColumnWidth = 144
        Me.clbDarkArts.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbDarkArts.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbDarkArts.FormattingEnabled = True
        Me.clbDarkArts.Location = New System.Drawing.Point(4, 16)
        Me.clbDarkArts.MultiColumn = True
        Me.clbDarkArts.Name = "clbDarkArts"
        Me.clbDarkArts.Size = New System.Drawing.Size(292, 79)
        Me.clbDarkArts.TabIndex = 0
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.clbBlueMagic)
        Me.GroupBox15.Location = New System.Drawing.Point(612, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(300, 252)
        Me.GroupBox15.TabIndex = 30
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Blue Mage's Magicks*"
        '
        'clbBlueMagic
        '
        Me.clbBlueMagic.CheckOnClick = True
        Me.clbBlueMagic.ColumnWidth = 144
        Me.clbBlueMagic.ContextMenuStrip = Me.ContextMenuStrip1
        Me.clbBlueMagic.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.clbBlueMagic.FormattingEnabled = True
        Me.clbBlueMagic.Location = New System.Drawing.Point(4, 16)
        Me.clbBlueMagic.MultiColumn = True
        Me.clbBlueMagic.Name = "clbBlueMagic"
        Me.clbBlueMagic.Size = New System.Drawing.Size(292, 229)
        Me.clbBlueMagic.TabIndex = 0
        '
        'GBA_FF5_Magic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox11)
        Me.Font = New System.Drawing.Font("Lucida Sans Unicode", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF5_Magic"
        Me.Text = "Magic"
        Me.GroupBox14.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents clbSongs As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents clbSpellblade As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents clbSummonMagic As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents clbTimeMagic As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents clbBlackMagic As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents clbWhite As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents clbDarkArts As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents clbBlueMagic As System.Windows.Forms.CheckedListBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnCheckAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnUncheckAll As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
