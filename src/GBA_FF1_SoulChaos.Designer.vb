Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF1_SoulChaos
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tbSoulEntrance = New Pandora.NumericUpDown()
        Me.cmbSoulMap = New System.Windows.Forms.ComboBox()
        Me.dgvSoul = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.clbTreasures = New System.Windows.Forms.CheckedListBox()
        Dim GroupBox2 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        GroupBox2.SuspendLayout()
        CType(Me.dgvSoul, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.tbSoulEntrance)
        GroupBox2.Controls.Add(Me.cmbSoulMap)
        GroupBox2.Controls.Add(Me.dgvSoul)
        GroupBox2.Font = New System.Drawing.Font(Pandora.m.et(-1405493145), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox2.Location = New System.Drawing.Point(4, 4)
        GroupBox2.Name = Pandora.m.et(-1405493188)
        GroupBox2.Size = New System.Drawing.Size(300, 496)
        GroupBox2.TabIndex = 123
        GroupBox2.TabStop = False
        GroupBox2.Text = Pandora.m.et(-1405490706)
        '
        'tbSoulEntrance
        '
        Me.tbSoulEntrance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSoulEntrance.Font = New System.Drawing.Font(Pandora.m.et(-1405491698), 9.5!)
        Me.tbSoulEntrance.Location = New System.Drawing.Point(240, 468)
        Me.tbSoulEntrance.Maximum = 99
        Me.tbSoulEntrance.Name = Pandora.m.et(-1405490724)
        Me.tbSoulEntrance.Size = New System.Drawing.Size(56, 22)
        Me.tbSoulEntrance.TabIndex = 122
        '
        'cmbSoulMap
        '
        Me.cmbSoulMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSoulMap.Font = New System.Drawing.Font(Pandora.m.et(-1405491698), 8.25!)
        Me.cmbSoulMap.FormattingEnabled = True
        Me.cmbSoulMap.Location = New System.Drawing.Point(4, 468)
        Me.cmbSoulMap.Name = Pandora.m.et(-1405490767)
        Me.cmbSoulMap.Size = New System.Drawing.Size(232, 21)
        Me.cmbSoulMap.TabIndex = 117
        '
        'dgvSoul
        '
        Me.dgvSoul.AllowUserToAddRows = False
        Me.dgvSoul.AllowUserToDeleteRows = False
        Me.dgvSoul.AllowUserToResizeColumns = False
        Me.dgvSoul.AllowUserToResizeRows = False
        Me.dgvSoul.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSoul.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvSoul.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSoul.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvSoul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSoul.ColumnHeadersVisible = False
        Me.dgvSoul.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3})
        Me.dgvSoul.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSoul.Location = New System.Drawing.Point(4, 20)
        Me.dgvSoul.MultiSelect = False
        Me.dgvSoul.Name = Pandora.m.et(-1405490778)
        Me.dgvSoul.ReadOnly = True
        Me.dgvSoul.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvSoul.RowHeadersVisible = False
        Me.dgvSoul.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font(Pandora.m.et(-1405491698), 8.25!)
        Me.dgvSoul.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSoul.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font(Pandora.m.et(-1405491698), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvSoul.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSoul.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvSoul.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSoul.ShowCellErrors = False
        Me.dgvSoul.ShowCellToolTips = False
        Me.dgvSoul.ShowEditingIcon = False
        Me.dgvSoul.ShowRowErrors = False
        Me.dgvSoul.Size = New System.Drawing.Size(292, 443)
        Me.dgvSoul.TabIndex = 104
        Me.dgvSoul.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 242.0!
        Me.Column1.HeaderText = Pandora.m.et(-1405490800)
        Me.Column1.Name = Pandora.m.et(-1405492790)
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = Pandora.m.et(-1405490786)
        Me.Column3.Name = Pandora.m.et(-1405492830)
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 40
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.clbTreasures)
        Me.GroupBox1.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox1.Name = Pandora.m.et(-1405492574)
        Me.GroupBox1.Size = New System.Drawing.Size(300, 164)
        Me.GroupBox1.TabIndex = 124
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = Pandora.m.et(-1405490807)
        '
        'clbTreasures
        '
        Me.clbTreasures.Font = New System.Drawing.Font(Pandora.m.et(-1405491698), 8.25!)
        Me.clbTreasures.FormattingEnabled = True
        Me.clbTreasures.Location = New System.Drawing.Point(4, 20)
        Me.clbTreasures.Name = Pandora.m.et(-1405490841)
        Me.clbTreasures.Size = New System.Drawing.Size(292, 139)
        Me.clbTreasures.TabIndex = 0
        '
        'GBA_FF1_SoulChaos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(GroupBox2)
        Me.Font = New System.Drawing.Font(Pandora.m.et(-1405493145), 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = Pandora.m.et(-1405490854)
        Me.Text = Pandora.m.et(-1405490894)
        GroupBox2.ResumeLayout(False)
        CType(Me.dgvSoul, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbSoulEntrance As Pandora.NumericUpDown
    Friend WithEvents cmbSoulMap As System.Windows.Forms.ComboBox
    Friend WithEvents dgvSoul As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clbTreasures As System.Windows.Forms.CheckedListBox
End Class
End Namespace
