Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeselectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FinalFantasyDawnOfSoulsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGBA_FF1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGBA_FF2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGBA_FF4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGBA_FF5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnGBA_FF6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalFantasyTacticsAdvanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FinalFantasyIIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalFantasyIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalFantasyXIIRevenantWingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalFantasyFablesChocoboTalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrystalChroniclesEchoesOfTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.The4HeroesOfLightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnInfo = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cms.SuspendLayout()
        Me.tsMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'cms
        '
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSelectAll, Me.btnDeselectAll})
        Me.cms.Name = "cms"
        Me.cms.Size = New System.Drawing.Size(136, 48)
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(135, 22)
        Me.btnSelectAll.Text = "Select All"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(135, 22)
        Me.btnDeselectAll.Text = "Deselect All"
        '
        'tsMain
        '
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton2, Me.btnInfo})
        Me.tsMain.Location = New System.Drawing.Point(0, 0)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(234, 25)
        Me.tsMain.TabIndex = 15
        Me.tsMain.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FinalFantasyDawnOfSoulsToolStripMenuItem, Me.btnGBA_FF4, Me.btnGBA_FF5, Me.btnGBA_FF6, Me.FinalFantasyTacticsAdvanceToolStripMenuItem})
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripDropDownButton1.Text = "Games"
        Me.ToolStripDropDownButton1.ToolTipText = "Open game editor"
        '
        'FinalFantasyDawnOfSoulsToolStripMenuItem
        '
        Me.FinalFantasyDawnOfSoulsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnGBA_FF1, Me.btnGBA_FF2})
        Me.FinalFantasyDawnOfSoulsToolStripMenuItem.Name = "FinalFantasyDawnOfSoulsToolStripMenuItem"
        Me.FinalFantasyDawnOfSoulsToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.FinalFantasyDawnOfSoulsToolStripMenuItem.Text = "Final Fantasy I&&II: Dawn of Souls"
        '
        'btnGBA_FF1
        '
        Me.btnGBA_FF1.Name = "btnGBA_FF1"
        Me.btnGBA_FF1.Size = New System.Drawing.Size(151, 22)
        Me.btnGBA_FF1.Text = "Final Fantasy I"
        '
        'btnGBA_FF2
        '
        Me.btnGBA_FF2.Name = "btnGBA_FF2"
        Me.btnGBA_FF2.Size = New System.Drawing.Size(151, 22)
        Me.btnGBA_FF2.Text = "Final Fantasy II"
        '
        'btnGBA_FF4
        '
        Me.btnGBA_FF4.Name = "btnGBA_FF4"
        Me.btnGBA_FF4.Size = New System.Drawing.Size(231, 22)
        Me.btnGBA_FF4.Text = "Final Fantasy IV: The After Years"
        '
        'btnGBA_FF5
        '
        Me.btnGBA_FF5.Name = "btnGBA_FF5"
        Me.btnGBA_FF5.Size = New System.Drawing.Size(231, 22)
        Me.btnGBA_FF5.Text = "Final Fantasy V: Advance"
        '
        'btnGBA_FF6
        '
        Me.btnGBA_FF6.Name = "btnGBA_FF6"
        Me.btnGBA_FF6.Size = New System.Drawing.Size(231, 22)
        Me.btnGBA_FF6.Text = "Final Fantasy VI Advance"
        '
        'FinalFantasyTacticsAdvanceToolStripMenuItem
        '
        Me.FinalFantasyTacticsAdvanceToolStripMenuItem.Enabled = False
        Me.FinalFantasyTacticsAdvanceToolStripMenuItem.Name = "FinalFantasyTacticsAdvanceToolStripMenuItem"
        Me.FinalFantasyTacticsAdvanceToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.FinalFantasyTacticsAdvanceToolStripMenuItem.Text = "Final Fantasy Tactics Advance"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FinalFantasyIIIToolStripMenuItem, Me.FinalFantasyIVToolStripMenuItem, Me.FinalFantasyXIIRevenantWingsToolStripMenuItem, Me.FinalFantasyFablesChocoboTalesToolStripMenuItem, Me.FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem, Me.CrystalChroniclesEchoesOfTimeToolStripMenuItem, Me.The4HeroesOfLightToolStripMenuItem})
        Me.ToolStripDropDownButton2.Enabled = False
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripDropDownButton2.Text = "N/A"
        '
        'FinalFantasyIIIToolStripMenuItem
        '
        Me.FinalFantasyIIIToolStripMenuItem.Name = "FinalFantasyIIIToolStripMenuItem"
        Me.FinalFantasyIIIToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.FinalFantasyIIIToolStripMenuItem.Text = "Final Fantasy III"
        '
        'FinalFantasyIVToolStripMenuItem
        '
        Me.FinalFantasyIVToolStripMenuItem.Name = "FinalFantasyIVToolStripMenuItem"
        Me.FinalFantasyIVToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.FinalFantasyIVToolStripMenuItem.Text = "Final Fantasy IV"
        '
        'FinalFantasyXIIRevenantWingsToolStripMenuItem
        '
        Me.FinalFantasyXIIRevenantWingsToolStripMenuItem.Name = "FinalFantasyXIIRevenantWingsToolStripMenuItem"
        Me.FinalFantasyXIIRevenantWingsToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.FinalFantasyXIIRevenantWingsToolStripMenuItem.Text = "Final Fantasy XII: Revenant Wings"
        '
        'FinalFantasyFablesChocoboTalesToolStripMenuItem
        '
        Me.FinalFantasyFablesChocoboTalesToolStripMenuItem.Name = "FinalFantasyFablesChocoboTalesToolStripMenuItem"
        Me.FinalFantasyFablesChocoboTalesToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.FinalFantasyFablesChocoboTalesToolStripMenuItem.Text = "Final Fantasy Fables: Chocobo Tales"
        '
        'FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem
        '
        Me.FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem.Name = "FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem"
        Me.FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem.Text = "Final Fantasy Tactics A2: Grimoire of the Rift"
        '
        'CrystalChroniclesEchoesOfTimeToolStripMenuItem
        '
        Me.CrystalChroniclesEchoesOfTimeToolStripMenuItem.Name = "CrystalChroniclesEchoesOfTimeToolStripMenuItem"
        Me.CrystalChroniclesEchoesOfTimeToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.CrystalChroniclesEchoesOfTimeToolStripMenuItem.Text = "Crystal Chronicles: Echoes of Time"
        '
        'The4HeroesOfLightToolStripMenuItem
        '
        Me.The4HeroesOfLightToolStripMenuItem.Name = "The4HeroesOfLightToolStripMenuItem"
        Me.The4HeroesOfLightToolStripMenuItem.Size = New System.Drawing.Size(306, 22)
        Me.The4HeroesOfLightToolStripMenuItem.Text = "The 4 Heroes of Light"
        '
        'btnInfo
        '
        Me.btnInfo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnInfo.Image = CType(resources.GetObject("btnInfo.Image"), System.Drawing.Image)
        Me.btnInfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(60, 22)
        Me.btnInfo.Text = "Info"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(0, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(234, 111)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Select a game to edit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(234, 136)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tsMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pelnorix - Main"
        Me.cms.ResumeLayout(False)
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDeselectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FinalFantasyDawnOfSoulsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGBA_FF1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGBA_FF2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGBA_FF4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGBA_FF5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGBA_FF6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalFantasyTacticsAdvanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FinalFantasyIIIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalFantasyIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalFantasyXIIRevenantWingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalFantasyFablesChocoboTalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FinalFantasyTacticsA2GrimoireOfTheRiftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrystalChroniclesEchoesOfTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents The4HeroesOfLightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnInfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
End Namespace
