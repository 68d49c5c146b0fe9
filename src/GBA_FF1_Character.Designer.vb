Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF1_Character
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.cmbMagic3 = New System.Windows.Forms.ComboBox
        Me.cmbMagic2 = New System.Windows.Forms.ComboBox
        Me.cmbMagic1 = New System.Windows.Forms.ComboBox
        Me.dgvMagic = New System.Windows.Forms.DataGridView
        Me.Magic1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Magic2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Magic3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmbChar = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.clbAilments = New System.Windows.Forms.CheckedListBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tbName = New System.Windows.Forms.TextBox
        Me.cmbClass = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbWeapon = New System.Windows.Forms.ComboBox
        Me.cmbShield = New System.Windows.Forms.ComboBox
        Me.cmbHelm = New System.Windows.Forms.ComboBox
        Me.cmbArmor = New System.Windows.Forms.ComboBox
        Me.cmbGloves = New System.Windows.Forms.ComboBox
        Me.tbMagicLevel = New Pandora.NumericUpDown
        Me.tbExp = New Pandora.NumericUpDown
        Me.tbMaxMP = New Pandora.NumericUpDown
        Me.tbMaxHP = New Pandora.NumericUpDown
        Me.tbLevel = New Pandora.NumericUpDown
        Me.tbStr = New Pandora.NumericUpDown
        Me.tbCurMP = New Pandora.NumericUpDown
        Me.tbCurHP = New Pandora.NumericUpDown
        Me.tbStam = New Pandora.NumericUpDown
        Me.tbInt = New Pandora.NumericUpDown
        Me.tbAgi = New Pandora.NumericUpDown
        Me.tbEva = New Pandora.NumericUpDown
        Me.tbAcc = New Pandora.NumericUpDown
        Me.tbLuck = New Pandora.NumericUpDown
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim GroupBox9 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim GroupBox2 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox
        GroupBox9.SuspendLayout()
        CType(Me.dgvMagic, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(4, 40)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(116, 22)
        Label1.TabIndex = 188
        Label1.Text = "Class:"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.Location = New System.Drawing.Point(4, 16)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(116, 22)
        Label8.TabIndex = 185
        Label8.Text = "Level:"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        GroupBox9.Controls.Add(Me.cmbMagic3)
        GroupBox9.Controls.Add(Me.cmbMagic2)
        GroupBox9.Controls.Add(Me.cmbMagic1)
        GroupBox9.Controls.Add(Me.dgvMagic)
        GroupBox9.Location = New System.Drawing.Point(308, 148)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New System.Drawing.Size(300, 188)
        GroupBox9.TabIndex = 311
        GroupBox9.TabStop = False
        GroupBox9.Text = "Magic Slots"
        '
        'cmbMagic3
        '
        Me.cmbMagic3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMagic3.FormattingEnabled = True
        Me.cmbMagic3.Location = New System.Drawing.Point(200, 160)
        Me.cmbMagic3.Name = "cmbMagic3"
        Me.cmbMagic3.Size = New System.Drawing.Size(96, 21)
        Me.cmbMagic3.TabIndex = 119
        '
        'cmbMagic2
        '
        Me.cmbMagic2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMagic2.FormattingEnabled = True
        Me.cmbMagic2.Location = New System.Drawing.Point(100, 160)
        Me.cmbMagic2.Name = "cmbMagic2"
        Me.cmbMagic2.Size = New System.Drawing.Size(100, 21)
        Me.cmbMagic2.TabIndex = 118
        '
        'cmbMagic1
        '
        Me.cmbMagic1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMagic1.FormattingEnabled = True
        Me.cmbMagic1.Location = New System.Drawing.Point(4, 160)
        Me.cmbMagic1.Name = "cmbMagic1"
        Me.cmbMagic1.Size = New System.Drawing.Size(96, 21)
        Me.cmbMagic1.TabIndex = 117
        '
        'dgvMagic
        '
        Me.dgvMagic.AllowUserToDeleteRows = False
        Me.dgvMagic.AllowUserToResizeColumns = False
        Me.dgvMagic.AllowUserToResizeRows = False
        Me.dgvMagic.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvMagic.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvMagic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMagic.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvMagic.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMagic.ColumnHeadersVisible = False
        Me.dgvMagic.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Magic1, Me.Magic2, Me.Magic3})
        Me.dgvMagic.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvMagic.Location = New System.Drawing.Point(4, 20)
        Me.dgvMagic.MultiSelect = False
        Me.dgvMagic.Name = "dgvMagic"
        Me.dgvMagic.ReadOnly = True
        Me.dgvMagic.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvMagic.RowHeadersVisible = False
        Me.dgvMagic.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvMagic.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMagic.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvMagic.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMagic.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvMagic.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMagic.ShowCellErrors = False
        Me.dgvMagic.ShowCellToolTips = False
        Me.dgvMagic.ShowEditingIcon = False
        Me.dgvMagic.ShowRowErrors = False
        Me.dgvMagic.Size = New System.Drawing.Size(292, 137)
        Me.dgvMagic.TabIndex = 104
        Me.dgvMagic.TabStop = False
        Me.dgvMagic.Tag = "276, 310"
        '
        'Magic1
        '
        Me.Magic1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Magic1.FillWeight = 96.0!
        Me.Magic1.HeaderText = "Black Magic"
        Me.Magic1.Name = "Magic1"
        Me.Magic1.ReadOnly = True
        Me.Magic1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Magic1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Magic2
        '
        Me.Magic2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Magic2.FillWeight = 96.0!
        Me.Magic2.HeaderText = "White Magic"
        Me.Magic2.Name = "Magic2"
        Me.Magic2.ReadOnly = True
        Me.Magic2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Magic2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Magic3
        '
        Me.Magic3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Magic3.FillWeight = 96.0!
        Me.Magic3.HeaderText = "Lost"
        Me.Magic3.Name = "Magic3"
        Me.Magic3.ReadOnly = True
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(4, 112)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(116, 22)
        Label10.TabIndex = 185
        Label10.Text = "Feet:"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.Location = New System.Drawing.Point(4, 88)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(116, 22)
        Label9.TabIndex = 184
        Label9.Text = "Chest:"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.Location = New System.Drawing.Point(4, 64)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(116, 22)
        Label2.TabIndex = 183
        Label2.Text = "Head:"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(4, 40)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(116, 22)
        Label3.TabIndex = 182
        Label3.Text = "Off-Hand:"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(4, 16)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(116, 22)
        Label4.TabIndex = 188
        Label4.Text = "Main-Hand:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 160)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 22)
        Label5.TabIndex = 239
        Label5.Text = "Magic Slot #3:"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.Location = New System.Drawing.Point(4, 136)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(116, 22)
        Label16.TabIndex = 238
        Label16.Text = "Magic Slot #2:"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.Location = New System.Drawing.Point(4, 112)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(116, 22)
        Label15.TabIndex = 237
        Label15.Text = "Magic Slot #1:"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(4, 88)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(116, 22)
        Label14.TabIndex = 236
        Label14.Text = "Lost Magic:"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Label13.Location = New System.Drawing.Point(4, 64)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(116, 22)
        Label13.TabIndex = 240
        Label13.Text = "White Magic:"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(4, 280)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(116, 22)
        Label12.TabIndex = 244
        Label12.Text = "Magic Level:"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(4, 256)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(116, 22)
        Label11.TabIndex = 243
        Label11.Text = "Magic Points:"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 232)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(116, 22)
        Label7.TabIndex = 242
        Label7.Text = "Agility:"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 208)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 241
        Label6.Text = "Intelligence:"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(4, 184)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(116, 22)
        Label17.TabIndex = 245
        Label17.Text = "Stamina:"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.Location = New System.Drawing.Point(4, 304)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(116, 22)
        Label18.TabIndex = 246
        Label18.Text = "Strength:"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.cmbChar)
        GroupBox2.Location = New System.Drawing.Point(4, 4)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(300, 44)
        GroupBox2.TabIndex = 315
        GroupBox2.TabStop = False
        GroupBox2.Text = "Character Slot:"
        '
        'cmbChar
        '
        Me.cmbChar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbChar.FormattingEnabled = True
        Me.cmbChar.Items.AddRange(New Object() {"Fighter's Hall Lefty", "ThiefSILF Hall Lighty", "BlackBeltSife Hall Leighty", "RedMage Hall Leftrighty"})
        Me.cmbChar.Location = New System.Drawing.Point(4, 16)
        Me.cmbChar.Name = "cmbChar"
        Me.cmbChar.Size = New System.Drawing.Size(292, 21)
        Me.cmbChar.TabIndex = 247
        Me.cmbChar.Tag = "2076, 248"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.clbAilments)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 388)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 92)
        Me.GroupBox4.TabIndex = 314
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ailments:"
        '
        'clbAilments
        '
        Me.clbAilments.CheckOnClick = True
        Me.clbAilments.ColumnWidth = 144
        Me.clbAilments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbAilments.FormattingEnabled = True
        Me.clbAilments.Location = New System.Drawing.Point(4, 20)
        Me.clbAilments.MultiColumn = True
        Me.clbAilments.Name = "clbAilments"
        Me.clbAilments.Size = New System.Drawing.Size(292, 64)
        Me.clbAilments.TabIndex = 0
        Me.clbAilments.Tag = "254, 124"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Label12)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Label16)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Label14)
        Me.GroupBox1.Controls.Add(Label13)
        Me.GroupBox1.Controls.Add(Me.tbMagicLevel)
        Me.GroupBox1.Controls.Add(Me.tbExp)
        Me.GroupBox1.Controls.Add(Me.tbMaxMP)
        Me.GroupBox1.Controls.Add(Me.tbMaxHP)
        Me.GroupBox1.Controls.Add(Me.tbLevel)
        Me.GroupBox1.Controls.Add(Me.tbStr)
        Me.GroupBox1.Controls.Add(Me.tbCurMP)
        Me.GroupBox1.Controls.Add(Me.tbCurHP)
        Me.GroupBox1.Controls.Add(Me.tbStam)
        Me.GroupBox1.Controls.Add(Me.tbInt)
        Me.GroupBox1.Controls.Add(Me.tbAgi)
        Me.GroupBox1.Controls.Add(Me.tbEva)
        Me.GroupBox1.Controls.Add(Me.tbAcc)
        Me.GroupBox1.Controls.Add(Me.tbLuck)
        Me.GroupBox1.Controls.Add(Me.tbName)
        Me.GroupBox1.Controls.Add(Me.cmbClass)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 332)
        Me.GroupBox1.TabIndex = 313
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Properties:"
        '
        'tbName
        '
        Me.tbName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tbName.Location = New System.Drawing.Point(120, 16)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(176, 20)
        Me.tbName.TabIndex = 186
        Me.tbName.Tag = "2216, 253"
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Location = New System.Drawing.Point(120, 40)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(176, 21)
        Me.cmbClass.TabIndex = 189
        Me.cmbClass.Tag = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbWeapon)
        Me.GroupBox3.Controls.Add(Label10)
        Me.GroupBox3.Controls.Add(Me.cmbShield)
        Me.GroupBox3.Controls.Add(Label9)
        Me.GroupBox3.Controls.Add(Label2)
        Me.GroupBox3.Controls.Add(Me.cmbHelm)
        Me.GroupBox3.Controls.Add(Label3)
        Me.GroupBox3.Controls.Add(Label4)
        Me.GroupBox3.Controls.Add(Me.cmbArmor)
        Me.GroupBox3.Controls.Add(Me.cmbGloves)
        Me.GroupBox3.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 140)
        Me.GroupBox3.TabIndex = 312
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Equipment:"
        '
        'cmbWeapon
        '
        Me.cmbWeapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbWeapon.FormattingEnabled = True
        Me.cmbWeapon.Location = New System.Drawing.Point(120, 16)
        Me.cmbWeapon.Name = "cmbWeapon"
        Me.cmbWeapon.Size = New System.Drawing.Size(176, 21)
        Me.cmbWeapon.TabIndex = 2
        '
        'cmbShield
        '
        Me.cmbShield.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShield.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbShield.FormattingEnabled = True
        Me.cmbShield.Location = New System.Drawing.Point(120, 40)
        Me.cmbShield.Name = "cmbShield"
        Me.cmbShield.Size = New System.Drawing.Size(176, 21)
        Me.cmbShield.TabIndex = 164
        '
        'cmbHelm
        '
        Me.cmbHelm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHelm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbHelm.FormattingEnabled = True
        Me.cmbHelm.Location = New System.Drawing.Point(120, 64)
        Me.cmbHelm.Name = "cmbHelm"
        Me.cmbHelm.Size = New System.Drawing.Size(176, 21)
        Me.cmbHelm.TabIndex = 165
        '
        'cmbArmor
        '
        Me.cmbArmor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArmor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbArmor.FormattingEnabled = True
        Me.cmbArmor.Location = New System.Drawing.Point(120, 88)
        Me.cmbArmor.Name = "cmbArmor"
        Me.cmbArmor.Size = New System.Drawing.Size(176, 21)
        Me.cmbArmor.TabIndex = 166
        '
        'cmbGloves
        '
        Me.cmbGloves.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGloves.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbGloves.FormattingEnabled = True
        Me.cmbGloves.Location = New System.Drawing.Point(120, 112)
        Me.cmbGloves.Name = "cmbGloves"
        Me.cmbGloves.Size = New System.Drawing.Size(176, 21)
        Me.cmbGloves.TabIndex = 167
        '
        'tbMagicLevel
        '
        Me.tbMagicLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMagicLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMagicLevel.Location = New System.Drawing.Point(120, 136)
        Me.tbMagicLevel.Maximum = 8
        Me.tbMagicLevel.Name = "tbMagicLevel"
        Me.tbMagicLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbMagicLevel.TabIndex = 235
        Me.tbMagicLevel.Tag = "2093, 262"
        '
        'tbExp
        '
        Me.tbExp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbExp.Location = New System.Drawing.Point(180, 64)
        Me.tbExp.Maximum = 2000000
        Me.tbExp.Name = "tbExp"
        Me.tbExp.Size = New System.Drawing.Size(116, 22)
        Me.tbExp.TabIndex = 233
        Me.tbExp.Tag = "2219, 2239"
        '
        'tbMaxMP
        '
        Me.tbMaxMP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMaxMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMaxMP.Location = New System.Drawing.Point(180, 112)
        Me.tbMaxMP.Maximum = 999
        Me.tbMaxMP.Name = "tbMaxMP"
        Me.tbMaxMP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxMP.TabIndex = 232
        Me.tbMaxMP.Tag = "226, 259"
        '
        'tbMaxHP
        '
        Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMaxHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMaxHP.Location = New System.Drawing.Point(180, 88)
        Me.tbMaxHP.Maximum = 999
        Me.tbMaxHP.Name = "tbMaxHP"
        Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHP.TabIndex = 231
        Me.tbMaxHP.Tag = "221, 247"
        '
        'tbLevel
        '
        Me.tbLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbLevel.Location = New System.Drawing.Point(120, 64)
        Me.tbLevel.Maximum = 99
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbLevel.TabIndex = 230
        Me.tbLevel.Tag = "207, 248"
        '
        'tbStr
        '
        Me.tbStr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbStr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbStr.Location = New System.Drawing.Point(120, 160)
        Me.tbStr.Maximum = 99
        Me.tbStr.Name = "tbStr"
        Me.tbStr.Size = New System.Drawing.Size(56, 22)
        Me.tbStr.TabIndex = 229
        Me.tbStr.Tag = ""
        '
        'tbCurMP
        '
        Me.tbCurMP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbCurMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurMP.Location = New System.Drawing.Point(120, 112)
        Me.tbCurMP.Maximum = 999
        Me.tbCurMP.Name = "tbCurMP"
        Me.tbCurMP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurMP.TabIndex = 228
        Me.tbCurMP.Tag = "222, 247"
        '
        'tbCurHP
        '
        Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbCurHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurHP.Location = New System.Drawing.Point(120, 88)
        Me.tbCurHP.Maximum = 999
        Me.tbCurHP.Name = "tbCurHP"
        Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHP.TabIndex = 227
        Me.tbCurHP.Tag = "2093, 250"
        '
        'tbStam
        '
        Me.tbStam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbStam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbStam.Location = New System.Drawing.Point(120, 232)
        Me.tbStam.Maximum = 99
        Me.tbStam.Name = "tbStam"
        Me.tbStam.Size = New System.Drawing.Size(56, 22)
        Me.tbStam.TabIndex = 226
        '
        'tbInt
        '
        Me.tbInt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbInt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbInt.Location = New System.Drawing.Point(120, 208)
        Me.tbInt.Maximum = 99
        Me.tbInt.Name = "tbInt"
        Me.tbInt.Size = New System.Drawing.Size(56, 22)
        Me.tbInt.TabIndex = 225
        Me.tbInt.Tag = ""
        '
        'tbAgi
        '
        Me.tbAgi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAgi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAgi.Location = New System.Drawing.Point(120, 184)
        Me.tbAgi.Maximum = 99
        Me.tbAgi.Name = "tbAgi"
        Me.tbAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbAgi.TabIndex = 224
        Me.tbAgi.Tag = ""
        '
        'tbEva
        '
        Me.tbEva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbEva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbEva.Location = New System.Drawing.Point(120, 304)
        Me.tbEva.Name = "tbEva"
        Me.tbEva.Size = New System.Drawing.Size(56, 22)
        Me.tbEva.TabIndex = 223
        '
        'tbAcc
        '
        Me.tbAcc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAcc.Location = New System.Drawing.Point(120, 280)
        Me.tbAcc.Name = "tbAcc"
        Me.tbAcc.Size = New System.Drawing.Size(56, 22)
        Me.tbAcc.TabIndex = 222
        '
        'tbLuck
        '
        Me.tbLuck.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbLuck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbLuck.Location = New System.Drawing.Point(120, 256)
        Me.tbLuck.Maximum = 99
        Me.tbLuck.Name = "tbLuck"
        Me.tbLuck.Size = New System.Drawing.Size(56, 22)
        Me.tbLuck.TabIndex = 221
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(372, 384)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(120, 21)
        Me.NumericUpDown1.TabIndex = 316
        Me.NumericUpDown1.Tag = "373, 248"
        '
        'GBA_FF1_Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(GroupBox9)
        Me.Controls.Add(Me.GroupBox3)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF1_Character"
        Me.Text = "Form1"
        GroupBox9.ResumeLayout(False)
        CType(Me.dgvMagic, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents clbAilments As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbLevel As Pandora.NumericUpDown
    Friend WithEvents tbExp As Pandora.NumericUpDown
    Friend WithEvents tbMaxMP As Pandora.NumericUpDown
    Friend WithEvents tbMaxHP As Pandora.NumericUpDown
    Friend WithEvents tbStr As Pandora.NumericUpDown
    Friend WithEvents tbCurMP As Pandora.NumericUpDown
    Friend WithEvents tbCurHP As Pandora.NumericUpDown
    Friend WithEvents tbStam As Pandora.NumericUpDown
    Friend WithEvents tbInt As Pandora.NumericUpDown
    Friend WithEvents tbAgi As Pandora.NumericUpDown
    Friend WithEvents tbEva As Pandora.NumericUpDown
    Friend WithEvents tbAcc As Pandora.NumericUpDown
    Friend WithEvents tbLuck As Pandora.NumericUpDown
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMagic3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMagic2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMagic1 As System.Windows.Forms.ComboBox
    Friend WithEvents dgvMagic As System.Windows.Forms.DataGridView
    Friend WithEvents Magic1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Magic2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Magic3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbWeapon As System.Windows.Forms.ComboBox
    Friend WithEvents cmbShield As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHelm As System.Windows.Forms.ComboBox
    Friend WithEvents cmbArmor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGloves As System.Windows.Forms.ComboBox
    Friend WithEvents tbMagicLevel As Pandora.NumericUpDown
    Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
End Class
End Namespace
