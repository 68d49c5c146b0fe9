Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_GS_Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GBA_GS_Main))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tcMain = New System.Windows.Forms.TabControl()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnOpenBattery = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOpenVBA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnReload = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.cmbCurSave = New System.Windows.Forms.ToolStripComboBox()
        Me.btnHelp = New System.Windows.Forms.ToolStripButton()
        Me.gbStats = New System.Windows.Forms.GroupBox()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.cmbClass = New System.Windows.Forms.ComboBox()
        Me.tbExp = New Pandora.NumericUpDown()
        Me.tbBaseWaterResist = New Pandora.NumericUpDown()
        Me.tbCurWaterResist = New Pandora.NumericUpDown()
        Me.tbBaseWaterPower = New Pandora.NumericUpDown()
        Me.tbCurWaterPower = New Pandora.NumericUpDown()
        Me.tbBaseWindResist = New Pandora.NumericUpDown()
        Me.tbCurWindResist = New Pandora.NumericUpDown()
        Me.tbBaseWindPower = New Pandora.NumericUpDown()
        Me.tbCurWindPower = New Pandora.NumericUpDown()
        Me.tbBaseFireResist = New Pandora.NumericUpDown()
        Me.tbCurFireResist = New Pandora.NumericUpDown()
        Me.tbBaseFirePower = New Pandora.NumericUpDown()
        Me.tbCurFirePower = New Pandora.NumericUpDown()
        Me.tbBaseEarthResist = New Pandora.NumericUpDown()
        Me.tbCurEarthResist = New Pandora.NumericUpDown()
        Me.tbBaseEarthPower = New Pandora.NumericUpDown()
        Me.tbCurEarthPower = New Pandora.NumericUpDown()
        Me.tbBaseLuck = New Pandora.NumericUpDown()
        Me.tbCurLuck = New Pandora.NumericUpDown()
        Me.tbBaseAgi = New Pandora.NumericUpDown()
        Me.tbCurAgi = New Pandora.NumericUpDown()
        Me.tbBaseDef = New Pandora.NumericUpDown()
        Me.tbCurDef = New Pandora.NumericUpDown()
        Me.tbBaseAtk = New Pandora.NumericUpDown()
        Me.tbCurAtk = New Pandora.NumericUpDown()
        Me.tbMaxPP = New Pandora.NumericUpDown()
        Me.tbBasePP = New Pandora.NumericUpDown()
        Me.tbCurPP = New Pandora.NumericUpDown()
        Me.tbMaxHP = New Pandora.NumericUpDown()
        Me.tbBaseHP = New Pandora.NumericUpDown()
        Me.tbCurHP = New Pandora.NumericUpDown()
        Me.tbLevel = New Pandora.NumericUpDown()
        Me.gbInv = New System.Windows.Forms.GroupBox()
        Me.tbAmt = New Pandora.NumericUpDown()
        Me.cbEquipped = New System.Windows.Forms.CheckBox()
        Me.cmbInv = New System.Windows.Forms.ComboBox()
        Me.dgvInv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.gbPsy = New System.Windows.Forms.GroupBox()
        Me.cbClass = New System.Windows.Forms.CheckBox()
        Me.cmbPsy = New System.Windows.Forms.ComboBox()
        Me.dgvPsy = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.gbDjinn = New System.Windows.Forms.GroupBox()
        Me.clbJupiter = New System.Windows.Forms.CheckedListBox()
        Me.clbMars = New System.Windows.Forms.CheckedListBox()
        Me.clbMercury = New System.Windows.Forms.CheckedListBox()
        Me.clbVenus = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbFacing = New Pandora.NumericUpDown()
        Me.tbY = New Pandora.NumericUpDown()
        Me.tbPrevExit = New Pandora.NumericUpDown()
        Me.tbX = New Pandora.NumericUpDown()
        Me.tbMap = New Pandora.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbSec = New Pandora.NumericUpDown()
        Me.tbMin = New Pandora.NumericUpDown()
        Me.tbHours = New Pandora.NumericUpDown()
        Me.tbCoins = New Pandora.NumericUpDown()
        Dim TabPage1 As System.Windows.Forms.TabPage
        Dim TabPage4 As System.Windows.Forms.TabPage
        Dim TabPage3 As System.Windows.Forms.TabPage = New System.Windows.Forms.TabPage()
        Dim lblClass As System.Windows.Forms.Label
        Dim lblWaterResist As System.Windows.Forms.Label
        Dim lblWaterPower As System.Windows.Forms.Label
        Dim lblWindResist As System.Windows.Forms.Label
        Dim lblWindPower As System.Windows.Forms.Label
        Dim lblFireResist As System.Windows.Forms.Label
        Dim lblFirePower As System.Windows.Forms.Label
        Dim lblEarthResist As System.Windows.Forms.Label
        Dim lblEarthPower As System.Windows.Forms.Label
        Dim lblLuck As System.Windows.Forms.Label
        Dim lblAgi As System.Windows.Forms.Label
        Dim lblDef As System.Windows.Forms.Label
        Dim lblAtk As System.Windows.Forms.Label
        Dim lblPP As System.Windows.Forms.Label
        Dim lblName As System.Windows.Forms.Label
        Dim lblLevel As System.Windows.Forms.Label
        Dim lblHP As System.Windows.Forms.Label
        Dim lblPosition As System.Windows.Forms.Label
        Dim lblMap As System.Windows.Forms.Label
        Dim lblTime As System.Windows.Forms.Label
        Dim lblCoins As System.Windows.Forms.Label
        TabPage1 = New System.Windows.Forms.TabPage()
        TabPage4 = New System.Windows.Forms.TabPage()
        lblClass = New System.Windows.Forms.Label()
        lblWaterResist = New System.Windows.Forms.Label()
        lblWaterPower = New System.Windows.Forms.Label()
        lblWindResist = New System.Windows.Forms.Label()
        lblWindPower = New System.Windows.Forms.Label()
        lblFireResist = New System.Windows.Forms.Label()
        lblFirePower = New System.Windows.Forms.Label()
        lblEarthResist = New System.Windows.Forms.Label()
        lblEarthPower = New System.Windows.Forms.Label()
        lblLuck = New System.Windows.Forms.Label()
        lblAgi = New System.Windows.Forms.Label()
        lblDef = New System.Windows.Forms.Label()
        lblAtk = New System.Windows.Forms.Label()
        lblPP = New System.Windows.Forms.Label()
        lblName = New System.Windows.Forms.Label()
        lblLevel = New System.Windows.Forms.Label()
        lblHP = New System.Windows.Forms.Label()
        lblPosition = New System.Windows.Forms.Label()
        lblMap = New System.Windows.Forms.Label()
        lblTime = New System.Windows.Forms.Label()
        lblCoins = New System.Windows.Forms.Label()
        Me.tcMain.SuspendLayout()
        TabPage3.SuspendLayout()
        TabPage1.SuspendLayout()
        TabPage4.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.gbStats.SuspendLayout()
        Me.gbInv.SuspendLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPsy.SuspendLayout()
        CType(Me.dgvPsy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbDjinn.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcMain
        '
        Me.tcMain.Controls.Add(TabPage3)
        Me.tcMain.Controls.Add(TabPage1)
        Me.tcMain.Controls.Add(TabPage4)
        Me.tcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMain.Location = New System.Drawing.Point(0, 25)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(924, 547)
        Me.tcMain.TabIndex = 14
        '
        'TabPage3
        '
        TabPage3.BackColor = System.Drawing.SystemColors.Control
        TabPage3.Controls.Add(Me.gbInv)
        TabPage3.Controls.Add(Me.gbStats)
        TabPage3.Location = New System.Drawing.Point(4, 22)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New System.Drawing.Size(916, 521)
        TabPage3.TabIndex = 6
        TabPage3.Text = "Characters <GS>"
        '
        'TabPage1
        '
        TabPage1.BackColor = System.Drawing.SystemColors.Control
        TabPage1.Controls.Add(Me.gbDjinn)
        TabPage1.Controls.Add(Me.gbPsy)
        TabPage1.Location = New System.Drawing.Point(4, 22)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3)
        TabPage1.Size = New System.Drawing.Size(916, 521)
        TabPage1.TabIndex = 0
        TabPage1.Text = "Characters Stats (Common)"
        '
        'TabPage4
        '
        TabPage4.BackColor = System.Drawing.SystemColors.Control
        TabPage4.Controls.Add(Me.GroupBox1)
        TabPage4.Controls.Add(Me.GroupBox2)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(916, 521)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Game Data"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.cmbCurSave, Me.btnHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(924, 25)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenBattery, Me.btnOpenVBA, Me.ToolStripSeparator3, Me.btnReload, Me.ToolStripSeparator4, Me.btnSave, Me.btnSaveAs})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripDropDownButton1.Text = "File"
        '
        'btnOpenBattery
        '
        Me.btnOpenBattery.Name = "btnOpenBattery"
        Me.btnOpenBattery.Size = New System.Drawing.Size(179, 22)
        Me.btnOpenBattery.Text = "&Open Battery Save"
        '
        'btnOpenVBA
        '
        Me.btnOpenVBA.Name = "btnOpenVBA"
        Me.btnOpenVBA.Size = New System.Drawing.Size(179, 22)
        Me.btnOpenVBA.Text = "&Open VBA/other"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(176, 6)
        '
        'btnReload
        '
        Me.btnReload.Enabled = False
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(179, 22)
        Me.btnReload.Text = "&Reload (slot selection)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(176, 6)
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(179, 22)
        Me.btnSave.Text = "&Save"
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Enabled = False
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(179, 22)
        Me.btnSaveAs.Text = "Save &as"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripLabel1.Text = "Current Save:"
        '
        'cmbCurSave
        '
        Me.cmbCurSave.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCurSave.DropDownWidth = 300
        Me.cmbCurSave.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmbCurSave.Name = "cmbCurSave"
        Me.cmbCurSave.Size = New System.Drawing.Size(300, 25)
        '
        'btnHelp
        '
        Me.btnHelp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(60, 22)
        Me.btnHelp.Text = "Help"
        '
        'gbStats
        '
        Me.gbStats.Controls.Add(Me.tbName)
        Me.gbStats.Controls.Add(Me.cmbClass)
        Me.gbStats.Controls.Add(lblClass)
        Me.gbStats.Controls.Add(Me.tbExp)
        Me.gbStats.Controls.Add(Me.tbBaseWaterResist)
        Me.gbStats.Controls.Add(Me.tbCurWaterResist)
        Me.gbStats.Controls.Add(lblWaterResist)
        Me.gbStats.Controls.Add(Me.tbBaseWaterPower)
        Me.gbStats.Controls.Add(Me.tbCurWaterPower)
        Me.gbStats.Controls.Add(lblWaterPower)
        Me.gbStats.Controls.Add(Me.tbBaseWindResist)
        Me.gbStats.Controls.Add(Me.tbCurWindResist)
        Me.gbStats.Controls.Add(lblWindResist)
        Me.gbStats.Controls.Add(Me.tbBaseWindPower)
        Me.gbStats.Controls.Add(Me.tbCurWindPower)
        Me.gbStats.Controls.Add(lblWindPower)
        Me.gbStats.Controls.Add(Me.tbBaseFireResist)
        Me.gbStats.Controls.Add(Me.tbCurFireResist)
        Me.gbStats.Controls.Add(lblFireResist)
        Me.gbStats.Controls.Add(Me.tbBaseFirePower)
        Me.gbStats.Controls.Add(Me.tbCurFirePower)
        Me.gbStats.Controls.Add(lblFirePower)
        Me.gbStats.Controls.Add(Me.tbBaseEarthResist)
        Me.gbStats.Controls.Add(Me.tbCurEarthResist)
        Me.gbStats.Controls.Add(lblEarthResist)
        Me.gbStats.Controls.Add(Me.tbBaseEarthPower)
        Me.gbStats.Controls.Add(Me.tbCurEarthPower)
        Me.gbStats.Controls.Add(lblEarthPower)
        Me.gbStats.Controls.Add(Me.tbBaseLuck)
        Me.gbStats.Controls.Add(Me.tbCurLuck)
        Me.gbStats.Controls.Add(lblLuck)
        Me.gbStats.Controls.Add(Me.tbBaseAgi)
        Me.gbStats.Controls.Add(Me.tbCurAgi)
        Me.gbStats.Controls.Add(lblAgi)
        Me.gbStats.Controls.Add(Me.tbBaseDef)
        Me.gbStats.Controls.Add(Me.tbCurDef)
        Me.gbStats.Controls.Add(lblDef)
        Me.gbStats.Controls.Add(Me.tbBaseAtk)
        Me.gbStats.Controls.Add(Me.tbCurAtk)
        Me.gbStats.Controls.Add(lblAtk)
        Me.gbStats.Controls.Add(Me.tbMaxPP)
        Me.gbStats.Controls.Add(Me.tbBasePP)
        Me.gbStats.Controls.Add(Me.tbCurPP)
        Me.gbStats.Controls.Add(lblPP)
        Me.gbStats.Controls.Add(Me.tbMaxHP)
        Me.gbStats.Controls.Add(lblName)
        Me.gbStats.Controls.Add(Me.tbBaseHP)
        Me.gbStats.Controls.Add(Me.tbCurHP)
        Me.gbStats.Controls.Add(Me.tbLevel)
        Me.gbStats.Controls.Add(lblLevel)
        Me.gbStats.Controls.Add(lblHP)
        Me.gbStats.Enabled = False
        Me.gbStats.Location = New System.Drawing.Point(4, 4)
        Me.gbStats.Name = "gbStats"
        Me.gbStats.Size = New System.Drawing.Size(300, 428)
        Me.gbStats.TabIndex = 196
        Me.gbStats.TabStop = False
        Me.gbStats.Text = "Statistics"
        '
        'tbName
        '
        Me.tbName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbName.Location = New System.Drawing.Point(120, 16)
        Me.tbName.MaxLength = 8
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(176, 21)
        Me.tbName.TabIndex = 197
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.Enabled = False
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Location = New System.Drawing.Point(120, 64)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(176, 21)
        Me.cmbClass.TabIndex = 198
        '
        'lblClass
        '
        lblClass.Location = New System.Drawing.Point(4, 64)
        lblClass.Name = "lblClass"
        lblClass.Size = New System.Drawing.Size(116, 22)
        lblClass.TabIndex = 224
        lblClass.Text = "Class"
        lblClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbExp
        '
        Me.tbExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbExp.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbExp.Location = New System.Drawing.Point(180, 40)
        Me.tbExp.Maximum = 9999999
        Me.tbExp.Name = "tbExp"
        Me.tbExp.Size = New System.Drawing.Size(116, 22)
        Me.tbExp.TabIndex = 223
        '
        'tbBaseWaterResist
        '
        Me.tbBaseWaterResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWaterResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseWaterResist.Location = New System.Drawing.Point(120, 400)
        Me.tbBaseWaterResist.Maximum = 999
        Me.tbBaseWaterResist.Name = "tbBaseWaterResist"
        Me.tbBaseWaterResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWaterResist.TabIndex = 220
        '
        'tbCurWaterResist
        '
        Me.tbCurWaterResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWaterResist.Enabled = False
        Me.tbCurWaterResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurWaterResist.Location = New System.Drawing.Point(180, 400)
        Me.tbCurWaterResist.Maximum = 999
        Me.tbCurWaterResist.Name = "tbCurWaterResist"
        Me.tbCurWaterResist.ReadOnly = True
        Me.tbCurWaterResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWaterResist.TabIndex = 221
        '
        'lblWaterResist
        '
        lblWaterResist.Location = New System.Drawing.Point(4, 400)
        lblWaterResist.Name = "lblWaterResist"
        lblWaterResist.Size = New System.Drawing.Size(116, 22)
        lblWaterResist.TabIndex = 222
        lblWaterResist.Text = "Water Resist"
        lblWaterResist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseWaterPower
        '
        Me.tbBaseWaterPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWaterPower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseWaterPower.Location = New System.Drawing.Point(120, 376)
        Me.tbBaseWaterPower.Maximum = 999
        Me.tbBaseWaterPower.Name = "tbBaseWaterPower"
        Me.tbBaseWaterPower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWaterPower.TabIndex = 217
        '
        'tbCurWaterPower
        '
        Me.tbCurWaterPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWaterPower.Enabled = False
        Me.tbCurWaterPower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurWaterPower.Location = New System.Drawing.Point(180, 376)
        Me.tbCurWaterPower.Maximum = 999
        Me.tbCurWaterPower.Name = "tbCurWaterPower"
        Me.tbCurWaterPower.ReadOnly = True
        Me.tbCurWaterPower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWaterPower.TabIndex = 218
        '
        'lblWaterPower
        '
        lblWaterPower.Location = New System.Drawing.Point(4, 376)
        lblWaterPower.Name = "lblWaterPower"
        lblWaterPower.Size = New System.Drawing.Size(116, 22)
        lblWaterPower.TabIndex = 219
        lblWaterPower.Text = "Water Power"
        lblWaterPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseWindResist
        '
        Me.tbBaseWindResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWindResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseWindResist.Location = New System.Drawing.Point(120, 352)
        Me.tbBaseWindResist.Maximum = 999
        Me.tbBaseWindResist.Name = "tbBaseWindResist"
        Me.tbBaseWindResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWindResist.TabIndex = 214
        '
        'tbCurWindResist
        '
        Me.tbCurWindResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWindResist.Enabled = False
        Me.tbCurWindResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurWindResist.Location = New System.Drawing.Point(180, 352)
        Me.tbCurWindResist.Maximum = 999
        Me.tbCurWindResist.Name = "tbCurWindResist"
        Me.tbCurWindResist.ReadOnly = True
        Me.tbCurWindResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWindResist.TabIndex = 215
        '
        'lblWindResist
        '
        lblWindResist.Location = New System.Drawing.Point(4, 352)
        lblWindResist.Name = "lblWindResist"
        lblWindResist.Size = New System.Drawing.Size(116, 22)
        lblWindResist.TabIndex = 216
        lblWindResist.Text = "Wind Resist"
        lblWindResist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseWindPower
        '
        Me.tbBaseWindPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWindPower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseWindPower.Location = New System.Drawing.Point(120, 328)
        Me.tbBaseWindPower.Maximum = 999
        Me.tbBaseWindPower.Name = "tbBaseWindPower"
        Me.tbBaseWindPower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWindPower.TabIndex = 211
        '
        'tbCurWindPower
        '
        Me.tbCurWindPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWindPower.Enabled = False
        Me.tbCurWindPower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurWindPower.Location = New System.Drawing.Point(180, 328)
        Me.tbCurWindPower.Maximum = 999
        Me.tbCurWindPower.Name = "tbCurWindPower"
        Me.tbCurWindPower.ReadOnly = True
        Me.tbCurWindPower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWindPower.TabIndex = 212
        '
        'lblWindPower
        '
        lblWindPower.Location = New System.Drawing.Point(4, 328)
        lblWindPower.Name = "lblWindPower"
        lblWindPower.Size = New System.Drawing.Size(116, 22)
        lblWindPower.TabIndex = 213
        lblWindPower.Text = "Wind Power"
        lblWindPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseFireResist
        '
        Me.tbBaseFireResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseFireResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseFireResist.Location = New System.Drawing.Point(120, 304)
        Me.tbBaseFireResist.Maximum = 999
        Me.tbBaseFireResist.Name = "tbBaseFireResist"
        Me.tbBaseFireResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseFireResist.TabIndex = 208
        '
        'tbCurFireResist
        '
        Me.tbCurFireResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurFireResist.Enabled = False
        Me.tbCurFireResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurFireResist.Location = New System.Drawing.Point(180, 304)
        Me.tbCurFireResist.Maximum = 999
        Me.tbCurFireResist.Name = "tbCurFireResist"
        Me.tbCurFireResist.ReadOnly = True
        Me.tbCurFireResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurFireResist.TabIndex = 209
        '
        'lblFireResist
        '
        lblFireResist.Location = New System.Drawing.Point(4, 304)
        lblFireResist.Name = "lblFireResist"
        lblFireResist.Size = New System.Drawing.Size(116, 22)
        lblFireResist.TabIndex = 210
        lblFireResist.Text = "Fire Resist"
        lblFireResist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseFirePower
        '
        Me.tbBaseFirePower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseFirePower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseFirePower.Location = New System.Drawing.Point(120, 280)
        Me.tbBaseFirePower.Maximum = 999
        Me.tbBaseFirePower.Name = "tbBaseFirePower"
        Me.tbBaseFirePower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseFirePower.TabIndex = 205
        '
        'tbCurFirePower
        '
        Me.tbCurFirePower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurFirePower.Enabled = False
        Me.tbCurFirePower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurFirePower.Location = New System.Drawing.Point(180, 280)
        Me.tbCurFirePower.Maximum = 999
        Me.tbCurFirePower.Name = "tbCurFirePower"
        Me.tbCurFirePower.ReadOnly = True
        Me.tbCurFirePower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurFirePower.TabIndex = 206
        '
        'lblFirePower
        '
        lblFirePower.Location = New System.Drawing.Point(4, 280)
        lblFirePower.Name = "lblFirePower"
        lblFirePower.Size = New System.Drawing.Size(116, 22)
        lblFirePower.TabIndex = 207
        lblFirePower.Text = "Fire Power"
        lblFirePower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseEarthResist
        '
        Me.tbBaseEarthResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseEarthResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseEarthResist.Location = New System.Drawing.Point(120, 256)
        Me.tbBaseEarthResist.Maximum = 999
        Me.tbBaseEarthResist.Name = "tbBaseEarthResist"
        Me.tbBaseEarthResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseEarthResist.TabIndex = 202
        '
        'tbCurEarthResist
        '
        Me.tbCurEarthResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurEarthResist.Enabled = False
        Me.tbCurEarthResist.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurEarthResist.Location = New System.Drawing.Point(180, 256)
        Me.tbCurEarthResist.Maximum = 999
        Me.tbCurEarthResist.Name = "tbCurEarthResist"
        Me.tbCurEarthResist.ReadOnly = True
        Me.tbCurEarthResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurEarthResist.TabIndex = 203
        '
        'lblEarthResist
        '
        lblEarthResist.Location = New System.Drawing.Point(4, 256)
        lblEarthResist.Name = "lblEarthResist"
        lblEarthResist.Size = New System.Drawing.Size(116, 22)
        lblEarthResist.TabIndex = 204
        lblEarthResist.Text = "Earth Resist"
        lblEarthResist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseEarthPower
        '
        Me.tbBaseEarthPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseEarthPower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseEarthPower.Location = New System.Drawing.Point(120, 232)
        Me.tbBaseEarthPower.Maximum = 999
        Me.tbBaseEarthPower.Name = "tbBaseEarthPower"
        Me.tbBaseEarthPower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseEarthPower.TabIndex = 199
        '
        'tbCurEarthPower
        '
        Me.tbCurEarthPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurEarthPower.Enabled = False
        Me.tbCurEarthPower.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurEarthPower.Location = New System.Drawing.Point(180, 232)
        Me.tbCurEarthPower.Maximum = 999
        Me.tbCurEarthPower.Name = "tbCurEarthPower"
        Me.tbCurEarthPower.ReadOnly = True
        Me.tbCurEarthPower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurEarthPower.TabIndex = 200
        '
        'lblEarthPower
        '
        lblEarthPower.Location = New System.Drawing.Point(4, 232)
        lblEarthPower.Name = "lblEarthPower"
        lblEarthPower.Size = New System.Drawing.Size(116, 22)
        lblEarthPower.TabIndex = 201
        lblEarthPower.Text = "Earth Power"
        lblEarthPower.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseLuck
        '
        Me.tbBaseLuck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseLuck.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseLuck.Location = New System.Drawing.Point(120, 208)
        Me.tbBaseLuck.Maximum = 99
        Me.tbBaseLuck.Name = "tbBaseLuck"
        Me.tbBaseLuck.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseLuck.TabIndex = 196
        '
        'tbCurLuck
        '
        Me.tbCurLuck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurLuck.Enabled = False
        Me.tbCurLuck.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurLuck.Location = New System.Drawing.Point(180, 208)
        Me.tbCurLuck.Maximum = 99
        Me.tbCurLuck.Name = "tbCurLuck"
        Me.tbCurLuck.ReadOnly = True
        Me.tbCurLuck.Size = New System.Drawing.Size(56, 22)
        Me.tbCurLuck.TabIndex = 197
        '
        'lblLuck
        '
        lblLuck.Location = New System.Drawing.Point(4, 208)
        lblLuck.Name = "lblLuck"
        lblLuck.Size = New System.Drawing.Size(116, 22)
        lblLuck.TabIndex = 198
        lblLuck.Text = "Luck"
        lblLuck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseAgi
        '
        Me.tbBaseAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseAgi.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseAgi.Location = New System.Drawing.Point(120, 184)
        Me.tbBaseAgi.Maximum = 999
        Me.tbBaseAgi.Name = "tbBaseAgi"
        Me.tbBaseAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseAgi.TabIndex = 193
        '
        'tbCurAgi
        '
        Me.tbCurAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurAgi.Enabled = False
        Me.tbCurAgi.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurAgi.Location = New System.Drawing.Point(180, 184)
        Me.tbCurAgi.Maximum = 999
        Me.tbCurAgi.Name = "tbCurAgi"
        Me.tbCurAgi.ReadOnly = True
        Me.tbCurAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbCurAgi.TabIndex = 194
        '
        'lblAgi
        '
        lblAgi.Location = New System.Drawing.Point(4, 184)
        lblAgi.Name = "lblAgi"
        lblAgi.Size = New System.Drawing.Size(116, 22)
        lblAgi.TabIndex = 195
        lblAgi.Text = "Agility"
        lblAgi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseDef
        '
        Me.tbBaseDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseDef.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseDef.Location = New System.Drawing.Point(120, 160)
        Me.tbBaseDef.Maximum = 999
        Me.tbBaseDef.Name = "tbBaseDef"
        Me.tbBaseDef.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseDef.TabIndex = 190
        '
        'tbCurDef
        '
        Me.tbCurDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurDef.Enabled = False
        Me.tbCurDef.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurDef.Location = New System.Drawing.Point(180, 160)
        Me.tbCurDef.Maximum = 999
        Me.tbCurDef.Name = "tbCurDef"
        Me.tbCurDef.ReadOnly = True
        Me.tbCurDef.Size = New System.Drawing.Size(56, 22)
        Me.tbCurDef.TabIndex = 191
        '
        'lblDef
        '
        lblDef.Location = New System.Drawing.Point(4, 160)
        lblDef.Name = "lblDef"
        lblDef.Size = New System.Drawing.Size(116, 22)
        lblDef.TabIndex = 192
        lblDef.Text = "Defense"
        lblDef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseAtk
        '
        Me.tbBaseAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseAtk.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseAtk.Location = New System.Drawing.Point(120, 136)
        Me.tbBaseAtk.Maximum = 999
        Me.tbBaseAtk.Name = "tbBaseAtk"
        Me.tbBaseAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseAtk.TabIndex = 187
        '
        'tbCurAtk
        '
        Me.tbCurAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurAtk.Enabled = False
        Me.tbCurAtk.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurAtk.Location = New System.Drawing.Point(180, 136)
        Me.tbCurAtk.Maximum = 999
        Me.tbCurAtk.Name = "tbCurAtk"
        Me.tbCurAtk.ReadOnly = True
        Me.tbCurAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbCurAtk.TabIndex = 188
        '
        'lblAtk
        '
        lblAtk.Location = New System.Drawing.Point(4, 136)
        lblAtk.Name = "lblAtk"
        lblAtk.Size = New System.Drawing.Size(116, 22)
        lblAtk.TabIndex = 189
        lblAtk.Text = "Attack"
        lblAtk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMaxPP
        '
        Me.tbMaxPP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxPP.Enabled = False
        Me.tbMaxPP.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbMaxPP.Location = New System.Drawing.Point(240, 112)
        Me.tbMaxPP.Maximum = 999
        Me.tbMaxPP.Name = "tbMaxPP"
        Me.tbMaxPP.ReadOnly = True
        Me.tbMaxPP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxPP.TabIndex = 186
        '
        'tbBasePP
        '
        Me.tbBasePP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBasePP.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBasePP.Location = New System.Drawing.Point(120, 112)
        Me.tbBasePP.Maximum = 999
        Me.tbBasePP.Name = "tbBasePP"
        Me.tbBasePP.Size = New System.Drawing.Size(56, 22)
        Me.tbBasePP.TabIndex = 183
        '
        'tbCurPP
        '
        Me.tbCurPP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurPP.Enabled = False
        Me.tbCurPP.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurPP.Location = New System.Drawing.Point(180, 112)
        Me.tbCurPP.Maximum = 999
        Me.tbCurPP.Name = "tbCurPP"
        Me.tbCurPP.ReadOnly = True
        Me.tbCurPP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurPP.TabIndex = 184
        '
        'lblPP
        '
        lblPP.Location = New System.Drawing.Point(4, 112)
        lblPP.Name = "lblPP"
        lblPP.Size = New System.Drawing.Size(116, 22)
        lblPP.TabIndex = 185
        lblPP.Text = "PP"
        lblPP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMaxHP
        '
        Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxHP.Enabled = False
        Me.tbMaxHP.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbMaxHP.Location = New System.Drawing.Point(240, 88)
        Me.tbMaxHP.Maximum = 1999
        Me.tbMaxHP.Name = "tbMaxHP"
        Me.tbMaxHP.ReadOnly = True
        Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHP.TabIndex = 182
        '
        'lblName
        '
        lblName.Location = New System.Drawing.Point(4, 16)
        lblName.Name = "lblName"
        lblName.Size = New System.Drawing.Size(116, 22)
        lblName.TabIndex = 174
        lblName.Text = "Name"
        lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbBaseHP
        '
        Me.tbBaseHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseHP.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbBaseHP.Location = New System.Drawing.Point(120, 88)
        Me.tbBaseHP.Maximum = 1999
        Me.tbBaseHP.Name = "tbBaseHP"
        Me.tbBaseHP.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseHP.TabIndex = 147
        '
        'tbCurHP
        '
        Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurHP.Enabled = False
        Me.tbCurHP.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCurHP.Location = New System.Drawing.Point(180, 88)
        Me.tbCurHP.Maximum = 1999
        Me.tbCurHP.Name = "tbCurHP"
        Me.tbCurHP.ReadOnly = True
        Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHP.TabIndex = 148
        '
        'tbLevel
        '
        Me.tbLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbLevel.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbLevel.Location = New System.Drawing.Point(120, 40)
        Me.tbLevel.Maximum = 99
        Me.tbLevel.Minimum = 1
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbLevel.TabIndex = 165
        Me.tbLevel.Value = 1
        '
        'lblLevel
        '
        lblLevel.Location = New System.Drawing.Point(4, 40)
        lblLevel.Name = "lblLevel"
        lblLevel.Size = New System.Drawing.Size(116, 22)
        lblLevel.TabIndex = 175
        lblLevel.Text = "Level / Exp"
        lblLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHP
        '
        lblHP.Location = New System.Drawing.Point(4, 88)
        lblHP.Name = "lblHP"
        lblHP.Size = New System.Drawing.Size(116, 22)
        lblHP.TabIndex = 176
        lblHP.Text = "HP"
        lblHP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbInv
        '
        Me.gbInv.Controls.Add(Me.tbAmt)
        Me.gbInv.Controls.Add(Me.cbEquipped)
        Me.gbInv.Controls.Add(Me.cmbInv)
        Me.gbInv.Controls.Add(Me.dgvInv)
        Me.gbInv.Location = New System.Drawing.Point(308, 4)
        Me.gbInv.Name = "gbInv"
        Me.gbInv.Size = New System.Drawing.Size(300, 336)
        Me.gbInv.TabIndex = 197
        Me.gbInv.TabStop = False
        Me.gbInv.Text = "Djinn && Items"
        '
        'tbAmt
        '
        Me.tbAmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAmt.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbAmt.Location = New System.Drawing.Point(232, 292)
        Me.tbAmt.Maximum = 30
        Me.tbAmt.Name = "tbAmt"
        Me.tbAmt.Size = New System.Drawing.Size(56, 22)
        Me.tbAmt.TabIndex = 197
        '
        'cbEquipped
        '
        Me.cbEquipped.AutoSize = True
        Me.cbEquipped.Location = New System.Drawing.Point(4, 316)
        Me.cbEquipped.Name = "cbEquipped"
        Me.cbEquipped.Size = New System.Drawing.Size(70, 17)
        Me.cbEquipped.TabIndex = 197
        Me.cbEquipped.Text = "Equipped"
        Me.cbEquipped.UseVisualStyleBackColor = True
        '
        'cmbInv
        '
        Me.cmbInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInv.FormattingEnabled = True
        Me.cmbInv.Location = New System.Drawing.Point(4, 292)
        Me.cmbInv.Name = "cmbInv"
        Me.cmbInv.Size = New System.Drawing.Size(224, 21)
        Me.cmbInv.TabIndex = 117
        '
        'dgvInv
        '
        Me.dgvInv.AllowUserToAddRows = False
        Me.dgvInv.AllowUserToDeleteRows = False
        Me.dgvInv.AllowUserToResizeColumns = False
        Me.dgvInv.AllowUserToResizeRows = False
        Me.dgvInv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvInv.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvInv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvInv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvInv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInv.ColumnHeadersVisible = False
        Me.dgvInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3, Me.EquipColumn})
        Me.dgvInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInv.Location = New System.Drawing.Point(4, 16)
        Me.dgvInv.MultiSelect = False
        Me.dgvInv.Name = "dgvInv"
        Me.dgvInv.ReadOnly = True
        Me.dgvInv.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvInv.RowHeadersVisible = False
        Me.dgvInv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.dgvInv.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvInv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInv.ShowCellErrors = False
        Me.dgvInv.ShowCellToolTips = False
        Me.dgvInv.ShowEditingIcon = False
        Me.dgvInv.ShowRowErrors = False
        Me.dgvInv.Size = New System.Drawing.Size(292, 272)
        Me.dgvInv.TabIndex = 104
        Me.dgvInv.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 180.0!
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = "Qty"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'EquipColumn
        '
        Me.EquipColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EquipColumn.FillWeight = 20.0!
        Me.EquipColumn.HeaderText = "Equip"
        Me.EquipColumn.Name = "EquipColumn"
        Me.EquipColumn.ReadOnly = True
        Me.EquipColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'gbPsy
        '
        Me.gbPsy.Controls.Add(Me.cbClass)
        Me.gbPsy.Controls.Add(Me.cmbPsy)
        Me.gbPsy.Controls.Add(Me.dgvPsy)
        Me.gbPsy.Location = New System.Drawing.Point(4, 4)
        Me.gbPsy.Name = "gbPsy"
        Me.gbPsy.Size = New System.Drawing.Size(300, 484)
        Me.gbPsy.TabIndex = 200
        Me.gbPsy.TabStop = False
        Me.gbPsy.Text = "Psynergy"
        '
        'cbClass
        '
        Me.cbClass.Location = New System.Drawing.Point(168, 456)
        Me.cbClass.Name = "cbClass"
        Me.cbClass.Size = New System.Drawing.Size(120, 21)
        Me.cbClass.TabIndex = 197
        Me.cbClass.Text = "Class psy"
        Me.cbClass.UseVisualStyleBackColor = True
        '
        'cmbPsy
        '
        Me.cmbPsy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPsy.FormattingEnabled = True
        Me.cmbPsy.Location = New System.Drawing.Point(4, 456)
        Me.cmbPsy.Name = "cmbPsy"
        Me.cmbPsy.Size = New System.Drawing.Size(160, 21)
        Me.cmbPsy.TabIndex = 117
        '
        'dgvPsy
        '
        Me.dgvPsy.AllowUserToAddRows = False
        Me.dgvPsy.AllowUserToDeleteRows = False
        Me.dgvPsy.AllowUserToResizeColumns = False
        Me.dgvPsy.AllowUserToResizeRows = False
        Me.dgvPsy.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvPsy.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvPsy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvPsy.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvPsy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPsy.ColumnHeadersVisible = False
        Me.dgvPsy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column2})
        Me.dgvPsy.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPsy.Location = New System.Drawing.Point(4, 16)
        Me.dgvPsy.MultiSelect = False
        Me.dgvPsy.Name = "dgvPsy"
        Me.dgvPsy.ReadOnly = True
        Me.dgvPsy.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvPsy.RowHeadersVisible = False
        Me.dgvPsy.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.dgvPsy.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPsy.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPsy.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPsy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvPsy.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPsy.ShowCellErrors = False
        Me.dgvPsy.ShowCellToolTips = False
        Me.dgvPsy.ShowEditingIcon = False
        Me.dgvPsy.ShowRowErrors = False
        Me.dgvPsy.Size = New System.Drawing.Size(292, 434)
        Me.dgvPsy.TabIndex = 104
        Me.dgvPsy.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 180.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Psynergy"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 20.0!
        Me.Column2.HeaderText = "Active"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'gbDjinn
        '
        Me.gbDjinn.Controls.Add(Me.clbJupiter)
        Me.gbDjinn.Controls.Add(Me.clbMars)
        Me.gbDjinn.Controls.Add(Me.clbMercury)
        Me.gbDjinn.Controls.Add(Me.clbVenus)
        Me.gbDjinn.Location = New System.Drawing.Point(552, 8)
        Me.gbDjinn.Name = "gbDjinn"
        Me.gbDjinn.Size = New System.Drawing.Size(300, 244)
        Me.gbDjinn.TabIndex = 204
        Me.gbDjinn.TabStop = False
        Me.gbDjinn.Text = "Djinn"
        '
        'clbJupiter
        '
        Me.clbJupiter.CheckOnClick = True
        Me.clbJupiter.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.clbJupiter.FormattingEnabled = True
        Me.clbJupiter.Items.AddRange(New Object() {"Golem", "Forge", "Fugue", "Kite", "Torch", "Surge", "Crystal"})
        Me.clbJupiter.Location = New System.Drawing.Point(152, 128)
        Me.clbJupiter.Name = "clbJupiter"
        Me.clbJupiter.Size = New System.Drawing.Size(144, 109)
        Me.clbJupiter.TabIndex = 113
        '
        'clbMars
        '
        Me.clbMars.CheckOnClick = True
        Me.clbMars.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.clbMars.FormattingEnabled = True
        Me.clbMars.Items.AddRange(New Object() {"Gale", "Echo", "Fever", "Bane", "Slate", "Breeze", "Mud"})
        Me.clbMars.Location = New System.Drawing.Point(4, 128)
        Me.clbMars.Name = "clbMars"
        Me.clbMars.Size = New System.Drawing.Size(144, 109)
        Me.clbMars.TabIndex = 112
        '
        'clbMercury
        '
        Me.clbMercury.CheckOnClick = True
        Me.clbMercury.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.clbMercury.FormattingEnabled = True
        Me.clbMercury.Items.AddRange(New Object() {"Spritz", "Sap", "Ooze", "Balm", "Tonic", "Tech", "Tidal"})
        Me.clbMercury.Location = New System.Drawing.Point(152, 16)
        Me.clbMercury.Name = "clbMercury"
        Me.clbMercury.Size = New System.Drawing.Size(144, 109)
        Me.clbMercury.TabIndex = 111
        '
        'clbVenus
        '
        Me.clbVenus.CheckOnClick = True
        Me.clbVenus.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.clbVenus.FormattingEnabled = True
        Me.clbVenus.Items.AddRange(New Object() {"Granite", "Quartz", "Steel", "Flint", "Fury", "Salt", "Coal"})
        Me.clbVenus.Location = New System.Drawing.Point(4, 16)
        Me.clbVenus.Name = "clbVenus"
        Me.clbVenus.Size = New System.Drawing.Size(144, 109)
        Me.clbVenus.TabIndex = 110
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbFacing)
        Me.GroupBox1.Controls.Add(Me.tbY)
        Me.GroupBox1.Controls.Add(Me.tbPrevExit)
        Me.GroupBox1.Controls.Add(Me.tbX)
        Me.GroupBox1.Controls.Add(lblPosition)
        Me.GroupBox1.Controls.Add(Me.tbMap)
        Me.GroupBox1.Controls.Add(lblMap)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 72)
        Me.GroupBox1.TabIndex = 203
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Location/Additional stats"
        '
        'tbFacing
        '
        Me.tbFacing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFacing.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbFacing.Location = New System.Drawing.Point(240, 44)
        Me.tbFacing.Name = "tbFacing"
        Me.tbFacing.Size = New System.Drawing.Size(56, 22)
        Me.tbFacing.TabIndex = 180
        '
        'tbY
        '
        Me.tbY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbY.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbY.Hexadecimal = True
        Me.tbY.Location = New System.Drawing.Point(180, 44)
        Me.tbY.Maximum = 65535
        Me.tbY.Name = "tbY"
        Me.tbY.Size = New System.Drawing.Size(56, 22)
        Me.tbY.TabIndex = 179
        '
        'tbPrevExit
        '
        Me.tbPrevExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPrevExit.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbPrevExit.Location = New System.Drawing.Point(180, 20)
        Me.tbPrevExit.Name = "tbPrevExit"
        Me.tbPrevExit.Size = New System.Drawing.Size(56, 22)
        Me.tbPrevExit.TabIndex = 178
        '
        'tbX
        '
        Me.tbX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbX.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbX.Hexadecimal = True
        Me.tbX.Location = New System.Drawing.Point(120, 44)
        Me.tbX.Maximum = 65535
        Me.tbX.Name = "tbX"
        Me.tbX.Size = New System.Drawing.Size(56, 22)
        Me.tbX.TabIndex = 176
        '
        'lblPosition
        '
        lblPosition.Location = New System.Drawing.Point(4, 44)
        lblPosition.Name = "lblPosition"
        lblPosition.Size = New System.Drawing.Size(116, 22)
        lblPosition.TabIndex = 177
        lblPosition.Text = "Location/Additional stats"
        lblPosition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMap
        '
        Me.tbMap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMap.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbMap.Location = New System.Drawing.Point(120, 20)
        Me.tbMap.Name = "tbMap"
        Me.tbMap.Size = New System.Drawing.Size(56, 22)
        Me.tbMap.TabIndex = 165
        '
        'lblMap
        '
        lblMap.Location = New System.Drawing.Point(4, 20)
        lblMap.Name = "lblMap"
        lblMap.Size = New System.Drawing.Size(116, 22)
        lblMap.TabIndex = 175
        lblMap.Text = "Map / Previous Exit"
        lblMap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tbSec)
        Me.GroupBox2.Controls.Add(Me.tbMin)
        Me.GroupBox2.Controls.Add(Me.tbHours)
        Me.GroupBox2.Controls.Add(lblTime)
        Me.GroupBox2.Controls.Add(Me.tbCoins)
        Me.GroupBox2.Controls.Add(lblCoins)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 72)
        Me.GroupBox2.TabIndex = 202
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Game Data"
        '
        'tbSec
        '
        Me.tbSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSec.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbSec.Location = New System.Drawing.Point(240, 44)
        Me.tbSec.Maximum = 59
        Me.tbSec.Name = "tbSec"
        Me.tbSec.Size = New System.Drawing.Size(56, 22)
        Me.tbSec.TabIndex = 179
        '
        'tbMin
        '
        Me.tbMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMin.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbMin.Location = New System.Drawing.Point(180, 44)
        Me.tbMin.Maximum = 59
        Me.tbMin.Name = "tbMin"
        Me.tbMin.Size = New System.Drawing.Size(56, 22)
        Me.tbMin.TabIndex = 178
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbHours.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 44)
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 176
        '
        'lblTime
        '
        lblTime.Location = New System.Drawing.Point(4, 44)
        lblTime.Name = "lblTime"
        lblTime.Size = New System.Drawing.Size(116, 22)
        lblTime.TabIndex = 177
        lblTime.Text = "Play Time"
        lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCoins
        '
        Me.tbCoins.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCoins.Font = New System.Drawing.Font("Arial Narrow", 9.5!)
        Me.tbCoins.Location = New System.Drawing.Point(120, 20)
        Me.tbCoins.Maximum = 9999999
        Me.tbCoins.Name = "tbCoins"
        Me.tbCoins.Size = New System.Drawing.Size(116, 22)
        Me.tbCoins.TabIndex = 165
        '
        'lblCoins
        '
        lblCoins.Location = New System.Drawing.Point(4, 20)
        lblCoins.Name = "lblCoins"
        lblCoins.Size = New System.Drawing.Size(116, 22)
        lblCoins.TabIndex = 175
        lblCoins.Text = "Coins"
        lblCoins.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBA_GS_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(924, 572)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "GBA_GS_Main"
        Me.Text = "GBA_GS_Main"
        Me.tcMain.ResumeLayout(False)
        TabPage3.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage4.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.gbStats.ResumeLayout(False)
        Me.gbStats.PerformLayout()
        Me.gbInv.ResumeLayout(False)
        Me.gbInv.PerformLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPsy.ResumeLayout(False)
        CType(Me.dgvPsy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbDjinn.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tcMain As System.Windows.Forms.TabControl
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents btnOpenBattery As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnOpenVBA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnReload As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmbCurSave As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents gbInv As System.Windows.Forms.GroupBox
    Friend WithEvents tbAmt As Pandora.NumericUpDown
    Friend WithEvents cbEquipped As System.Windows.Forms.CheckBox
    Friend WithEvents cmbInv As System.Windows.Forms.ComboBox
    Friend WithEvents dgvInv As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EquipColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents gbStats As System.Windows.Forms.GroupBox
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents tbExp As Pandora.NumericUpDown
    Friend WithEvents tbBaseWaterResist As Pandora.NumericUpDown
    Friend WithEvents tbCurWaterResist As Pandora.NumericUpDown
    Friend WithEvents tbBaseWaterPower As Pandora.NumericUpDown
    Friend WithEvents tbCurWaterPower As Pandora.NumericUpDown
    Friend WithEvents tbBaseWindResist As Pandora.NumericUpDown
    Friend WithEvents tbCurWindResist As Pandora.NumericUpDown
    Friend WithEvents tbBaseWindPower As Pandora.NumericUpDown
    Friend WithEvents tbCurWindPower As Pandora.NumericUpDown
    Friend WithEvents tbBaseFireResist As Pandora.NumericUpDown
    Friend WithEvents tbCurFireResist As Pandora.NumericUpDown
    Friend WithEvents tbBaseFirePower As Pandora.NumericUpDown
    Friend WithEvents tbCurFirePower As Pandora.NumericUpDown
    Friend WithEvents tbBaseEarthResist As Pandora.NumericUpDown
    Friend WithEvents tbCurEarthResist As Pandora.NumericUpDown
    Friend WithEvents tbBaseEarthPower As Pandora.NumericUpDown
    Friend WithEvents tbCurEarthPower As Pandora.NumericUpDown
    Friend WithEvents tbBaseLuck As Pandora.NumericUpDown
    Friend WithEvents tbCurLuck As Pandora.NumericUpDown
    Friend WithEvents tbBaseAgi As Pandora.NumericUpDown
    Friend WithEvents tbCurAgi As Pandora.NumericUpDown
    Friend WithEvents tbBaseDef As Pandora.NumericUpDown
    Friend WithEvents tbCurDef As Pandora.NumericUpDown
    Friend WithEvents tbBaseAtk As Pandora.NumericUpDown
    Friend WithEvents tbCurAtk As Pandora.NumericUpDown
    Friend WithEvents tbMaxPP As Pandora.NumericUpDown
    Friend WithEvents tbBasePP As Pandora.NumericUpDown
    Friend WithEvents tbCurPP As Pandora.NumericUpDown
    Friend WithEvents tbMaxHP As Pandora.NumericUpDown
    Friend WithEvents tbBaseHP As Pandora.NumericUpDown
    Friend WithEvents tbCurHP As Pandora.NumericUpDown
    Friend WithEvents tbLevel As Pandora.NumericUpDown
    Friend WithEvents gbDjinn As System.Windows.Forms.GroupBox
    Friend WithEvents clbJupiter As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbMars As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbMercury As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbVenus As System.Windows.Forms.CheckedListBox
    Friend WithEvents gbPsy As System.Windows.Forms.GroupBox
    Friend WithEvents cbClass As System.Windows.Forms.CheckBox
    Friend WithEvents cmbPsy As System.Windows.Forms.ComboBox
    Friend WithEvents dgvPsy As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbFacing As Pandora.NumericUpDown
    Friend WithEvents tbY As Pandora.NumericUpDown
    Friend WithEvents tbPrevExit As Pandora.NumericUpDown
    Friend WithEvents tbX As Pandora.NumericUpDown
    Friend WithEvents tbMap As Pandora.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbSec As Pandora.NumericUpDown
    Friend WithEvents tbMin As Pandora.NumericUpDown
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents tbCoins As Pandora.NumericUpDown
End Class
End Namespace
