Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_GS2_Character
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
        Me.cmbChar = New System.Windows.Forms.ComboBox()
        Me.gbDjinn = New System.Windows.Forms.GroupBox()
        Me.clbJupiter = New System.Windows.Forms.CheckedListBox()
        Me.clbMars = New System.Windows.Forms.CheckedListBox()
        Me.clbMercury = New System.Windows.Forms.CheckedListBox()
        Me.clbVenus = New System.Windows.Forms.CheckedListBox()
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbItemBound = New System.Windows.Forms.CheckBox()
        Me.cbClassBound = New System.Windows.Forms.CheckBox()
        Me.cmbPsy = New System.Windows.Forms.ComboBox()
        Me.dgvPsy = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Dim GroupBox2 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim Label9 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label8 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label3 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label50 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label49 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label45 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label48 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label46 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label47 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label44 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label42 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label41 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label40 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        GroupBox2.SuspendLayout()
        Me.gbDjinn.SuspendLayout()
        Me.gbStats.SuspendLayout()
        Me.gbInv.SuspendLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvPsy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.cmbChar)
        GroupBox2.Location = New System.Drawing.Point(4, 4)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(300, 44)
        GroupBox2.TabIndex = 327
        GroupBox2.TabStop = False
        GroupBox2.Text = "GroupBox2"
        '
        'cmbChar
        '
        Me.cmbChar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbChar.FormattingEnabled = True
        Me.cmbChar.Items.AddRange(New Object() {"Pelnorix", "Garet", "Mia", "Ivan", "Kraden", "Jenna", "Sheba", "Piers"})
        Me.cmbChar.Location = New System.Drawing.Point(4, 16)
        Me.cmbChar.Name = "cmbChar"
        Me.cmbChar.Size = New System.Drawing.Size(292, 21)
        Me.cmbChar.TabIndex = 247
        Me.cmbChar.Tag = "Pelnorix Garet Mia Ivan Kraden Jenna Sheba Piers"
        '
        'Label9
        '
        Label9.Location = New System.Drawing.Point(4, 68)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(116, 22)
        Label9.TabIndex = 224
        Label9.Text = "Learn"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.Location = New System.Drawing.Point(4, 404)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(116, 22)
        Label8.TabIndex = 222
        Label8.Text = "PP Add"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 380)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(116, 22)
        Label7.TabIndex = 219
        Label7.Text = "HP Add"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 356)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 216
        Label6.Text = "Wind Resist"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 332)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 22)
        Label5.TabIndex = 213
        Label5.Text = "Wind Power"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(4, 308)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(116, 22)
        Label4.TabIndex = 210
        Label4.Text = "Water Resist"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(4, 284)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(116, 22)
        Label3.TabIndex = 207
        Label3.Text = "Water Power"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Label50.Location = New System.Drawing.Point(4, 260)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(116, 22)
        Label50.TabIndex = 204
        Label50.Text = "Agility"
        Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Label49.Location = New System.Drawing.Point(4, 236)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(116, 22)
        Label49.TabIndex = 201
        Label49.Text = "Luck"
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Label45.Location = New System.Drawing.Point(4, 212)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(116, 22)
        Label45.TabIndex = 198
        Label45.Text = "Earth Resist"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Label48.Location = New System.Drawing.Point(4, 188)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(116, 22)
        Label48.TabIndex = 195
        Label48.Text = "Earth Power"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Label46.Location = New System.Drawing.Point(4, 164)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(116, 22)
        Label46.TabIndex = 192
        Label46.Text = "Defense"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Label47.Location = New System.Drawing.Point(4, 140)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(116, 22)
        Label47.TabIndex = 189
        Label47.Text = "Attack"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Label44.Location = New System.Drawing.Point(4, 116)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(116, 22)
        Label44.TabIndex = 185
        Label44.Text = "HP"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Label42.Location = New System.Drawing.Point(4, 20)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(116, 22)
        Label42.TabIndex = 174
        Label42.Text = "EXP?"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Label41.Location = New System.Drawing.Point(4, 44)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(116, 22)
        Label41.TabIndex = 175
        Label41.Text = "Name?"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Label40.Location = New System.Drawing.Point(4, 92)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(116, 22)
        Label40.TabIndex = 176
        Label40.Text = "PP"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbDjinn
        '
        Me.gbDjinn.Controls.Add(Label2)
        Me.gbDjinn.Controls.Add(Me.clbJupiter)
        Me.gbDjinn.Controls.Add(Me.clbMars)
        Me.gbDjinn.Controls.Add(Me.clbMercury)
        Me.gbDjinn.Controls.Add(Me.clbVenus)
        Me.gbDjinn.Location = New System.Drawing.Point(308, 324)
        Me.gbDjinn.Name = "gbDjinn"
        Me.gbDjinn.Size = New System.Drawing.Size(604, 164)
        Me.gbDjinn.TabIndex = 329
        Me.gbDjinn.TabStop = False
        Me.gbDjinn.Text = "Not Setting Correctly"
        '
        'clbJupiter
        '
        Me.clbJupiter.CheckOnClick = True
        Me.clbJupiter.ColumnWidth = 68
        Me.clbJupiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbJupiter.FormattingEnabled = True
        Me.clbJupiter.Items.AddRange(New Object() {"Moon E", "Crystal E", "Rage E", "Mars Lamp E", "Spring E", "Mine E", "Granite E", "Quartz E", "Jupiter Djinn E", "Nirvana E", "Ply E", "Echo E", "Halt E", "Fog E", "Lucifer E", "Judgement E", "Rend E", "Jupiter 18 E"})
        Me.clbJupiter.Location = New System.Drawing.Point(456, 16)
        Me.clbJupiter.MultiColumn = True
        Me.clbJupiter.Name = "clbJupiter"
        Me.clbJupiter.Size = New System.Drawing.Size(144, 139)
        Me.clbJupiter.TabIndex = 113
        '
        'clbMars
        '
        Me.clbMars.CheckOnClick = True
        Me.clbMars.ColumnWidth = 68
        Me.clbMars.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbMars.FormattingEnabled = True
        Me.clbMars.Items.AddRange(New Object() {"Arc E", "Tornado E", "Saturos E", "Tundra E", "Delphi E", "Bonethrower E", "Ragnarok E", "Bludgeon E", "Mercache E", "Shade E", "Warp E", "Ragnard E", "Cyclone E", "Mistral E", "Black Wind E", "Hover E", "Air Strike E", "Mars 18 E"})
        Me.clbMars.Location = New System.Drawing.Point(156, 16)
        Me.clbMars.MultiColumn = True
        Me.clbMars.Name = "clbMars"
        Me.clbMars.Size = New System.Drawing.Size(144, 139)
        Me.clbMars.TabIndex = 112
        '
        'clbMercury
        '
        Me.clbMercury.CheckOnClick = True
        Me.clbMercury.ColumnWidth = 68
        Me.clbMercury.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbMercury.FormattingEnabled = True
        Me.clbMercury.Items.AddRange(New Object() {"Hang E", "Ply E", "Frost E", "Nettles E", "Whirlwind E", "Scoop E", "Geyser E", "Crystal E", "Whirlpool E", "Tsunami E", "Reflux E", "Mercury Lamp E", "Mirror E", "Aquarius E", "Sea Djinn E", "Fog E", "Deluge E", "Downpour E"})
        Me.clbMercury.Location = New System.Drawing.Point(304, 16)
        Me.clbMercury.MultiColumn = True
        Me.clbMercury.Name = "clbMercury"
        Me.clbMercury.Size = New System.Drawing.Size(144, 139)
        Me.clbMercury.TabIndex = 111
        '
        'clbVenus
        '
        Me.clbVenus.CheckOnClick = True
        Me.clbVenus.ColumnWidth = 68
        Me.clbVenus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbVenus.FormattingEnabled = True
        Me.clbVenus.Items.AddRange(New Object() {"Basalt E", "Pound E", "Duplicate E", "Door B E", "Retreat E", "Move E", "Door A E", "Growth E", "Catch E", "Quake E", "Echo E", "Sand E", "Sonic E", "Stone E", "Halt E", "Gaia E", "Indennation E", "Megalith E"})
        Me.clbVenus.Location = New System.Drawing.Point(4, 16)
        Me.clbVenus.MultiColumn = True
        Me.clbVenus.Name = "clbVenus"
        Me.clbVenus.Size = New System.Drawing.Size(144, 139)
        Me.clbVenus.TabIndex = 110
        '
        'gbStats
        '
        Me.gbStats.Controls.Add(Me.tbName)
        Me.gbStats.Controls.Add(Me.cmbClass)
        Me.gbStats.Controls.Add(Label9)
        Me.gbStats.Controls.Add(Me.tbExp)
        Me.gbStats.Controls.Add(Me.tbBaseWaterResist)
        Me.gbStats.Controls.Add(Me.tbCurWaterResist)
        Me.gbStats.Controls.Add(Label8)
        Me.gbStats.Controls.Add(Me.tbBaseWaterPower)
        Me.gbStats.Controls.Add(Me.tbCurWaterPower)
        Me.gbStats.Controls.Add(Label7)
        Me.gbStats.Controls.Add(Me.tbBaseWindResist)
        Me.gbStats.Controls.Add(Me.tbCurWindResist)
        Me.gbStats.Controls.Add(Label6)
        Me.gbStats.Controls.Add(Me.tbBaseWindPower)
        Me.gbStats.Controls.Add(Me.tbCurWindPower)
        Me.gbStats.Controls.Add(Label5)
        Me.gbStats.Controls.Add(Me.tbBaseFireResist)
        Me.gbStats.Controls.Add(Me.tbCurFireResist)
        Me.gbStats.Controls.Add(Label4)
        Me.gbStats.Controls.Add(Me.tbBaseFirePower)
        Me.gbStats.Controls.Add(Me.tbCurFirePower)
        Me.gbStats.Controls.Add(Label3)
        Me.gbStats.Controls.Add(Me.tbBaseEarthResist)
        Me.gbStats.Controls.Add(Me.tbCurEarthResist)
        Me.gbStats.Controls.Add(Label50)
        Me.gbStats.Controls.Add(Me.tbBaseEarthPower)
        Me.gbStats.Controls.Add(Me.tbCurEarthPower)
        Me.gbStats.Controls.Add(Label49)
        Me.gbStats.Controls.Add(Me.tbBaseLuck)
        Me.gbStats.Controls.Add(Me.tbCurLuck)
        Me.gbStats.Controls.Add(Label45)
        Me.gbStats.Controls.Add(Me.tbBaseAgi)
        Me.gbStats.Controls.Add(Me.tbCurAgi)
        Me.gbStats.Controls.Add(Label48)
        Me.gbStats.Controls.Add(Me.tbBaseDef)
        Me.gbStats.Controls.Add(Me.tbCurDef)
        Me.gbStats.Controls.Add(Label46)
        Me.gbStats.Controls.Add(Me.tbBaseAtk)
        Me.gbStats.Controls.Add(Me.tbCurAtk)
        Me.gbStats.Controls.Add(Label47)
        Me.gbStats.Controls.Add(Me.tbMaxPP)
        Me.gbStats.Controls.Add(Me.tbBasePP)
        Me.gbStats.Controls.Add(Me.tbCurPP)
        Me.gbStats.Controls.Add(Label44)
        Me.gbStats.Controls.Add(Me.tbMaxHP)
        Me.gbStats.Controls.Add(Label42)
        Me.gbStats.Controls.Add(Me.tbBaseHP)
        Me.gbStats.Controls.Add(Me.tbCurHP)
        Me.gbStats.Controls.Add(Me.tbLevel)
        Me.gbStats.Controls.Add(Label41)
        Me.gbStats.Controls.Add(Label40)
        Me.gbStats.Location = New System.Drawing.Point(4, 48)
        Me.gbStats.Name = "gbStats"
        Me.gbStats.Size = New System.Drawing.Size(300, 432)
        Me.gbStats.TabIndex = 325
        Me.gbStats.TabStop = False
        Me.gbStats.Text = "Stats"
        '
        'tbName
        '
        Me.tbName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbName.Location = New System.Drawing.Point(120, 20)
        Me.tbName.MaxLength = 8
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(176, 21)
        Me.tbName.TabIndex = 197
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Location = New System.Drawing.Point(120, 68)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(176, 21)
        Me.cmbClass.TabIndex = 198
        '
        'tbExp
        '
        Me.tbExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbExp.Location = New System.Drawing.Point(180, 44)
        Me.tbExp.Maximum = 9999999
        Me.tbExp.Name = "tbExp"
        Me.tbExp.Size = New System.Drawing.Size(116, 22)
        Me.tbExp.TabIndex = 223
        Me.tbExp.Tag = 0
        '
        'tbBaseWaterResist
        '
        Me.tbBaseWaterResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWaterResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseWaterResist.Location = New System.Drawing.Point(120, 404)
        Me.tbBaseWaterResist.Maximum = 999
        Me.tbBaseWaterResist.Name = "tbBaseWaterResist"
        Me.tbBaseWaterResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWaterResist.TabIndex = 220
        Me.tbBaseWaterResist.Tag = 0
        '
        'tbCurWaterResist
        '
        Me.tbCurWaterResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWaterResist.Enabled = False
        Me.tbCurWaterResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurWaterResist.Location = New System.Drawing.Point(180, 404)
        Me.tbCurWaterResist.Maximum = 999
        Me.tbCurWaterResist.Name = "tbCurWaterResist"
        Me.tbCurWaterResist.ReadOnly = True
        Me.tbCurWaterResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWaterResist.TabIndex = 221
        Me.tbCurWaterResist.Tag = 0
        '
        'tbBaseWaterPower
        '
        Me.tbBaseWaterPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWaterPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseWaterPower.Location = New System.Drawing.Point(120, 380)
        Me.tbBaseWaterPower.Maximum = 999
        Me.tbBaseWaterPower.Name = "tbBaseWaterPower"
        Me.tbBaseWaterPower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWaterPower.TabIndex = 217
        Me.tbBaseWaterPower.Tag = 0
        '
        'tbCurWaterPower
        '
        Me.tbCurWaterPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWaterPower.Enabled = False
        Me.tbCurWaterPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurWaterPower.Location = New System.Drawing.Point(180, 380)
        Me.tbCurWaterPower.Maximum = 999
        Me.tbCurWaterPower.Name = "tbCurWaterPower"
        Me.tbCurWaterPower.ReadOnly = True
        Me.tbCurWaterPower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWaterPower.TabIndex = 218
        Me.tbCurWaterPower.Tag = 0
        '
        'tbBaseWindResist
        '
        Me.tbBaseWindResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWindResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseWindResist.Location = New System.Drawing.Point(120, 356)
        Me.tbBaseWindResist.Maximum = 999
        Me.tbBaseWindResist.Name = "tbBaseWindResist"
        Me.tbBaseWindResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWindResist.TabIndex = 214
        Me.tbBaseWindResist.Tag = 0
        '
        'tbCurWindResist
        '
        Me.tbCurWindResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWindResist.Enabled = False
        Me.tbCurWindResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurWindResist.Location = New System.Drawing.Point(180, 356)
        Me.tbCurWindResist.Maximum = 999
        Me.tbCurWindResist.Name = "tbCurWindResist"
        Me.tbCurWindResist.ReadOnly = True
        Me.tbCurWindResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWindResist.TabIndex = 215
        Me.tbCurWindResist.Tag = 0
        '
        'tbBaseWindPower
        '
        Me.tbBaseWindPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseWindPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseWindPower.Location = New System.Drawing.Point(120, 332)
        Me.tbBaseWindPower.Maximum = 999
        Me.tbBaseWindPower.Name = "tbBaseWindPower"
        Me.tbBaseWindPower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseWindPower.TabIndex = 211
        Me.tbBaseWindPower.Tag = 0
        '
        'tbCurWindPower
        '
        Me.tbCurWindPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurWindPower.Enabled = False
        Me.tbCurWindPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurWindPower.Location = New System.Drawing.Point(180, 332)
        Me.tbCurWindPower.Maximum = 999
        Me.tbCurWindPower.Name = "tbCurWindPower"
        Me.tbCurWindPower.ReadOnly = True
        Me.tbCurWindPower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurWindPower.TabIndex = 212
        Me.tbCurWindPower.Tag = 0
        '
        'tbBaseFireResist
        '
        Me.tbBaseFireResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseFireResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseFireResist.Location = New System.Drawing.Point(120, 308)
        Me.tbBaseFireResist.Maximum = 999
        Me.tbBaseFireResist.Name = "tbBaseFireResist"
        Me.tbBaseFireResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseFireResist.TabIndex = 208
        Me.tbBaseFireResist.Tag = 0
        '
        'tbCurFireResist
        '
        Me.tbCurFireResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurFireResist.Enabled = False
        Me.tbCurFireResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurFireResist.Location = New System.Drawing.Point(180, 308)
        Me.tbCurFireResist.Maximum = 999
        Me.tbCurFireResist.Name = "tbCurFireResist"
        Me.tbCurFireResist.ReadOnly = True
        Me.tbCurFireResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurFireResist.TabIndex = 209
        Me.tbCurFireResist.Tag = 0
        '
        'tbBaseFirePower
        '
        Me.tbBaseFirePower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseFirePower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseFirePower.Location = New System.Drawing.Point(120, 284)
        Me.tbBaseFirePower.Maximum = 999
        Me.tbBaseFirePower.Name = "tbBaseFirePower"
        Me.tbBaseFirePower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseFirePower.TabIndex = 205
        Me.tbBaseFirePower.Tag = 0
        '
        'tbCurFirePower
        '
        Me.tbCurFirePower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurFirePower.Enabled = False
        Me.tbCurFirePower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurFirePower.Location = New System.Drawing.Point(180, 284)
        Me.tbCurFirePower.Maximum = 999
        Me.tbCurFirePower.Name = "tbCurFirePower"
        Me.tbCurFirePower.ReadOnly = True
        Me.tbCurFirePower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurFirePower.TabIndex = 206
        Me.tbCurFirePower.Tag = 0
        '
        'tbBaseEarthResist
        '
        Me.tbBaseEarthResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseEarthResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseEarthResist.Location = New System.Drawing.Point(120, 260)
        Me.tbBaseEarthResist.Maximum = 999
        Me.tbBaseEarthResist.Name = "tbBaseEarthResist"
        Me.tbBaseEarthResist.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseEarthResist.TabIndex = 202
        Me.tbBaseEarthResist.Tag = 0
        '
        'tbCurEarthResist
        '
        Me.tbCurEarthResist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurEarthResist.Enabled = False
        Me.tbCurEarthResist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurEarthResist.Location = New System.Drawing.Point(180, 260)
        Me.tbCurEarthResist.Maximum = 999
        Me.tbCurEarthResist.Name = "tbCurEarthResist"
        Me.tbCurEarthResist.ReadOnly = True
        Me.tbCurEarthResist.Size = New System.Drawing.Size(56, 22)
        Me.tbCurEarthResist.TabIndex = 203
        Me.tbCurEarthResist.Tag = 0
        '
        'tbBaseEarthPower
        '
        Me.tbBaseEarthPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseEarthPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseEarthPower.Location = New System.Drawing.Point(120, 236)
        Me.tbBaseEarthPower.Maximum = 999
        Me.tbBaseEarthPower.Name = "tbBaseEarthPower"
        Me.tbBaseEarthPower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseEarthPower.TabIndex = 199
        Me.tbBaseEarthPower.Tag = 0
        '
        'tbCurEarthPower
        '
        Me.tbCurEarthPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurEarthPower.Enabled = False
        Me.tbCurEarthPower.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurEarthPower.Location = New System.Drawing.Point(180, 236)
        Me.tbCurEarthPower.Maximum = 999
        Me.tbCurEarthPower.Name = "tbCurEarthPower"
        Me.tbCurEarthPower.ReadOnly = True
        Me.tbCurEarthPower.Size = New System.Drawing.Size(56, 22)
        Me.tbCurEarthPower.TabIndex = 200
        Me.tbCurEarthPower.Tag = 0
        '
        'tbBaseLuck
        '
        Me.tbBaseLuck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseLuck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseLuck.Location = New System.Drawing.Point(120, 212)
        Me.tbBaseLuck.Maximum = 99
        Me.tbBaseLuck.Name = "tbBaseLuck"
        Me.tbBaseLuck.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseLuck.TabIndex = 196
        Me.tbBaseLuck.Tag = 0
        '
        'tbCurLuck
        '
        Me.tbCurLuck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurLuck.Enabled = False
        Me.tbCurLuck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurLuck.Location = New System.Drawing.Point(180, 212)
        Me.tbCurLuck.Maximum = 99
        Me.tbCurLuck.Name = "tbCurLuck"
        Me.tbCurLuck.ReadOnly = True
        Me.tbCurLuck.Size = New System.Drawing.Size(56, 22)
        Me.tbCurLuck.TabIndex = 197
        Me.tbCurLuck.Tag = 0
        '
        'tbBaseAgi
        '
        Me.tbBaseAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseAgi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseAgi.Location = New System.Drawing.Point(120, 188)
        Me.tbBaseAgi.Maximum = 999
        Me.tbBaseAgi.Name = "tbBaseAgi"
        Me.tbBaseAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseAgi.TabIndex = 193
        Me.tbBaseAgi.Tag = 0
        '
        'tbCurAgi
        '
        Me.tbCurAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurAgi.Enabled = False
        Me.tbCurAgi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurAgi.Location = New System.Drawing.Point(180, 188)
        Me.tbCurAgi.Maximum = 999
        Me.tbCurAgi.Name = "tbCurAgi"
        Me.tbCurAgi.ReadOnly = True
        Me.tbCurAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbCurAgi.TabIndex = 194
        Me.tbCurAgi.Tag = 0
        '
        'tbBaseDef
        '
        Me.tbBaseDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseDef.Location = New System.Drawing.Point(120, 164)
        Me.tbBaseDef.Maximum = 999
        Me.tbBaseDef.Name = "tbBaseDef"
        Me.tbBaseDef.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseDef.TabIndex = 190
        Me.tbBaseDef.Tag = 0
        '
        'tbCurDef
        '
        Me.tbCurDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurDef.Enabled = False
        Me.tbCurDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurDef.Location = New System.Drawing.Point(180, 164)
        Me.tbCurDef.Maximum = 999
        Me.tbCurDef.Name = "tbCurDef"
        Me.tbCurDef.ReadOnly = True
        Me.tbCurDef.Size = New System.Drawing.Size(56, 22)
        Me.tbCurDef.TabIndex = 191
        Me.tbCurDef.Tag = 0
        '
        'tbBaseAtk
        '
        Me.tbBaseAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseAtk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseAtk.Location = New System.Drawing.Point(120, 140)
        Me.tbBaseAtk.Maximum = 999
        Me.tbBaseAtk.Name = "tbBaseAtk"
        Me.tbBaseAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseAtk.TabIndex = 187
        Me.tbBaseAtk.Tag = 0
        '
        'tbCurAtk
        '
        Me.tbCurAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurAtk.Enabled = False
        Me.tbCurAtk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurAtk.Location = New System.Drawing.Point(180, 140)
        Me.tbCurAtk.Maximum = 999
        Me.tbCurAtk.Name = "tbCurAtk"
        Me.tbCurAtk.ReadOnly = True
        Me.tbCurAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbCurAtk.TabIndex = 188
        Me.tbCurAtk.Tag = 0
        '
        'tbMaxPP
        '
        Me.tbMaxPP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxPP.Enabled = False
        Me.tbMaxPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMaxPP.Location = New System.Drawing.Point(240, 116)
        Me.tbMaxPP.Maximum = 999
        Me.tbMaxPP.Name = "tbMaxPP"
        Me.tbMaxPP.ReadOnly = True
        Me.tbMaxPP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxPP.TabIndex = 186
        Me.tbMaxPP.Tag = 0
        '
        'tbBasePP
        '
        Me.tbBasePP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBasePP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBasePP.Location = New System.Drawing.Point(120, 116)
        Me.tbBasePP.Maximum = 999
        Me.tbBasePP.Name = "tbBasePP"
        Me.tbBasePP.Size = New System.Drawing.Size(56, 22)
        Me.tbBasePP.TabIndex = 183
        Me.tbBasePP.Tag = 0
        '
        'tbCurPP
        '
        Me.tbCurPP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurPP.Enabled = False
        Me.tbCurPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurPP.Location = New System.Drawing.Point(180, 116)
        Me.tbCurPP.Maximum = 999
        Me.tbCurPP.Name = "tbCurPP"
        Me.tbCurPP.ReadOnly = True
        Me.tbCurPP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurPP.TabIndex = 184
        Me.tbCurPP.Tag = 0
        '
        'tbMaxHP
        '
        Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxHP.Enabled = False
        Me.tbMaxHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMaxHP.Location = New System.Drawing.Point(240, 92)
        Me.tbMaxHP.Maximum = 1999
        Me.tbMaxHP.Name = "tbMaxHP"
        Me.tbMaxHP.ReadOnly = True
        Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHP.TabIndex = 182
        Me.tbMaxHP.Tag = 0
        '
        'tbBaseHP
        '
        Me.tbBaseHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBaseHP.Location = New System.Drawing.Point(120, 92)
        Me.tbBaseHP.Maximum = 1999
        Me.tbBaseHP.Name = "tbBaseHP"
        Me.tbBaseHP.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseHP.TabIndex = 147
        Me.tbBaseHP.Tag = 0
        '
        'tbCurHP
        '
        Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurHP.Enabled = False
        Me.tbCurHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurHP.Location = New System.Drawing.Point(180, 92)
        Me.tbCurHP.Maximum = 1999
        Me.tbCurHP.Name = "tbCurHP"
        Me.tbCurHP.ReadOnly = True
        Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHP.TabIndex = 148
        Me.tbCurHP.Tag = 0
        '
        'tbLevel
        '
        Me.tbLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbLevel.Location = New System.Drawing.Point(120, 44)
        Me.tbLevel.Maximum = 99
        Me.tbLevel.Minimum = 1
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbLevel.TabIndex = 165
        Me.tbLevel.Tag = 0
        Me.tbLevel.Value = 1
        '
        'gbInv
        '
        Me.gbInv.Controls.Add(Me.tbAmt)
        Me.gbInv.Controls.Add(Me.cbEquipped)
        Me.gbInv.Controls.Add(Me.cmbInv)
        Me.gbInv.Controls.Add(Me.dgvInv)
        Me.gbInv.Location = New System.Drawing.Point(612, 4)
        Me.gbInv.Name = "gbInv"
        Me.gbInv.Size = New System.Drawing.Size(300, 320)
        Me.gbInv.TabIndex = 326
        Me.gbInv.TabStop = False
        Me.gbInv.Text = "Items"
        '
        'tbAmt
        '
        Me.tbAmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAmt.Location = New System.Drawing.Point(204, 292)
        Me.tbAmt.Maximum = 30
        Me.tbAmt.Name = "tbAmt"
        Me.tbAmt.Size = New System.Drawing.Size(56, 22)
        Me.tbAmt.TabIndex = 197
        Me.tbAmt.Tag = 0
        '
        'cbEquipped
        '
        Me.cbEquipped.AutoSize = True
        Me.cbEquipped.Location = New System.Drawing.Point(264, 296)
        Me.cbEquipped.Name = "cbEquipped"
        Me.cbEquipped.Size = New System.Drawing.Size(33, 17)
        Me.cbEquipped.TabIndex = 197
        Me.cbEquipped.Text = "E"
        Me.cbEquipped.UseVisualStyleBackColor = True
        '
        'cmbInv
        '
        Me.cmbInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInv.FormattingEnabled = True
        Me.cmbInv.Location = New System.Drawing.Point(4, 292)
        Me.cmbInv.Name = "cmbInv"
        Me.cmbInv.Size = New System.Drawing.Size(196, 21)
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvInv.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Column1.HeaderText = "Item"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = "#"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'EquipColumn
        '
        Me.EquipColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EquipColumn.FillWeight = 20.0!
        Me.EquipColumn.HeaderText = "E"
        Me.EquipColumn.Name = "EquipColumn"
        Me.EquipColumn.ReadOnly = True
        Me.EquipColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbItemBound)
        Me.GroupBox1.Controls.Add(Me.cbClassBound)
        Me.GroupBox1.Controls.Add(Me.cmbPsy)
        Me.GroupBox1.Controls.Add(Me.dgvPsy)
        Me.GroupBox1.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 320)
        Me.GroupBox1.TabIndex = 330
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Psynergy"
        '
        'cbItemBound
        '
        Me.cbItemBound.Location = New System.Drawing.Point(180, 292)
        Me.cbItemBound.Name = "cbItemBound"
        Me.cbItemBound.Size = New System.Drawing.Size(56, 21)
        Me.cbItemBound.TabIndex = 198
        Me.cbItemBound.Text = "Item"
        Me.cbItemBound.UseVisualStyleBackColor = True
        '
        'cbClassBound
        '
        Me.cbClassBound.Location = New System.Drawing.Point(240, 292)
        Me.cbClassBound.Name = "cbClassBound"
        Me.cbClassBound.Size = New System.Drawing.Size(56, 21)
        Me.cbClassBound.TabIndex = 197
        Me.cbClassBound.Text = "Learn"
        Me.cbClassBound.UseVisualStyleBackColor = True
        '
        'cmbPsy
        '
        Me.cmbPsy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPsy.FormattingEnabled = True
        Me.cmbPsy.Location = New System.Drawing.Point(4, 292)
        Me.cmbPsy.Name = "cmbPsy"
        Me.cmbPsy.Size = New System.Drawing.Size(168, 21)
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
        Me.dgvPsy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.Column4, Me.DataGridViewCheckBoxColumn1})
        Me.dgvPsy.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPsy.Location = New System.Drawing.Point(4, 16)
        Me.dgvPsy.MultiSelect = False
        Me.dgvPsy.Name = "dgvPsy"
        Me.dgvPsy.ReadOnly = True
        Me.dgvPsy.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvPsy.RowHeadersVisible = False
        Me.dgvPsy.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvPsy.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPsy.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPsy.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPsy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvPsy.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPsy.ShowCellErrors = False
        Me.dgvPsy.ShowCellToolTips = False
        Me.dgvPsy.ShowEditingIcon = False
        Me.dgvPsy.ShowRowErrors = False
        Me.dgvPsy.Size = New System.Drawing.Size(292, 272)
        Me.dgvPsy.TabIndex = 104
        Me.dgvPsy.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 208.8325!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Psynergy"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column4.FillWeight = 20.0!
        Me.Column4.HeaderText = "Bound?"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewCheckBoxColumn1.FillWeight = 20.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Class?"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(164, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(276, 13)
        Label2.TabIndex = 199
        Label2.Text = "WARNING: DO NOT SET DJINN ON EITHER FULL STATS OR CHARACTER PG."
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBA_GS2_Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbDjinn)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(Me.gbStats)
        Me.Controls.Add(Me.gbInv)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_GS2_Character"
        Me.Text = "GroupBox2"
        GroupBox2.ResumeLayout(False)
        Me.gbDjinn.ResumeLayout(False)
        Me.gbDjinn.PerformLayout()
        Me.gbStats.ResumeLayout(False)
        Me.gbStats.PerformLayout()
        Me.gbInv.ResumeLayout(False)
        Me.gbInv.PerformLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvPsy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDjinn As System.Windows.Forms.GroupBox
    Friend WithEvents clbJupiter As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbMars As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbMercury As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbVenus As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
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
    Friend WithEvents gbInv As System.Windows.Forms.GroupBox
    Friend WithEvents tbAmt As Pandora.NumericUpDown
    Friend WithEvents cbEquipped As System.Windows.Forms.CheckBox
    Friend WithEvents cmbInv As System.Windows.Forms.ComboBox
    Friend WithEvents dgvInv As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EquipColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbItemBound As System.Windows.Forms.CheckBox
    Friend WithEvents cbClassBound As System.Windows.Forms.CheckBox
    Friend WithEvents cmbPsy As System.Windows.Forms.ComboBox
    Friend WithEvents dgvPsy As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
End Namespace
