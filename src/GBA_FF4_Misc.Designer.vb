Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF4_Misc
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmbMagic = New System.Windows.Forms.ComboBox()
        Me.cmbCat = New System.Windows.Forms.ComboBox()
        Me.dgvMagic = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnBlack = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSummon = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnWhite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbParty5 = New System.Windows.Forms.ComboBox()
        Me.cmbParty4 = New System.Windows.Forms.ComboBox()
        Me.cmbParty3 = New System.Windows.Forms.ComboBox()
        Me.cmbParty2 = New System.Windows.Forms.ComboBox()
        Me.cmbParty1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbGil = New Pandora.NumericUpDown()
        Me.tbMins = New Pandora.NumericUpDown()
        Me.tbHours = New Pandora.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.tbMapCacheSize = New Pandora.NumericUpDown()
        Me.tbMapCacheY = New Pandora.NumericUpDown()
        Me.tbMapCacheX = New Pandora.NumericUpDown()
        Me.cmbMapCache = New System.Windows.Forms.ComboBox()
        Me.dgvMapCache = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbVehicle = New System.Windows.Forms.ComboBox()
        Me.cmbMap = New System.Windows.Forms.ComboBox()
        Me.tbPosY = New Pandora.NumericUpDown()
        Me.tbFacing = New Pandora.NumericUpDown()
        Me.tbPosX = New Pandora.NumericUpDown()
        Dim GroupBox5 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label9 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label12 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        GroupBox5.SuspendLayout()
        CType(Me.dgvMagic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgvMapCache, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(Label7)
        GroupBox5.Controls.Add(Me.cmbMagic)
        GroupBox5.Controls.Add(Label6)
        GroupBox5.Controls.Add(Me.cmbCat)
        GroupBox5.Controls.Add(Me.dgvMagic)
        GroupBox5.Location = New System.Drawing.Point(4, 228)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(300, 281)
        GroupBox5.TabIndex = 201
        GroupBox5.TabStop = False
        GroupBox5.Text = "Magic List"
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 252)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(116, 22)
        Label7.TabIndex = 226
        Label7.Text = "Magic List"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbMagic
        '
        Me.cmbMagic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMagic.FormattingEnabled = True
        Me.cmbMagic.Location = New System.Drawing.Point(120, 252)
        Me.cmbMagic.Name = "cmbMagic"
        Me.cmbMagic.Size = New System.Drawing.Size(176, 21)
        Me.cmbMagic.TabIndex = 225
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 228)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 224
        Label6.Text = "Category To Edit"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbCat
        '
        Me.cmbCat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCat.FormattingEnabled = True
        Me.cmbCat.Items.AddRange(New Object() {"Black Magic", "Summon Magic", "White Magic", "Lunar Song", "Lunar Magic", "<missing code 1> (patch)", "<missing code 2> (ANDed)", "<missing code 3>", "<missing code 4> (ANDed)", "<missing code 5>", "<missing code 6> (ORed)", "<missing code 7>"})
        Me.cmbCat.Location = New System.Drawing.Point(120, 228)
        Me.cmbCat.Name = "cmbCat"
        Me.cmbCat.Size = New System.Drawing.Size(176, 21)
        Me.cmbCat.TabIndex = 106
        '
        'dgvMagic
        '
        Me.dgvMagic.AllowUserToAddRows = False
        Me.dgvMagic.AllowUserToDeleteRows = False
        Me.dgvMagic.AllowUserToResizeColumns = False
        Me.dgvMagic.AllowUserToResizeRows = False
        Me.dgvMagic.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvMagic.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvMagic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMagic.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvMagic.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMagic.ColumnHeadersVisible = False
        Me.dgvMagic.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.dgvMagic.ContextMenuStrip = Me.cms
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
        Me.dgvMagic.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvMagic.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMagic.ShowCellErrors = False
        Me.dgvMagic.ShowCellToolTips = False
        Me.dgvMagic.ShowEditingIcon = False
        Me.dgvMagic.ShowRowErrors = False
        Me.dgvMagic.Size = New System.Drawing.Size(292, 205)
        Me.dgvMagic.TabIndex = 105
        Me.dgvMagic.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 240.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Command"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cms
        '
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBlack, Me.btnSummon, Me.btnWhite, Me.ToolStripSeparator1, Me.btnEmpty})
        Me.cms.Name = "cms"
        Me.cms.Size = New System.Drawing.Size(159, 120)
        '
        'btnBlack
        '
        Me.btnBlack.Name = "btnBlack"
        Me.btnBlack.Size = New System.Drawing.Size(158, 22)
        Me.btnBlack.Text = "Get All Black Magic"
        '
        'btnSummon
        '
        Me.btnSummon.Name = "btnSummon"
        Me.btnSummon.Size = New System.Drawing.Size(158, 22)
        Me.btnSummon.Text = "Get All Summon Magic"
        '
        'btnWhite
        '
        Me.btnWhite.Name = "btnWhite"
        Me.btnWhite.Size = New System.Drawing.Size(158, 22)
        Me.btnWhite.Text = "Get All White Magic"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(155, 6)
        '
        'btnEmpty
        '
        Me.btnEmpty.Name = "btnEmpty"
        Me.btnEmpty.Size = New System.Drawing.Size(158, 22)
        Me.btnEmpty.Text = "Empty List"
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 116)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 22)
        Label5.TabIndex = 242
        Label5.Text = "Last Used Boat"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(4, 92)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(116, 22)
        Label4.TabIndex = 240
        Label4.Text = "Playtime (Minutes)"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(4, 68)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(116, 22)
        Label3.TabIndex = 238
        Label3.Text = "Playtime (Hours)"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.Location = New System.Drawing.Point(4, 44)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(116, 22)
        Label2.TabIndex = 236
        Label2.Text = "Gil"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(4, 20)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(116, 22)
        Label1.TabIndex = 234
        Label1.Text = "Last Used Map"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.Location = New System.Drawing.Point(4, 44)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(116, 22)
        Label8.TabIndex = 212
        Label8.Text = "Facing"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.Location = New System.Drawing.Point(4, 20)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(116, 22)
        Label9.TabIndex = 210
        Label9.Text = "X-Coordinate"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(4, 376)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(116, 22)
        Label10.TabIndex = 248
        Label10.Text = "Show All/Item Ball ID"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(4, 44)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(116, 22)
        Label11.TabIndex = 246
        Label11.Text = ""
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(4, 68)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(116, 22)
        Label12.TabIndex = 244
        Label12.Text = "Show All/Item Ball ID"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Me.cmbParty5)
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Me.cmbParty4)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.cmbParty3)
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.cmbParty2)
        Me.GroupBox2.Controls.Add(Label1)
        Me.GroupBox2.Controls.Add(Me.cmbParty1)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 144)
        Me.GroupBox2.TabIndex = 200
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Miscellaneous Values"
        '
        'cmbParty5
        '
        Me.cmbParty5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbParty5.FormattingEnabled = True
        Me.cmbParty5.Location = New System.Drawing.Point(120, 116)
        Me.cmbParty5.Name = "cmbParty5"
        Me.cmbParty5.Size = New System.Drawing.Size(176, 21)
        Me.cmbParty5.TabIndex = 241
        '
        'cmbParty4
        '
        Me.cmbParty4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbParty4.FormattingEnabled = True
        Me.cmbParty4.Location = New System.Drawing.Point(120, 92)
        Me.cmbParty4.Name = "cmbParty4"
        Me.cmbParty4.Size = New System.Drawing.Size(176, 21)
        Me.cmbParty4.TabIndex = 239
        '
        'cmbParty3
        '
        Me.cmbParty3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbParty3.FormattingEnabled = True
        Me.cmbParty3.Location = New System.Drawing.Point(120, 68)
        Me.cmbParty3.Name = "cmbParty3"
        Me.cmbParty3.Size = New System.Drawing.Size(176, 21)
        Me.cmbParty3.TabIndex = 237
        '
        'cmbParty2
        '
        Me.cmbParty2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbParty2.FormattingEnabled = True
        Me.cmbParty2.Location = New System.Drawing.Point(120, 44)
        Me.cmbParty2.Name = "cmbParty2"
        Me.cmbParty2.Size = New System.Drawing.Size(176, 21)
        Me.cmbParty2.TabIndex = 235
        '
        'cmbParty1
        '
        Me.cmbParty1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbParty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbParty1.FormattingEnabled = True
        Me.cmbParty1.Location = New System.Drawing.Point(120, 20)
        Me.cmbParty1.Name = "cmbParty1"
        Me.cmbParty1.Size = New System.Drawing.Size(176, 21)
        Me.cmbParty1.TabIndex = 233
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbGil)
        Me.GroupBox1.Controls.Add(Me.tbMins)
        Me.GroupBox1.Controls.Add(Me.tbHours)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 72)
        Me.GroupBox1.TabIndex = 199
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Player Info"
        '
        'tbGil
        '
        Me.tbGil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbGil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbGil.Location = New System.Drawing.Point(120, 44)
        Me.tbGil.Maximum = 99999999
        Me.tbGil.Name = "tbGil"
        Me.tbGil.Size = New System.Drawing.Size(116, 22)
        Me.tbGil.TabIndex = 277
        '
        'tbMins
        '
        Me.tbMins.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMins.Location = New System.Drawing.Point(180, 20)
        Me.tbMins.Maximum = 59
        Me.tbMins.Name = "tbMins"
        Me.tbMins.Size = New System.Drawing.Size(56, 22)
        Me.tbMins.TabIndex = 276
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 20)
        Me.tbHours.Maximum = 99
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 275
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tbMapCacheSize)
        Me.GroupBox4.Controls.Add(Label10)
        Me.GroupBox4.Controls.Add(Me.tbMapCacheY)
        Me.GroupBox4.Controls.Add(Me.tbMapCacheX)
        Me.GroupBox4.Controls.Add(Me.cmbMapCache)
        Me.GroupBox4.Controls.Add(Me.dgvMapCache)
        Me.GroupBox4.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 408)
        Me.GroupBox4.TabIndex = 120
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Map Cache"
        '
        'tbMapCacheSize
        '
        Me.tbMapCacheSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMapCacheSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMapCacheSize.Location = New System.Drawing.Point(240, 376)
        Me.tbMapCacheSize.Name = "tbMapCacheSize"
        Me.tbMapCacheSize.ShowBar = False
        Me.tbMapCacheSize.Size = New System.Drawing.Size(56, 22)
        Me.tbMapCacheSize.TabIndex = 249
        '
        'tbMapCacheY
        '
        Me.tbMapCacheY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMapCacheY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMapCacheY.Location = New System.Drawing.Point(180, 376)
        Me.tbMapCacheY.Name = "tbMapCacheY"
        Me.tbMapCacheY.ShowBar = False
        Me.tbMapCacheY.Size = New System.Drawing.Size(56, 22)
        Me.tbMapCacheY.TabIndex = 246
        '
        'tbMapCacheX
        '
        Me.tbMapCacheX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMapCacheX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMapCacheX.Location = New System.Drawing.Point(120, 376)
        Me.tbMapCacheX.Name = "tbMapCacheX"
        Me.tbMapCacheX.ShowBar = False
        Me.tbMapCacheX.Size = New System.Drawing.Size(56, 22)
        Me.tbMapCacheX.TabIndex = 245
        '
        'cmbMapCache
        '
        Me.cmbMapCache.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMapCache.FormattingEnabled = True
        Me.cmbMapCache.Location = New System.Drawing.Point(4, 352)
        Me.cmbMapCache.Name = "cmbMapCache"
        Me.cmbMapCache.Size = New System.Drawing.Size(292, 21)
        Me.cmbMapCache.TabIndex = 117
        '
        'dgvMapCache
        '
        Me.dgvMapCache.AllowUserToDeleteRows = False
        Me.dgvMapCache.AllowUserToResizeColumns = False
        Me.dgvMapCache.AllowUserToResizeRows = False
        Me.dgvMapCache.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvMapCache.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvMapCache.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvMapCache.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvMapCache.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMapCache.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3, Me.Column2})
        Me.dgvMapCache.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvMapCache.Location = New System.Drawing.Point(4, 20)
        Me.dgvMapCache.MultiSelect = False
        Me.dgvMapCache.Name = "dgvMapCache"
        Me.dgvMapCache.ReadOnly = True
        Me.dgvMapCache.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvMapCache.RowHeadersVisible = False
        Me.dgvMapCache.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvMapCache.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvMapCache.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvMapCache.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvMapCache.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvMapCache.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvMapCache.ShowCellErrors = False
        Me.dgvMapCache.ShowCellToolTips = False
        Me.dgvMapCache.ShowEditingIcon = False
        Me.dgvMapCache.ShowRowErrors = False
        Me.dgvMapCache.Size = New System.Drawing.Size(292, 328)
        Me.dgvMapCache.TabIndex = 104
        Me.dgvMapCache.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 232.0!
        Me.Column1.HeaderText = "Map/Marker"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column3.FillWeight = 30.0!
        Me.Column3.HeaderText = "X"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column2.FillWeight = 30.0!
        Me.Column2.HeaderText = "Y"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Label11)
        Me.GroupBox3.Controls.Add(Me.cmbVehicle)
        Me.GroupBox3.Controls.Add(Label12)
        Me.GroupBox3.Controls.Add(Me.cmbMap)
        Me.GroupBox3.Controls.Add(Me.tbPosY)
        Me.GroupBox3.Controls.Add(Me.tbFacing)
        Me.GroupBox3.Controls.Add(Me.tbPosX)
        Me.GroupBox3.Location = New System.Drawing.Point(308, 416)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 96)
        Me.GroupBox3.TabIndex = 119
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Location"
        '
        'cmbVehicle
        '
        Me.cmbVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVehicle.Enabled = False
        Me.cmbVehicle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbVehicle.FormattingEnabled = True
        Me.cmbVehicle.Location = New System.Drawing.Point(120, 44)
        Me.cmbVehicle.Name = "cmbVehicle"
        Me.cmbVehicle.Size = New System.Drawing.Size(176, 21)
        Me.cmbVehicle.TabIndex = 245
        '
        'cmbMap
        '
        Me.cmbMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMap.FormattingEnabled = True
        Me.cmbMap.Location = New System.Drawing.Point(4, 20)
        Me.cmbMap.Name = "cmbMap"
        Me.cmbMap.Size = New System.Drawing.Size(292, 21)
        Me.cmbMap.TabIndex = 243
        '
        'tbPosY
        '
        Me.tbPosY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPosY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbPosY.Location = New System.Drawing.Point(180, 68)
        Me.tbPosY.Name = "tbPosY"
        Me.tbPosY.ShowBar = False
        Me.tbPosY.Size = New System.Drawing.Size(56, 22)
        Me.tbPosY.TabIndex = 213
        '
        'tbFacing
        '
        Me.tbFacing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFacing.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbFacing.Location = New System.Drawing.Point(240, 68)
        Me.tbFacing.Name = "tbFacing"
        Me.tbFacing.ShowBar = False
        Me.tbFacing.Size = New System.Drawing.Size(56, 22)
        Me.tbFacing.TabIndex = 214
        '
        'tbPosX
        '
        Me.tbPosX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPosX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbPosX.Location = New System.Drawing.Point(120, 68)
        Me.tbPosX.Name = "tbPosX"
        Me.tbPosX.ShowBar = False
        Me.tbPosX.Size = New System.Drawing.Size(56, 22)
        Me.tbPosX.TabIndex = 211
        '
        'GBA_FF4_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF4_Misc"
        Me.Text = "Final Fantasy IV: The 1993 SNES Port"
        GroupBox5.ResumeLayout(False)
        CType(Me.dgvMagic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.dgvMapCache, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbMagic As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCat As System.Windows.Forms.ComboBox
    Friend WithEvents dgvMagic As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbParty5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParty4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParty3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParty2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbParty1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbGil As Pandora.NumericUpDown
    Friend WithEvents tbMins As Pandora.NumericUpDown
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents tbMapCacheSize As Pandora.NumericUpDown
    Friend WithEvents tbMapCacheY As Pandora.NumericUpDown
    Friend WithEvents tbMapCacheX As Pandora.NumericUpDown
    Friend WithEvents cmbMapCache As System.Windows.Forms.ComboBox
    Friend WithEvents dgvMapCache As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbVehicle As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMap As System.Windows.Forms.ComboBox
    Friend WithEvents tbPosY As Pandora.NumericUpDown
    Friend WithEvents tbFacing As Pandora.NumericUpDown
    Friend WithEvents tbPosX As Pandora.NumericUpDown
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnBlack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSummon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnWhite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnEmpty As System.Windows.Forms.ToolStripMenuItem

End Class
End Namespace
