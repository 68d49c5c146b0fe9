Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF6_Abilities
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
        Me.components = New System.ComponentModel.Container
        Dim clbAbilityGroup As System.Windows.Forms.GroupBox
        Dim clbEsperGroup As System.Windows.Forms.GroupBox
        Dim clbSwordpalGroup As System.Windows.Forms.GroupBox
        Dim clbOther As System.Windows.Forms.GroupBox
        Dim clbMagic As System.Windows.Forms.GroupBox
        Dim clbLoreGroup As System.Windows.Forms.GroupBox
        Me.clbBushido = New System.Windows.Forms.CheckedListBox()
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeselectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.clbRage = New System.Windows.Forms.CheckedListBox()
        Me.clbBlitz = New System.Windows.Forms.CheckedListBox()
        Me.clbDance = New System.Windows.Forms.CheckedListBox()
        Me.clbLore = New System.Windows.Forms.CheckedListBox()
        Me.clbEsper = New System.Windows.Forms.CheckedListBox()
        clbAbilityGroup = New System.Windows.Forms.GroupBox()
        clbEsperGroup = New System.Windows.Forms.GroupBox()
        clbSwordpalGroup = New System.Windows.Forms.GroupBox()
        clbOther = New System.Windows.Forms.GroupBox()
        clbMagic = New System.Windows.Forms.GroupBox()
        clbLoreGroup = New System.Windows.Forms.GroupBox()
        clbAbilityGroup.SuspendLayout()
        Me.cms.SuspendLayout()
        clbEsperGroup.SuspendLayout()
        clbSwordpalGroup.SuspendLayout()
        clbOther.SuspendLayout()
        clbMagic.SuspendLayout()
        clbLoreGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'clbAbilityGroup
        '
        clbAbilityGroup.Controls.Add(Me.clbBushido)
        clbAbilityGroup.Location = New System.Drawing.Point(4, 4)
        clbAbilityGroup.Name = "clbAbilityGroup"
        clbAbilityGroup.Size = New System.Drawing.Size(300, 84)
        clbAbilityGroup.TabIndex = 19
        clbAbilityGroup.TabStop = False
        clbAbilityGroup.Text = "Bushido Abilities"
        '
        'clbBushido
        '
        Me.clbBushido.CheckOnClick = True
        Me.clbBushido.ColumnWidth = 144
        Me.clbBushido.ContextMenuStrip = Me.cms
        Me.clbBushido.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbBushido.FormattingEnabled = True
        Me.clbBushido.Location = New System.Drawing.Point(4, 16)
        Me.clbBushido.MultiColumn = True
        Me.clbBushido.Name = "clbBushido"
        Me.clbBushido.Size = New System.Drawing.Size(292, 64)
        Me.clbBushido.TabIndex = 0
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
        Me.btnSelectAll.Text = "Check All"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(135, 22)
        Me.btnDeselectAll.Text = "Uncheck All"
        '
        'clbEsperGroup
        '
        clbEsperGroup.Controls.Add(Me.clbRage)
        clbEsperGroup.Location = New System.Drawing.Point(4, 268)
        clbEsperGroup.Name = "clbEsperGroup"
        clbEsperGroup.Size = New System.Drawing.Size(908, 252)
        clbEsperGroup.TabIndex = 20
        clbEsperGroup.TabStop = False
        clbEsperGroup.Text = "Esper Abilities"
        '
        'clbRage
        '
        Me.clbRage.CheckOnClick = True
        Me.clbRage.ColumnWidth = 149
        Me.clbRage.ContextMenuStrip = Me.cms
        Me.clbRage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbRage.FormattingEnabled = True
        Me.clbRage.IntegralHeight = False
        Me.clbRage.Location = New System.Drawing.Point(4, 16)
        Me.clbRage.MultiColumn = True
        Me.clbRage.Name = "clbRage"
        Me.clbRage.Size = New System.Drawing.Size(899, 232)
        Me.clbRage.TabIndex = 0
        '
        'clbSwordpalGroup
        '
        clbSwordpalGroup.Controls.Add(Me.clbBlitz)
        clbSwordpalGroup.Location = New System.Drawing.Point(4, 92)
        clbSwordpalGroup.Name = "clbSwordpalGroup"
        clbSwordpalGroup.Size = New System.Drawing.Size(300, 84)
        clbSwordpalGroup.TabIndex = 21
        clbSwordpalGroup.TabStop = False
        clbSwordpalGroup.Text = "Swordpal Abilities"
        '
        'clbBlitz
        '
        Me.clbBlitz.CheckOnClick = True
        Me.clbBlitz.ColumnWidth = 144
        Me.clbBlitz.ContextMenuStrip = Me.cms
        Me.clbBlitz.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbBlitz.FormattingEnabled = True
        Me.clbBlitz.Location = New System.Drawing.Point(4, 16)
        Me.clbBlitz.MultiColumn = True
        Me.clbBlitz.Name = "clbBlitz"
        Me.clbBlitz.Size = New System.Drawing.Size(292, 64)
        Me.clbBlitz.TabIndex = 0
        '
        'clbOther
        '
        clbOther.Controls.Add(Me.clbDance)
        clbOther.Location = New System.Drawing.Point(4, 180)
        clbOther.Name = "clbOther"
        clbOther.Size = New System.Drawing.Size(300, 84)
        clbOther.TabIndex = 22
        clbOther.TabStop = False
        clbOther.Text = "Other Abilities"
        '
        'clbDance
        '
        Me.clbDance.CheckOnClick = True
        Me.clbDance.ColumnWidth = 144
        Me.clbDance.ContextMenuStrip = Me.cms
        Me.clbDance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbDance.FormattingEnabled = True
        Me.clbDance.Location = New System.Drawing.Point(4, 16)
        Me.clbDance.MultiColumn = True
        Me.clbDance.Name = "clbDance"
        Me.clbDance.Size = New System.Drawing.Size(292, 64)
        Me.clbDance.TabIndex = 0
        '
        'clbMagic
        '
        clbMagic.Controls.Add(Me.clbLore)
        clbMagic.Location = New System.Drawing.Point(612, 4)
        clbMagic.Name = "clbMagic"
        clbMagic.Size = New System.Drawing.Size(300, 204)
        clbMagic.TabIndex = 23
        clbMagic.TabStop = False
        clbMagic.Text = "Magic Abilities"
        '
        'clbLore
        '
        Me.clbLore.CheckOnClick = True
        Me.clbLore.ColumnWidth = 144
        Me.clbLore.ContextMenuStrip = Me.cms
        Me.clbLore.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbLore.FormattingEnabled = True
        Me.clbLore.Location = New System.Drawing.Point(4, 16)
        Me.clbLore.MultiColumn = True
        Me.clbLore.Name = "clbLore"
        Me.clbLore.Size = New System.Drawing.Size(292, 184)
        Me.clbLore.TabIndex = 0
        '
        'clbLoreGroup
        '
        clbLoreGroup.Controls.Add(Me.clbEsper)
        clbLoreGroup.Location = New System.Drawing.Point(308, 4)
        clbLoreGroup.Name = "clbLoreGroup"
        clbLoreGroup.Size = New System.Drawing.Size(300, 264)
        clbLoreGroup.TabIndex = 23
        clbLoreGroup.TabStop = False
        clbLoreGroup.Text = "Lore"
        '
        'clbEsper
        '
        Me.clbEsper.CheckOnClick = True
        Me.clbEsper.ColumnWidth = 144
        Me.clbEsper.ContextMenuStrip = Me.cms
        Me.clbEsper.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbEsper.FormattingEnabled = True
        Me.clbEsper.Location = New System.Drawing.Point(4, 16)
        Me.clbEsper.MultiColumn = True
        Me.clbEsper.Name = "clbEsper"
        Me.clbEsper.Size = New System.Drawing.Size(292, 244)
        Me.clbEsper.TabIndex = 0
        '
        'GBA_FF6_Abilities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(clbOther)
        Me.Controls.Add(clbAbilityGroup)
        Me.Controls.Add(clbEsperGroup)
        Me.Controls.Add(clbLoreGroup)
        Me.Controls.Add(clbMagic)
        Me.Controls.Add(clbSwordpalGroup)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF6_Abilities"
        Me.Text = "Abilities"
        clbAbilityGroup.ResumeLayout(False)
        Me.cms.ResumeLayout(False)
        clbEsperGroup.ResumeLayout(False)
        clbSwordpalGroup.ResumeLayout(False)
        clbOther.ResumeLayout(False)
        clbMagic.ResumeLayout(False)
        clbLoreGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents clbBushido As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbRage As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbBlitz As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbDance As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbLore As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbEsper As System.Windows.Forms.CheckedListBox
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDeselectAll As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
