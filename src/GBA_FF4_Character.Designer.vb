Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF4_Character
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
        Dim Label15 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Me.cmbArms = New System.Windows.Forms.ComboBox()
        Me.cmbBody = New System.Windows.Forms.ComboBox()
        Me.cmbHead = New System.Windows.Forms.ComboBox()
        Me.cmbLHand = New System.Windows.Forms.ComboBox()
        Me.cmbRHand = New System.Windows.Forms.ComboBox()
        Me.cmbHand = New System.Windows.Forms.ComboBox()
        Me.gbEquip = New System.Windows.Forms.GroupBox()
        Me.tbArrowsL = New System.Windows.Forms.TextBox()
        Me.tbArrowsR = New System.Windows.Forms.TextBox()
        Me.tbAddedMDef = New Pandora.NumericUpDown()
        Me.tbAddedDef = New Pandora.NumericUpDown()
        Me.tbAddedAtk = New Pandora.NumericUpDown()
        Me.gbStats = New System.Windows.Forms.GroupBox()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.tbMaxHP = New Pandora.NumericUpDown()
        Me.tbLevel = New Pandora.NumericUpDown()
        Me.tbMEva = New Pandora.NumericUpDown()
        Me.tbMDef = New Pandora.NumericUpDown()
        Me.tbNumMDef = New Pandora.NumericUpDown()
        Me.tbEva = New Pandora.NumericUpDown()
        Me.tbDef = New Pandora.NumericUpDown()
        Me.tbNumDef = New Pandora.NumericUpDown()
        Me.tbAcc = New Pandora.NumericUpDown()
        Me.tbAtk = New Pandora.NumericUpDown()
        Me.tbNumAtk = New Pandora.NumericUpDown()
        Me.tbCurSpirit = New Pandora.NumericUpDown()
        Me.tbBaseSpirit = New Pandora.NumericUpDown()
        Me.tbCurInt = New Pandora.NumericUpDown()
        Me.tbBaseInt = New Pandora.NumericUpDown()
        Me.tbExp = New Pandora.NumericUpDown()
        Me.tbCurStam = New Pandora.NumericUpDown()
        Me.tbCurHP = New Pandora.NumericUpDown()
        Me.tbBaseStam = New Pandora.NumericUpDown()
        Me.tbCurAgi = New Pandora.NumericUpDown()
        Me.tbCurMP = New Pandora.NumericUpDown()
        Me.tbBaseAgi = New Pandora.NumericUpDown()
        Me.tbMaxMP = New Pandora.NumericUpDown()
        Me.tbCurStr = New Pandora.NumericUpDown()
        Me.tbBaseStr = New Pandora.NumericUpDown()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.clbResistType = New System.Windows.Forms.CheckedListBox()
        Me.clbResistEle = New System.Windows.Forms.CheckedListBox()
        Me.clbResistStatus = New System.Windows.Forms.CheckedListBox()
        Me.clbAtkType = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.clbAtkEle = New System.Windows.Forms.CheckedListBox()
        Me.clbAtkStatus = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmbChar = New System.Windows.Forms.ComboBox()
        Label15 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Me.gbEquip.SuspendLayout()
        Me.gbStats.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label15
        '
        Label15.Location = New System.Drawing.Point(4, 134)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(116, 22)
        Label15.TabIndex = 306
        Label15.Text = "Items"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(4, 110)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(116, 22)
        Label14.TabIndex = 305
        Label14.Text = "Change Magic"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Label13.Location = New System.Drawing.Point(4, 86)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(116, 22)
        Label13.TabIndex = 304
        Label13.Text = "Add Magic"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(4, 62)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(116, 22)
        Label12.TabIndex = 303
        Label12.Text = "Best Magic"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(4, 38)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(116, 22)
        Label11.TabIndex = 302
        Label11.Text = "On-Hand"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(4, 14)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(116, 22)
        Label10.TabIndex = 301
        Label10.Text = "Items"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.Location = New System.Drawing.Point(4, 280)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(116, 22)
        Label9.TabIndex = 268
        Label9.Text = "Defense"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.Location = New System.Drawing.Point(4, 256)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(116, 22)
        Label8.TabIndex = 267
        Label8.Text = "Attack"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 232)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(116, 22)
        Label7.TabIndex = 266
        Label7.Text = "Experience"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 208)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 265
        Label6.Text = "Current MP"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Label20.Location = New System.Drawing.Point(4, 184)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(116, 22)
        Label20.TabIndex = 264
        Label20.Text = "Current Stamina"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Label19.Location = New System.Drawing.Point(4, 160)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(116, 22)
        Label19.TabIndex = 263
        Label19.Text = "Status"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 136)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 22)
        Label5.TabIndex = 262
        Label5.Text = "Strength"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(4, 112)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(116, 22)
        Label4.TabIndex = 261
        Label4.Text = "Agility"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Label21.Location = New System.Drawing.Point(4, 88)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(116, 22)
        Label21.TabIndex = 260
        Label21.Text = "Stamina"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(4, 40)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(116, 22)
        Label3.TabIndex = 258
        Label3.Text = "Max HP"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.Location = New System.Drawing.Point(4, 64)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(116, 22)
        Label18.TabIndex = 259
        Label18.Text = "Max MP"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(4, 16)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(116, 22)
        Label17.TabIndex = 257
        Label17.Text = "Name"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbArms
        '
        Me.cmbArms.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.cmbArms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArms.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbArms.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cmbArms.FormattingEnabled = True
        Me.cmbArms.Location = New System.Drawing.Point(120, 134)
        Me.cmbArms.Name = "cmbArms"
        Me.cmbArms.Size = New System.Drawing.Size(176, 21)
        Me.cmbArms.TabIndex = 300
        '
        'cmbBody
        '
        Me.cmbBody.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.cmbBody.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBody.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbBody.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cmbBody.FormattingEnabled = True
        Me.cmbBody.Location = New System.Drawing.Point(120, 110)
        Me.cmbBody.Name = "cmbBody"
        Me.cmbBody.Size = New System.Drawing.Size(176, 21)
        Me.cmbBody.TabIndex = 299
        '
        'cmbHead
        '
        Me.cmbHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.cmbHead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHead.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbHead.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cmbHead.FormattingEnabled = True
        Me.cmbHead.Location = New System.Drawing.Point(120, 86)
        Me.cmbHead.Name = "cmbHead"
        Me.cmbHead.Size = New System.Drawing.Size(176, 21)
        Me.cmbHead.TabIndex = 298
        '
        'cmbLHand
        '
        Me.cmbLHand.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.cmbLHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLHand.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbLHand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cmbLHand.FormattingEnabled = True
        Me.cmbLHand.Location = New System.Drawing.Point(120, 62)
        Me.cmbLHand.Name = "cmbLHand"
        Me.cmbLHand.Size = New System.Drawing.Size(176, 21)
        Me.cmbLHand.TabIndex = 297
        '
        'cmbRHand
        '
        Me.cmbRHand.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.cmbRHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRHand.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbRHand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cmbRHand.FormattingEnabled = True
        Me.cmbRHand.Location = New System.Drawing.Point(120, 38)
        Me.cmbRHand.Name = "cmbRHand"
        Me.cmbRHand.Size = New System.Drawing.Size(176, 21)
        Me.cmbRHand.TabIndex = 296
        '
        'cmbHand
        '
        Me.cmbHand.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.cmbHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHand.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbHand.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cmbHand.FormattingEnabled = True
        Me.cmbHand.Location = New System.Drawing.Point(120, 14)
        Me.cmbHand.Name = "cmbHand"
        Me.cmbHand.Size = New System.Drawing.Size(176, 21)
        Me.cmbHand.TabIndex = 295
        '
        'gbEquip
        '
        Me.gbEquip.Controls.Add(Me.tbArrowsL)
        Me.gbEquip.Controls.Add(Me.tbArrowsR)
        Me.gbEquip.Controls.Add(Label10)
        Me.gbEquip.Controls.Add(Label15)
        Me.gbEquip.Controls.Add(Me.cmbHand)
        Me.gbEquip.Controls.Add(Label14)
        Me.gbEquip.Controls.Add(Me.cmbRHand)
        Me.gbEquip.Controls.Add(Label13)
        Me.gbEquip.Controls.Add(Me.cmbLHand)
        Me.gbEquip.Controls.Add(Label12)
        Me.gbEquip.Controls.Add(Me.cmbHead)
        Me.gbEquip.Controls.Add(Label11)
        Me.gbEquip.Controls.Add(Me.cmbBody)
        Me.gbEquip.Controls.Add(Me.cmbArms)
        Me.gbEquip.Location = New System.Drawing.Point(4, 356)
        Me.gbEquip.Name = "gbEquip"
        Me.gbEquip.Size = New System.Drawing.Size(300, 160)
        Me.gbEquip.TabIndex = 307
        Me.gbEquip.TabStop = False
        Me.gbEquip.Text = "Equipment"
        '
        'tbArrowsL
        '
        Me.tbArrowsL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbArrowsL.Enabled = False
        Me.tbArrowsL.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbArrowsL.Location = New System.Drawing.Point(96, 64)
        Me.tbArrowsL.Name = "tbArrowsL"
        Me.tbArrowsL.ReadOnly = True
        Me.tbArrowsL.Size = New System.Drawing.Size(24, 15)
        Me.tbArrowsL.TabIndex = 311
        Me.tbArrowsL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbArrowsR
        '
        Me.tbArrowsR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbArrowsR.Enabled = False
        Me.tbArrowsR.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbArrowsR.Location = New System.Drawing.Point(96, 40)
        Me.tbArrowsR.Name = "tbArrowsR"
        Me.tbArrowsR.ReadOnly = True
        Me.tbArrowsR.Size = New System.Drawing.Size(24, 15)
        Me.tbArrowsR.TabIndex = 294
        Me.tbArrowsR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbAddedMDef
        '
        Me.tbAddedMDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAddedMDef.Enabled = False
        Me.tbAddedMDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbAddedMDef.Location = New System.Drawing.Point(792, 476)
        Me.tbAddedMDef.Name = "tbAddedMDef"
        Me.tbAddedMDef.ReadOnly = True
        Me.tbAddedMDef.Size = New System.Drawing.Size(56, 22)
        Me.tbAddedMDef.TabIndex = 310
        '
        'tbAddedDef
        '
        Me.tbAddedDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAddedDef.Enabled = False
        Me.tbAddedDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbAddedDef.Location = New System.Drawing.Point(796, 496)
        Me.tbAddedDef.Name = "tbAddedDef"
        Me.tbAddedDef.ReadOnly = True
        Me.tbAddedDef.Size = New System.Drawing.Size(56, 22)
        Me.tbAddedDef.TabIndex = 309
        '
        'tbAddedAtk
        '
        Me.tbAddedAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAddedAtk.Enabled = False
        Me.tbAddedAtk.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbAddedAtk.Location = New System.Drawing.Point(736, 496)
        Me.tbAddedAtk.Name = "tbAddedAtk"
        Me.tbAddedAtk.ReadOnly = True
        Me.tbAddedAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbAddedAtk.TabIndex = 308
        '
        'gbStats
        '
        Me.gbStats.Controls.Add(Me.tbName)
        Me.gbStats.Controls.Add(Me.tbMaxHP)
        Me.gbStats.Controls.Add(Label17)
        Me.gbStats.Controls.Add(Me.tbLevel)
        Me.gbStats.Controls.Add(Me.tbMEva)
        Me.gbStats.Controls.Add(Label18)
        Me.gbStats.Controls.Add(Me.tbMDef)
        Me.gbStats.Controls.Add(Label3)
        Me.gbStats.Controls.Add(Me.tbNumMDef)
        Me.gbStats.Controls.Add(Label21)
        Me.gbStats.Controls.Add(Me.tbEva)
        Me.gbStats.Controls.Add(Label4)
        Me.gbStats.Controls.Add(Me.tbDef)
        Me.gbStats.Controls.Add(Label5)
        Me.gbStats.Controls.Add(Me.tbNumDef)
        Me.gbStats.Controls.Add(Label19)
        Me.gbStats.Controls.Add(Me.tbAcc)
        Me.gbStats.Controls.Add(Label20)
        Me.gbStats.Controls.Add(Me.tbAtk)
        Me.gbStats.Controls.Add(Label6)
        Me.gbStats.Controls.Add(Me.tbNumAtk)
        Me.gbStats.Controls.Add(Label7)
        Me.gbStats.Controls.Add(Me.tbCurSpirit)
        Me.gbStats.Controls.Add(Label8)
        Me.gbStats.Controls.Add(Me.tbBaseSpirit)
        Me.gbStats.Controls.Add(Label9)
        Me.gbStats.Controls.Add(Me.tbCurInt)
        Me.gbStats.Controls.Add(Me.tbBaseInt)
        Me.gbStats.Controls.Add(Me.tbExp)
        Me.gbStats.Controls.Add(Me.tbCurStam)
        Me.gbStats.Controls.Add(Me.tbCurHP)
        Me.gbStats.Controls.Add(Me.tbBaseStam)
        Me.gbStats.Controls.Add(Me.tbCurAgi)
        Me.gbStats.Controls.Add(Me.tbCurMP)
        Me.gbStats.Controls.Add(Me.tbBaseAgi)
        Me.gbStats.Controls.Add(Me.tbMaxMP)
        Me.gbStats.Controls.Add(Me.tbCurStr)
        Me.gbStats.Controls.Add(Me.tbBaseStr)
        Me.gbStats.Location = New System.Drawing.Point(4, 48)
        Me.gbStats.Name = "gbStats"
        Me.gbStats.Size = New System.Drawing.Size(300, 308)
        Me.gbStats.TabIndex = 308
        Me.gbStats.TabStop = False
        Me.gbStats.Text = "Stats"
        '
        'tbName
        '
        Me.tbName.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.tbName.Location = New System.Drawing.Point(120, 16)
        Me.tbName.MaxLength = 8
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(116, 20)
        Me.tbName.TabIndex = 315
        '
        'tbMaxHP
        '
        Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxHP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMaxHP.Location = New System.Drawing.Point(180, 64)
        Me.tbMaxHP.Maximum = 9999
        Me.tbMaxHP.Name = "tbMaxHP"
        Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHP.TabIndex = 315
        '
        'tbLevel
        '
        Me.tbLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbLevel.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbLevel.Location = New System.Drawing.Point(120, 40)
        Me.tbLevel.Maximum = 99
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbLevel.TabIndex = 254
        '
        'tbMEva
        '
        Me.tbMEva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMEva.Enabled = False
        Me.tbMEva.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMEva.Location = New System.Drawing.Point(240, 280)
        Me.tbMEva.Maximum = 99
        Me.tbMEva.Name = "tbMEva"
        Me.tbMEva.ReadOnly = True
        Me.tbMEva.Size = New System.Drawing.Size(56, 22)
        Me.tbMEva.TabIndex = 293
        '
        'tbMDef
        '
        Me.tbMDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMDef.Enabled = False
        Me.tbMDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMDef.Location = New System.Drawing.Point(180, 280)
        Me.tbMDef.Name = "tbMDef"
        Me.tbMDef.ReadOnly = True
        Me.tbMDef.Size = New System.Drawing.Size(56, 22)
        Me.tbMDef.TabIndex = 292
        '
        'tbNumMDef
        '
        Me.tbNumMDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNumMDef.Enabled = False
        Me.tbNumMDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbNumMDef.Location = New System.Drawing.Point(120, 280)
        Me.tbNumMDef.Maximum = 99
        Me.tbNumMDef.Name = "tbNumMDef"
        Me.tbNumMDef.ReadOnly = True
        Me.tbNumMDef.Size = New System.Drawing.Size(56, 22)
        Me.tbNumMDef.TabIndex = 291
        '
        'tbEva
        '
        Me.tbEva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbEva.Enabled = False
        Me.tbEva.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbEva.Location = New System.Drawing.Point(240, 256)
        Me.tbEva.Maximum = 99
        Me.tbEva.Name = "tbEva"
        Me.tbEva.ReadOnly = True
        Me.tbEva.Size = New System.Drawing.Size(56, 22)
        Me.tbEva.TabIndex = 290
        '
        'tbDef
        '
        Me.tbDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDef.Enabled = False
        Me.tbDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbDef.Location = New System.Drawing.Point(180, 256)
        Me.tbDef.Name = "tbDef"
        Me.tbDef.ReadOnly = True
        Me.tbDef.Size = New System.Drawing.Size(56, 22)
        Me.tbDef.TabIndex = 289
        '
        'tbNumDef
        '
        Me.tbNumDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNumDef.Enabled = False
        Me.tbNumDef.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbNumDef.Location = New System.Drawing.Point(120, 256)
        Me.tbNumDef.Maximum = 99
        Me.tbNumDef.Name = "tbNumDef"
        Me.tbNumDef.ReadOnly = True
        Me.tbNumDef.Size = New System.Drawing.Size(56, 22)
        Me.tbNumDef.TabIndex = 288
        '
        'tbAcc
        '
        Me.tbAcc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAcc.Enabled = False
        Me.tbAcc.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbAcc.Location = New System.Drawing.Point(240, 232)
        Me.tbAcc.Maximum = 99
        Me.tbAcc.Name = "tbAcc"
        Me.tbAcc.ReadOnly = True
        Me.tbAcc.Size = New System.Drawing.Size(56, 22)
        Me.tbAcc.TabIndex = 287
        '
        'tbAtk
        '
        Me.tbAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAtk.Enabled = False
        Me.tbAtk.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbAtk.Location = New System.Drawing.Point(180, 232)
        Me.tbAtk.Name = "tbAtk"
        Me.tbAtk.ReadOnly = True
        Me.tbAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbAtk.TabIndex = 286
        '
        'tbNumAtk
        '
        Me.tbNumAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbNumAtk.Enabled = False
        Me.tbNumAtk.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbNumAtk.Location = New System.Drawing.Point(120, 232)
        Me.tbNumAtk.Maximum = 99
        Me.tbNumAtk.Name = "tbNumAtk"
        Me.tbNumAtk.ReadOnly = True
        Me.tbNumAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbNumAtk.TabIndex = 285
        '
        'tbCurSpirit
        '
        Me.tbCurSpirit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurSpirit.Enabled = False
        Me.tbCurSpirit.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurSpirit.Location = New System.Drawing.Point(180, 208)
        Me.tbCurSpirit.Maximum = 99
        Me.tbCurSpirit.Name = "tbCurSpirit"
        Me.tbCurSpirit.ReadOnly = True
        Me.tbCurSpirit.Size = New System.Drawing.Size(56, 22)
        Me.tbCurSpirit.TabIndex = 284
        '
        'tbBaseSpirit
        '
        Me.tbBaseSpirit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseSpirit.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbBaseSpirit.Location = New System.Drawing.Point(120, 208)
        Me.tbBaseSpirit.Maximum = 99
        Me.tbBaseSpirit.Name = "tbBaseSpirit"
        Me.tbBaseSpirit.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseSpirit.TabIndex = 283
        '
        'tbCurInt
        '
        Me.tbCurInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurInt.Enabled = False
        Me.tbCurInt.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurInt.Location = New System.Drawing.Point(180, 184)
        Me.tbCurInt.Maximum = 99
        Me.tbCurInt.Name = "tbCurInt"
        Me.tbCurInt.ReadOnly = True
        Me.tbCurInt.Size = New System.Drawing.Size(56, 22)
        Me.tbCurInt.TabIndex = 282
        '
        'tbBaseInt
        '
        Me.tbBaseInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseInt.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbBaseInt.Location = New System.Drawing.Point(120, 184)
        Me.tbBaseInt.Maximum = 99
        Me.tbBaseInt.Name = "tbBaseInt"
        Me.tbBaseInt.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseInt.TabIndex = 281
        '
        'tbExp
        '
        Me.tbExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbExp.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbExp.Location = New System.Drawing.Point(180, 40)
        Me.tbExp.Maximum = 9999999
        Me.tbExp.Name = "tbExp"
        Me.tbExp.Size = New System.Drawing.Size(116, 22)
        Me.tbExp.TabIndex = 270
        '
        'tbCurStam
        '
        Me.tbCurStam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurStam.Enabled = False
        Me.tbCurStam.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurStam.Location = New System.Drawing.Point(180, 160)
        Me.tbCurStam.Maximum = 99
        Me.tbCurStam.Name = "tbCurStam"
        Me.tbCurStam.ReadOnly = True
        Me.tbCurStam.Size = New System.Drawing.Size(56, 22)
        Me.tbCurStam.TabIndex = 280
        '
        'tbCurHP
        '
        Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurHP.Enabled = False
        Me.tbCurHP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurHP.Location = New System.Drawing.Point(120, 64)
        Me.tbCurHP.Maximum = 9999
        Me.tbCurHP.Name = "tbCurHP"
        Me.tbCurHP.ReadOnly = True
        Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHP.TabIndex = 271
        '
        'tbBaseStam
        '
        Me.tbBaseStam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseStam.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbBaseStam.Location = New System.Drawing.Point(120, 160)
        Me.tbBaseStam.Maximum = 99
        Me.tbBaseStam.Name = "tbBaseStam"
        Me.tbBaseStam.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseStam.TabIndex = 279
        '
        'tbCurAgi
        '
        Me.tbCurAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurAgi.Enabled = False
        Me.tbCurAgi.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurAgi.Location = New System.Drawing.Point(180, 136)
        Me.tbCurAgi.Maximum = 99
        Me.tbCurAgi.Name = "tbCurAgi"
        Me.tbCurAgi.ReadOnly = True
        Me.tbCurAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbCurAgi.TabIndex = 278
        '
        'tbCurMP
        '
        Me.tbCurMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurMP.Enabled = False
        Me.tbCurMP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurMP.Location = New System.Drawing.Point(120, 88)
        Me.tbCurMP.Maximum = 999
        Me.tbCurMP.Name = "tbCurMP"
        Me.tbCurMP.ReadOnly = True
        Me.tbCurMP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurMP.TabIndex = 273
        '
        'tbBaseAgi
        '
        Me.tbBaseAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseAgi.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbBaseAgi.Location = New System.Drawing.Point(120, 136)
        Me.tbBaseAgi.Maximum = 99
        Me.tbBaseAgi.Name = "tbBaseAgi"
        Me.tbBaseAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseAgi.TabIndex = 277
        '
        'tbMaxMP
        '
        Me.tbMaxMP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxMP.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMaxMP.Location = New System.Drawing.Point(180, 88)
        Me.tbMaxMP.Maximum = 999
        Me.tbMaxMP.Name = "tbMaxMP"
        Me.tbMaxMP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxMP.TabIndex = 274
        '
        'tbCurStr
        '
        Me.tbCurStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurStr.Enabled = False
        Me.tbCurStr.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCurStr.Location = New System.Drawing.Point(180, 112)
        Me.tbCurStr.Maximum = 99
        Me.tbCurStr.Name = "tbCurStr"
        Me.tbCurStr.ReadOnly = True
        Me.tbCurStr.Size = New System.Drawing.Size(56, 22)
        Me.tbCurStr.TabIndex = 276
        '
        'tbBaseStr
        '
        Me.tbBaseStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseStr.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbBaseStr.Location = New System.Drawing.Point(120, 112)
        Me.tbBaseStr.Maximum = 99
        Me.tbBaseStr.Name = "tbBaseStr"
        Me.tbBaseStr.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseStr.TabIndex = 275
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.clbResistType)
        Me.GroupBox9.Controls.Add(Me.clbResistEle)
        Me.GroupBox9.Controls.Add(Me.clbResistStatus)
        Me.GroupBox9.Location = New System.Drawing.Point(612, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(300, 272)
        Me.GroupBox9.TabIndex = 314
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Status"
        '
        'clbResistType
        '
        Me.clbResistType.ColumnWidth = 144
        Me.clbResistType.Enabled = False
        Me.clbResistType.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.clbResistType.FormattingEnabled = True
        Me.clbResistType.Location = New System.Drawing.Point(4, 202)
        Me.clbResistType.MultiColumn = True
        Me.clbResistType.Name = "CheckedListBox1"
        Me.clbResistType.Size = New System.Drawing.Size(292, 64)
        Me.clbResistType.TabIndex = 0
        '
        'clbResistEle
        '
        Me.clbResistEle.ColumnWidth = 144
        Me.clbResistEle.Enabled = False
        Me.clbResistEle.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.clbResistEle.FormattingEnabled = True
        Me.clbResistEle.Location = New System.Drawing.Point(4, 139)
        Me.clbResistEle.MultiColumn = True
        Me.clbResistEle.Name = "CheckedListBox2"
        Me.clbResistEle.Size = New System.Drawing.Size(292, 64)
        Me.clbResistEle.TabIndex = 0
        '
        'clbResistStatus
        '
        Me.clbResistStatus.ColumnWidth = 144
        Me.clbResistStatus.Enabled = False
        Me.clbResistStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.clbResistStatus.FormattingEnabled = True
        Me.clbResistStatus.Location = New System.Drawing.Point(-4, 8)
        Me.clbResistStatus.MultiColumn = True
        Me.clbResistStatus.Name = "CheckedListBox3"
        Me.clbResistStatus.Size = New System.Drawing.Size(292, 124)
        Me.clbResistStatus.TabIndex = 0
        '
        'clbAtkType
        '
        Me.clbAtkType.ColumnWidth = 144
        Me.clbAtkType.Enabled = False
        Me.clbAtkType.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.clbAtkType.FormattingEnabled = True
        Me.clbAtkType.Location = New System.Drawing.Point(4, 202)
        Me.clbAtkType.MultiColumn = True
        Me.clbAtkType.Name = "CheckedListBox6"
        Me.clbAtkType.Size = New System.Drawing.Size(292, 64)
        Me.clbAtkType.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.clbAtkType)
        Me.GroupBox6.Controls.Add(Me.clbAtkEle)
        Me.GroupBox6.Controls.Add(Me.clbAtkStatus)
        Me.GroupBox6.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(300, 272)
        Me.GroupBox6.TabIndex = 313
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Elemental"
        '
        'clbAtkEle
        '
        Me.clbAtkEle.ColumnWidth = 144
        Me.clbAtkEle.Enabled = False
        Me.clbAtkEle.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.clbAtkEle.FormattingEnabled = True
        Me.clbAtkEle.Location = New System.Drawing.Point(4, 139)
        Me.clbAtkEle.MultiColumn = True
        Me.clbAtkEle.Name = "CheckedListBox4"
        Me.clbAtkEle.Size = New System.Drawing.Size(292, 64)
        Me.clbAtkEle.TabIndex = 0
        '
        'clbAtkStatus
        '
        Me.clbAtkStatus.ColumnWidth = 144
        Me.clbAtkStatus.Enabled = False
        Me.clbAtkStatus.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.clbAtkStatus.FormattingEnabled = True
        Me.clbAtkStatus.Location = New System.Drawing.Point(4, 16)
        Me.clbAtkStatus.MultiColumn = True
        Me.clbAtkStatus.Name = "CheckedListBox5"
        Me.clbAtkStatus.Size = New System.Drawing.Size(292, 124)
        Me.clbAtkStatus.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmbChar)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 44)
        Me.GroupBox4.TabIndex = 315
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Character"
        '
        'cmbChar
        '
        Me.cmbChar.BackColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.cmbChar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChar.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbChar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cmbChar.FormattingEnabled = True
        Me.cmbChar.Items.AddRange(New Object() {"Cecil (Dark Knight)", "Kain (Dragoon)", "Cecil (Paladin)", "Rosa (White Mage)", "Edge (Ninja)", "Yang (Monk)", "Rydia (Summoner)", "Tellah (Sage)", "Edward (Bard)", "Palom (Mage)", "Porom (White Mage)", "Cid (Engineer)"})
        Me.cmbChar.Location = New System.Drawing.Point(4, 16)
        Me.cmbChar.Name = "cmbChar"
        Me.cmbChar.Size = New System.Drawing.Size(292, 21)
        Me.cmbChar.TabIndex = 14
        '
        'GBA_FF4_Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.tbAddedMDef)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.tbAddedDef)
        Me.Controls.Add(Me.gbStats)
        Me.Controls.Add(Me.tbAddedAtk)
        Me.Controls.Add(Me.gbEquip)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF4_Character"
        Me.Text = "Character"
        Me.gbEquip.ResumeLayout(False)
        Me.gbEquip.PerformLayout()
        Me.gbStats.ResumeLayout(False)
        Me.gbStats.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbArms As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBody As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHead As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLHand As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRHand As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHand As System.Windows.Forms.ComboBox
    Friend WithEvents gbEquip As System.Windows.Forms.GroupBox
    Friend WithEvents tbAddedMDef As Pandora.NumericUpDown
    Friend WithEvents tbAddedDef As Pandora.NumericUpDown
    Friend WithEvents tbAddedAtk As Pandora.NumericUpDown
    Friend WithEvents tbBaseStr As Pandora.NumericUpDown
    Friend WithEvents tbCurStr As Pandora.NumericUpDown
    Friend WithEvents tbMaxMP As Pandora.NumericUpDown
    Friend WithEvents tbBaseAgi As Pandora.NumericUpDown
    Friend WithEvents tbCurMP As Pandora.NumericUpDown
    Friend WithEvents tbCurAgi As Pandora.NumericUpDown
    Friend WithEvents tbBaseStam As Pandora.NumericUpDown
    Friend WithEvents tbCurHP As Pandora.NumericUpDown
    Friend WithEvents tbCurStam As Pandora.NumericUpDown
    Friend WithEvents tbExp As Pandora.NumericUpDown
    Friend WithEvents tbBaseInt As Pandora.NumericUpDown
    Friend WithEvents tbCurInt As Pandora.NumericUpDown
    Friend WithEvents tbBaseSpirit As Pandora.NumericUpDown
    Friend WithEvents tbCurSpirit As Pandora.NumericUpDown
    Friend WithEvents tbNumAtk As Pandora.NumericUpDown
    Friend WithEvents tbAtk As Pandora.NumericUpDown
    Friend WithEvents tbAcc As Pandora.NumericUpDown
    Friend WithEvents tbNumDef As Pandora.NumericUpDown
    Friend WithEvents tbDef As Pandora.NumericUpDown
    Friend WithEvents tbEva As Pandora.NumericUpDown
    Friend WithEvents tbNumMDef As Pandora.NumericUpDown
    Friend WithEvents tbMDef As Pandora.NumericUpDown
    Friend WithEvents tbMEva As Pandora.NumericUpDown
    Friend WithEvents tbLevel As Pandora.NumericUpDown
    Friend WithEvents gbStats As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents clbResistStatus As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbResistType As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbAtkType As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents clbAtkStatus As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbResistEle As System.Windows.Forms.CheckedListBox
    Friend WithEvents clbAtkEle As System.Windows.Forms.CheckedListBox
    Friend WithEvents tbArrowsL As System.Windows.Forms.TextBox
    Friend WithEvents tbArrowsR As System.Windows.Forms.TextBox
    Friend WithEvents tbMaxHP As Pandora.NumericUpDown
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
End Class
End Namespace
