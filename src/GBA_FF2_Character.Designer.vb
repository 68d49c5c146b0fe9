Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF2_Character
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
        Dim dataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tbSpellExp = New Pandora.NumericUpDown
        Me.tbSpellLevel = New Pandora.NumericUpDown
        Me.cmbSpell = New System.Windows.Forms.ComboBox
        Me.dgvSpell = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tbSkillExp = New Pandora.NumericUpDown
        Me.tbSkillLevel = New Pandora.NumericUpDown
        Me.dgvSkill = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbChar = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tbName = New System.Windows.Forms.TextBox
        Me.tbMaxMDef = New Pandora.NumericUpDown
        Me.tbMinMDef = New Pandora.NumericUpDown
        Me.tbMaxEva = New Pandora.NumericUpDown
        Me.tbDef = New Pandora.NumericUpDown
        Me.tbMinEva = New Pandora.NumericUpDown
        Me.tbMaxAcc = New Pandora.NumericUpDown
        Me.tbSpirit = New Pandora.NumericUpDown
        Me.cmbRow = New System.Windows.Forms.ComboBox
        Me.cmbModel = New System.Windows.Forms.ComboBox
        Me.tbAtk = New Pandora.NumericUpDown
        Me.tbMinAcc = New Pandora.NumericUpDown
        Me.tbMagic = New Pandora.NumericUpDown
        Me.tbInt = New Pandora.NumericUpDown
        Me.tbStam = New Pandora.NumericUpDown
        Me.tbAgi = New Pandora.NumericUpDown
        Me.tbStr = New Pandora.NumericUpDown
        Me.tbMaxMP = New Pandora.NumericUpDown
        Me.tbMaxHP = New Pandora.NumericUpDown
        Me.tbCurMP = New Pandora.NumericUpDown
        Me.tbCurHP = New Pandora.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbRHand = New System.Windows.Forms.ComboBox
        Me.cmbLHand = New System.Windows.Forms.ComboBox
        Me.cmbHead = New System.Windows.Forms.ComboBox
        Me.cmbBody = New System.Windows.Forms.ComboBox
        Me.cmbHands = New System.Windows.Forms.ComboBox
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim GroupBox2 As System.Windows.Forms.GroupBox
        Dim GroupBox4 As System.Windows.Forms.GroupBox
        Dim GroupBox5 As System.Windows.Forms.GroupBox
        GroupBox2 = New System.Windows.Forms.GroupBox
        GroupBox4 = New System.Windows.Forms.GroupBox
        GroupBox5 = New System.Windows.Forms.GroupBox
        GroupBox2.SuspendLayout()
        CType(Me.dgvSpell, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox4.SuspendLayout()
        CType(Me.dgvSkill, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(4, 20)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(116, 22)
        Label1.TabIndex = 188
        Label1.Text = "Base EXP"
        '
        'Label16
        '
        Label16.Location = New System.Drawing.Point(4, 44)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(116, 22)
        Label16.TabIndex = 185
        Label16.Text = "EXP For Next Lvl"
        '
        'Label24
        '
        Label24.Location = New System.Drawing.Point(4, 260)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(116, 22)
        Label24.TabIndex = 211
        Label24.Text = "Evasion"
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(4, 140)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(116, 22)
        Label17.TabIndex = 201
        Label17.Text = "Maximum MDef"
        '
        'Label18
        '
        Label18.Location = New System.Drawing.Point(4, 188)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(116, 22)
        Label18.TabIndex = 203
        Label18.Text = "Defense"
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(4, 116)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(116, 22)
        Label10.TabIndex = 199
        Label10.Text = "Minimum MDef"
        '
        'Label19
        '
        Label19.Location = New System.Drawing.Point(4, 68)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(116, 22)
        Label19.TabIndex = 197
        Label19.Text = "Current MP"
        '
        'Label8
        '
        Label8.Location = New System.Drawing.Point(4, 284)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(116, 22)
        Label8.TabIndex = 209
        Label8.Text = "Magic Defense"
        '
        'Label15
        '
        Label15.Location = New System.Drawing.Point(4, 164)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(116, 22)
        Label15.TabIndex = 205
        Label15.Text = "Evasion"
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 92)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(116, 22)
        Label7.TabIndex = 198
        Label7.Text = "Maximum MP"
        '
        'Label23
        '
        Label23.Location = New System.Drawing.Point(4, 236)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(116, 22)
        Label23.TabIndex = 207
        Label23.Text = "Accuracy"
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(4, 212)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(116, 22)
        Label14.TabIndex = 215
        Label14.Text = "Defense Multiplier"
        '
        'Label9
        '
        Label9.Location = New System.Drawing.Point(4, 308)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(116, 22)
        Label9.TabIndex = 218
        Label9.Text = "Strength Mult."
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 332)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 223
        Label6.Text = "Magic Mult."
        '
        'Label21
        '
        Label21.Location = New System.Drawing.Point(4, 116)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(116, 22)
        Label21.TabIndex = 185
        Label21.Text = "Strength"
        '
        'Label22
        '
        Label22.Location = New System.Drawing.Point(4, 92)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(116, 22)
        Label22.TabIndex = 184
        Label22.Text = "Intelligence"
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(4, 68)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(116, 22)
        Label11.TabIndex = 183
        Label11.Text = "Stamina"
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(4, 44)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(116, 22)
        Label12.TabIndex = 182
        Label12.Text = "Agility"
        '
        'Label13
        '
        Label13.Location = New System.Drawing.Point(4, 20)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(116, 22)
        Label13.TabIndex = 188
        Label13.Text = "Spirit"
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.tbSpellExp)
        GroupBox2.Controls.Add(Me.tbSpellLevel)
        GroupBox2.Controls.Add(Me.cmbSpell)
        GroupBox2.Controls.Add(Me.dgvSpell)
        GroupBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox2.Location = New System.Drawing.Point(612, 4)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(300, 324)
        GroupBox2.TabIndex = 314
        GroupBox2.TabStop = False
        GroupBox2.Text = "Spells"
        '
        'tbSpellExp
        '
        Me.tbSpellExp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSpellExp.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSpellExp.Location = New System.Drawing.Point(240, 296)
        Me.tbSpellExp.Maximum = 99
        Me.tbSpellExp.Name = "tbSpellExp"
        Me.tbSpellExp.Size = New System.Drawing.Size(56, 22)
        Me.tbSpellExp.TabIndex = 123
        '
        'tbSpellLevel
        '
        Me.tbSpellLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSpellLevel.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSpellLevel.Location = New System.Drawing.Point(180, 296)
        Me.tbSpellLevel.Maximum = 99
        Me.tbSpellLevel.Name = "tbSpellLevel"
        Me.tbSpellLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbSpellLevel.TabIndex = 122
        '
        'cmbSpell
        '
        Me.cmbSpell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSpell.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbSpell.FormattingEnabled = True
        Me.cmbSpell.Location = New System.Drawing.Point(4, 296)
        Me.cmbSpell.Name = "cmbSpell"
        Me.cmbSpell.Size = New System.Drawing.Size(172, 21)
        Me.cmbSpell.TabIndex = 117
        '
        'dgvSpell
        '
        Me.dgvSpell.AllowUserToAddRows = False
        Me.dgvSpell.AllowUserToDeleteRows = False
        Me.dgvSpell.AllowUserToResizeColumns = False
        Me.dgvSpell.AllowUserToResizeRows = False
        Me.dgvSpell.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSpell.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvSpell.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSpell.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvSpell.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSpell.ColumnHeadersVisible = False
        Me.dgvSpell.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.dgvSpell.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSpell.Location = New System.Drawing.Point(4, 20)
        Me.dgvSpell.MultiSelect = False
        Me.dgvSpell.Name = "dgvSpell"
        Me.dgvSpell.ReadOnly = True
        Me.dgvSpell.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvSpell.RowHeadersVisible = False
        Me.dgvSpell.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        dataGridViewCellStyle25.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.dgvSpell.RowsDefaultCellStyle = dataGridViewCellStyle25
        Me.dgvSpell.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvSpell.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSpell.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvSpell.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSpell.ShowCellErrors = False
        Me.dgvSpell.ShowCellToolTips = False
        Me.dgvSpell.ShowEditingIcon = False
        Me.dgvSpell.ShowRowErrors = False
        Me.dgvSpell.Size = New System.Drawing.Size(292, 273)
        Me.dgvSpell.TabIndex = 104
        Me.dgvSpell.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 242.0!
        Me.Column1.HeaderText = "Attack"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        dataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = dataGridViewCellStyle26
        Me.Column2.FillWeight = 40.0!
        Me.Column2.HeaderText = "MGC"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        dataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = dataGridViewCellStyle27
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = "Refresh"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 60
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(Me.tbSkillExp)
        GroupBox4.Controls.Add(Me.tbSkillLevel)
        GroupBox4.Controls.Add(Me.dgvSkill)
        GroupBox4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox4.Location = New System.Drawing.Point(308, 152)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(300, 188)
        GroupBox4.TabIndex = 315
        GroupBox4.TabStop = False
        GroupBox4.Text = "Skills"
        '
        'tbSkillExp
        '
        Me.tbSkillExp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSkillExp.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSkillExp.Location = New System.Drawing.Point(240, 160)
        Me.tbSkillExp.Name = "tbSkillExp"
        Me.tbSkillExp.Size = New System.Drawing.Size(56, 22)
        Me.tbSkillExp.TabIndex = 123
        '
        'tbSkillLevel
        '
        Me.tbSkillLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSkillLevel.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSkillLevel.Location = New System.Drawing.Point(180, 160)
        Me.tbSkillLevel.Maximum = 99
        Me.tbSkillLevel.Name = "tbSkillLevel"
        Me.tbSkillLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbSkillLevel.TabIndex = 122
        '
        'dgvSkill
        '
        Me.dgvSkill.AllowUserToAddRows = False
        Me.dgvSkill.AllowUserToDeleteRows = False
        Me.dgvSkill.AllowUserToResizeColumns = False
        Me.dgvSkill.AllowUserToResizeRows = False
        Me.dgvSkill.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSkill.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvSkill.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSkill.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvSkill.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSkill.ColumnHeadersVisible = False
        Me.dgvSkill.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.dgvSkill.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvSkill.Location = New System.Drawing.Point(4, 20)
        Me.dgvSkill.MultiSelect = False
        Me.dgvSkill.Name = "dgvSkill"
        Me.dgvSkill.ReadOnly = True
        Me.dgvSkill.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvSkill.RowHeadersVisible = False
        Me.dgvSkill.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        dataGridViewCellStyle28.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.dgvSkill.RowsDefaultCellStyle = dataGridViewCellStyle28
        Me.dgvSkill.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvSkill.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvSkill.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvSkill.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSkill.ShowCellErrors = False
        Me.dgvSkill.ShowCellToolTips = False
        Me.dgvSkill.ShowEditingIcon = False
        Me.dgvSkill.ShowRowErrors = False
        Me.dgvSkill.Size = New System.Drawing.Size(292, 137)
        Me.dgvSkill.TabIndex = 104
        Me.dgvSkill.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 242.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Attack"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        dataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = dataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn2.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "MGC"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        dataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = dataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn3.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Refresh"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(Me.cmbChar)
        GroupBox5.Location = New System.Drawing.Point(4, 4)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(300, 44)
        GroupBox5.TabIndex = 316
        GroupBox5.TabStop = False
        GroupBox5.Text = "Character"
        '
        'cmbChar
        '
        Me.cmbChar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChar.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbChar.FormattingEnabled = True
        Me.cmbChar.Items.AddRange(New Object() {"Selmor", "Gordon", "Lylebyrd", "Lucia", "Earth Ele.", "Fire Ele.", "Water Ele.", "Wind Ele.", "Tae", "IncredwarP [Boss]"})
        Me.cmbChar.Location = New System.Drawing.Point(4, 16)
        Me.cmbChar.Name = "cmbChar"
        Me.cmbChar.Size = New System.Drawing.Size(292, 21)
        Me.cmbChar.TabIndex = 247
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbName)
        Me.GroupBox1.Controls.Add(Me.tbMaxMDef)
        Me.GroupBox1.Controls.Add(Me.tbMinMDef)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.tbMaxEva)
        Me.GroupBox1.Controls.Add(Me.tbDef)
        Me.GroupBox1.Controls.Add(Me.tbMinEva)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.tbMaxAcc)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Me.tbSpirit)
        Me.GroupBox1.Controls.Add(Me.cmbRow)
        Me.GroupBox1.Controls.Add(Me.cmbModel)
        Me.GroupBox1.Controls.Add(Me.tbAtk)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Label16)
        Me.GroupBox1.Controls.Add(Me.tbMinAcc)
        Me.GroupBox1.Controls.Add(Label24)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Me.tbMagic)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Me.tbInt)
        Me.GroupBox1.Controls.Add(Me.tbStam)
        Me.GroupBox1.Controls.Add(Label19)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.tbAgi)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Me.tbStr)
        Me.GroupBox1.Controls.Add(Me.tbMaxMP)
        Me.GroupBox1.Controls.Add(Me.tbMaxHP)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Label23)
        Me.GroupBox1.Controls.Add(Me.tbCurMP)
        Me.GroupBox1.Controls.Add(Me.tbCurHP)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 360)
        Me.GroupBox1.TabIndex = 216
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Info"
        '
        'tbName
        '
        Me.tbName.Location = New System.Drawing.Point(120, 44)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(116, 21)
        Me.tbName.TabIndex = 217
        '
        'tbMaxMDef
        '
        Me.tbMaxMDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxMDef.Enabled = False
        Me.tbMaxMDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMaxMDef.Location = New System.Drawing.Point(180, 332)
        Me.tbMaxMDef.Name = "tbMaxMDef"
        Me.tbMaxMDef.ReadOnly = True
        Me.tbMaxMDef.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxMDef.TabIndex = 225
        '
        'tbMinMDef
        '
        Me.tbMinMDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMinMDef.Enabled = False
        Me.tbMinMDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMinMDef.Location = New System.Drawing.Point(120, 332)
        Me.tbMinMDef.Name = "tbMinMDef"
        Me.tbMinMDef.ReadOnly = True
        Me.tbMinMDef.Size = New System.Drawing.Size(56, 22)
        Me.tbMinMDef.TabIndex = 224
        '
        'tbMaxEva
        '
        Me.tbMaxEva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxEva.Enabled = False
        Me.tbMaxEva.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMaxEva.Location = New System.Drawing.Point(180, 308)
        Me.tbMaxEva.Name = "tbMaxEva"
        Me.tbMaxEva.ReadOnly = True
        Me.tbMaxEva.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxEva.TabIndex = 222
        '
        'tbDef
        '
        Me.tbDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDef.Enabled = False
        Me.tbDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbDef.Location = New System.Drawing.Point(180, 260)
        Me.tbDef.Name = "tbDef"
        Me.tbDef.ReadOnly = True
        Me.tbDef.Size = New System.Drawing.Size(56, 22)
        Me.tbDef.TabIndex = 221
        '
        'tbMinEva
        '
        Me.tbMinEva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMinEva.Enabled = False
        Me.tbMinEva.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMinEva.Location = New System.Drawing.Point(120, 308)
        Me.tbMinEva.Name = "tbMinEva"
        Me.tbMinEva.ReadOnly = True
        Me.tbMinEva.Size = New System.Drawing.Size(56, 22)
        Me.tbMinEva.TabIndex = 219
        '
        'tbMaxAcc
        '
        Me.tbMaxAcc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxAcc.Enabled = False
        Me.tbMaxAcc.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMaxAcc.Location = New System.Drawing.Point(180, 284)
        Me.tbMaxAcc.Name = "tbMaxAcc"
        Me.tbMaxAcc.ReadOnly = True
        Me.tbMaxAcc.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxAcc.TabIndex = 217
        '
        'tbSpirit
        '
        Me.tbSpirit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSpirit.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSpirit.Location = New System.Drawing.Point(120, 212)
        Me.tbSpirit.Maximum = 99
        Me.tbSpirit.Name = "tbSpirit"
        Me.tbSpirit.Size = New System.Drawing.Size(56, 22)
        Me.tbSpirit.TabIndex = 216
        '
        'cmbRow
        '
        Me.cmbRow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRow.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbRow.FormattingEnabled = True
        Me.cmbRow.Location = New System.Drawing.Point(220, 20)
        Me.cmbRow.Name = "cmbRow"
        Me.cmbRow.Size = New System.Drawing.Size(76, 21)
        Me.cmbRow.TabIndex = 214
        '
        'cmbModel
        '
        Me.cmbModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModel.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbModel.FormattingEnabled = True
        Me.cmbModel.Location = New System.Drawing.Point(120, 20)
        Me.cmbModel.Name = "cmbModel"
        Me.cmbModel.Size = New System.Drawing.Size(96, 21)
        Me.cmbModel.TabIndex = 189
        '
        'tbAtk
        '
        Me.tbAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAtk.Enabled = False
        Me.tbAtk.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbAtk.Location = New System.Drawing.Point(120, 260)
        Me.tbAtk.Name = "tbAtk"
        Me.tbAtk.ReadOnly = True
        Me.tbAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbAtk.TabIndex = 212
        '
        'tbMinAcc
        '
        Me.tbMinAcc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMinAcc.Enabled = False
        Me.tbMinAcc.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMinAcc.Location = New System.Drawing.Point(120, 284)
        Me.tbMinAcc.Name = "tbMinAcc"
        Me.tbMinAcc.ReadOnly = True
        Me.tbMinAcc.Size = New System.Drawing.Size(56, 22)
        Me.tbMinAcc.TabIndex = 210
        '
        'tbMagic
        '
        Me.tbMagic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMagic.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMagic.Location = New System.Drawing.Point(120, 236)
        Me.tbMagic.Maximum = 99
        Me.tbMagic.Name = "tbMagic"
        Me.tbMagic.Size = New System.Drawing.Size(56, 22)
        Me.tbMagic.TabIndex = 208
        '
        'tbInt
        '
        Me.tbInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbInt.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbInt.Location = New System.Drawing.Point(120, 188)
        Me.tbInt.Maximum = 99
        Me.tbInt.Name = "tbInt"
        Me.tbInt.Size = New System.Drawing.Size(56, 22)
        Me.tbInt.TabIndex = 206
        '
        'tbStam
        '
        Me.tbStam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbStam.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbStam.Location = New System.Drawing.Point(120, 164)
        Me.tbStam.Maximum = 99
        Me.tbStam.Name = "tbStam"
        Me.tbStam.Size = New System.Drawing.Size(56, 22)
        Me.tbStam.TabIndex = 204
        '
        'tbAgi
        '
        Me.tbAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAgi.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbAgi.Location = New System.Drawing.Point(120, 140)
        Me.tbAgi.Maximum = 99
        Me.tbAgi.Name = "tbAgi"
        Me.tbAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbAgi.TabIndex = 202
        '
        'tbStr
        '
        Me.tbStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbStr.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbStr.Location = New System.Drawing.Point(120, 116)
        Me.tbStr.Maximum = 99
        Me.tbStr.Name = "tbStr"
        Me.tbStr.Size = New System.Drawing.Size(56, 22)
        Me.tbStr.TabIndex = 200
        '
        'tbMaxMP
        '
        Me.tbMaxMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxMP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMaxMP.Location = New System.Drawing.Point(180, 92)
        Me.tbMaxMP.Maximum = 999
        Me.tbMaxMP.Name = "tbMaxMP"
        Me.tbMaxMP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxMP.TabIndex = 195
        '
        'tbMaxHP
        '
        Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxHP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMaxHP.Location = New System.Drawing.Point(180, 68)
        Me.tbMaxHP.Maximum = 9999
        Me.tbMaxHP.Name = "tbMaxHP"
        Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHP.TabIndex = 193
        '
        'tbCurMP
        '
        Me.tbCurMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurMP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurMP.Location = New System.Drawing.Point(120, 92)
        Me.tbCurMP.Maximum = 999
        Me.tbCurMP.Name = "tbCurMP"
        Me.tbCurMP.ReadOnly = True
        Me.tbCurMP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurMP.TabIndex = 196
        '
        'tbCurHP
        '
        Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurHP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurHP.Location = New System.Drawing.Point(120, 68)
        Me.tbCurHP.Maximum = 9999
        Me.tbCurHP.Name = "tbCurHP"
        Me.tbCurHP.ReadOnly = True
        Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHP.TabIndex = 194
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbRHand)
        Me.GroupBox3.Controls.Add(Label21)
        Me.GroupBox3.Controls.Add(Me.cmbLHand)
        Me.GroupBox3.Controls.Add(Label22)
        Me.GroupBox3.Controls.Add(Label11)
        Me.GroupBox3.Controls.Add(Me.cmbHead)
        Me.GroupBox3.Controls.Add(Label12)
        Me.GroupBox3.Controls.Add(Label13)
        Me.GroupBox3.Controls.Add(Me.cmbBody)
        Me.GroupBox3.Controls.Add(Me.cmbHands)
        Me.GroupBox3.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 144)
        Me.GroupBox3.TabIndex = 313
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Equipment"
        '
        'cmbRHand
        '
        Me.cmbRHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRHand.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbRHand.FormattingEnabled = True
        Me.cmbRHand.Location = New System.Drawing.Point(120, 20)
        Me.cmbRHand.Name = "cmbRHand"
        Me.cmbRHand.Size = New System.Drawing.Size(176, 21)
        Me.cmbRHand.TabIndex = 2
        '
        'cmbLHand
        '
        Me.cmbLHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLHand.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbLHand.FormattingEnabled = True
        Me.cmbLHand.Location = New System.Drawing.Point(120, 44)
        Me.cmbLHand.Name = "cmbLHand"
        Me.cmbLHand.Size = New System.Drawing.Size(176, 21)
        Me.cmbLHand.TabIndex = 164
        '
        'cmbHead
        '
        Me.cmbHead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHead.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbHead.FormattingEnabled = True
        Me.cmbHead.Location = New System.Drawing.Point(120, 68)
        Me.cmbHead.Name = "cmbHead"
        Me.cmbHead.Size = New System.Drawing.Size(176, 21)
        Me.cmbHead.TabIndex = 165
        '
        'cmbBody
        '
        Me.cmbBody.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBody.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbBody.FormattingEnabled = True
        Me.cmbBody.Location = New System.Drawing.Point(120, 92)
        Me.cmbBody.Name = "cmbBody"
        Me.cmbBody.Size = New System.Drawing.Size(176, 21)
        Me.cmbBody.TabIndex = 166
        '
        'cmbHands
        '
        Me.cmbHands.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHands.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbHands.FormattingEnabled = True
        Me.cmbHands.Location = New System.Drawing.Point(120, 116)
        Me.cmbHands.Name = "cmbHands"
        Me.cmbHands.Size = New System.Drawing.Size(176, 21)
        Me.cmbHands.TabIndex = 167
        '
        'GBA_FF2_Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 520)
        Me.Controls.Add(GroupBox5)
        Me.Controls.Add(GroupBox4)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF2_Character"
        Me.Text = "Final Fantasy II (Import From VBA)"
        GroupBox2.ResumeLayout(False)
        CType(Me.dgvSpell, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox4.ResumeLayout(False)
        CType(Me.dgvSkill, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbModel As System.Windows.Forms.ComboBox
    Friend WithEvents tbAtk As Pandora.NumericUpDown
    Friend WithEvents tbMinAcc As Pandora.NumericUpDown
    Friend WithEvents tbMagic As Pandora.NumericUpDown
    Friend WithEvents tbInt As Pandora.NumericUpDown
    Friend WithEvents tbStam As Pandora.NumericUpDown
    Friend WithEvents tbAgi As Pandora.NumericUpDown
    Friend WithEvents tbStr As Pandora.NumericUpDown
    Friend WithEvents tbMaxMP As Pandora.NumericUpDown
    Friend WithEvents tbMaxHP As Pandora.NumericUpDown
    Friend WithEvents tbCurMP As Pandora.NumericUpDown
    Friend WithEvents tbCurHP As Pandora.NumericUpDown
    Friend WithEvents tbMaxMDef As Pandora.NumericUpDown
    Friend WithEvents tbMinMDef As Pandora.NumericUpDown
    Friend WithEvents tbMaxEva As Pandora.NumericUpDown
    Friend WithEvents tbDef As Pandora.NumericUpDown
    Friend WithEvents tbMinEva As Pandora.NumericUpDown
    Friend WithEvents tbMaxAcc As Pandora.NumericUpDown
    Friend WithEvents tbSpirit As Pandora.NumericUpDown
    Friend WithEvents cmbRow As System.Windows.Forms.ComboBox
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbRHand As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLHand As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHead As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBody As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHands As System.Windows.Forms.ComboBox
    Friend WithEvents tbSpellExp As Pandora.NumericUpDown
    Friend WithEvents tbSpellLevel As Pandora.NumericUpDown
    Friend WithEvents cmbSpell As System.Windows.Forms.ComboBox
    Friend WithEvents dgvSpell As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbSkillExp As Pandora.NumericUpDown
    Friend WithEvents tbSkillLevel As Pandora.NumericUpDown
    Friend WithEvents dgvSkill As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
End Class
End Namespace
