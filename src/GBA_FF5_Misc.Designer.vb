Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF5_Misc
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
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Me.tbSeconds = New Pandora.NumericUpDown()
        Me.tbMinutes = New Pandora.NumericUpDown()
        Me.tbGil = New Pandora.NumericUpDown()
        Me.tbHours = New Pandora.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbVehicle = New System.Windows.Forms.ComboBox()
        Me.cmbMapModel = New System.Windows.Forms.ComboBox()
        Me.tbFacing = New Pandora.NumericUpDown()
        Me.tbAirshipY = New Pandora.NumericUpDown()
        Me.tbAirshipX = New Pandora.NumericUpDown()
        Me.tbPirateShipY = New Pandora.NumericUpDown()
        Me.tbPirateShipX = New Pandora.NumericUpDown()
        Me.tbSubmarineY = New Pandora.NumericUpDown()
        Me.tbSubmarineX = New Pandora.NumericUpDown()
        Me.tbDragonY = New Pandora.NumericUpDown()
        Me.tbDragonX = New Pandora.NumericUpDown()
        Me.tbBlackChocoboY = New Pandora.NumericUpDown()
        Me.tbBlackChocoboX = New Pandora.NumericUpDown()
        Me.tbChocoboY = New Pandora.NumericUpDown()
        Me.tbChocoboX = New Pandora.NumericUpDown()
        Me.tbPosY = New Pandora.NumericUpDown()
        Me.tbPosX = New Pandora.NumericUpDown()
        Me.cmbMap = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.clbPianos = New System.Windows.Forms.CheckedListBox()
        Me.cbLoc = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.clbJobs = New System.Windows.Forms.CheckedListBox()
        Me.tbCombatFled = New Pandora.NumericUpDown()
        Me.tbCombatEnc = New Pandora.NumericUpDown()
        Me.cbChocobo = New System.Windows.Forms.CheckBox()
        Me.cbBlackChocobo = New System.Windows.Forms.CheckBox()
        Me.cbSubmarine = New System.Windows.Forms.CheckBox()
        Me.cbDragon = New System.Windows.Forms.CheckBox()
        Me.cbAirship = New System.Windows.Forms.CheckBox()
        Me.cbPirateShip = New System.Windows.Forms.CheckBox()
        Me.tbSavedCount = New Pandora.NumericUpDown()
        Me.tbMonstersSlain = New Pandora.NumericUpDown()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        GroupBox1 = New System.Windows.Forms.GroupBox()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(4, 20)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(116, 21)
        Label1.TabIndex = 10
        Label1.Text = "Playtime:"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Label2.Location = New System.Drawing.Point(4, 44)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(116, 21)
        Label2.TabIndex = 11
        Label2.Text = "Gil:"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.tbSavedCount)
        GroupBox1.Controls.Add(Label14)
        GroupBox1.Controls.Add(Me.tbMonstersSlain)
        GroupBox1.Controls.Add(Label13)
        GroupBox1.Controls.Add(Me.tbCombatFled)
        GroupBox1.Controls.Add(Me.tbCombatEnc)
        GroupBox1.Controls.Add(Label12)
        GroupBox1.Controls.Add(Me.tbSeconds)
        GroupBox1.Controls.Add(Me.tbMinutes)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Controls.Add(Me.tbGil)
        GroupBox1.Controls.Add(Me.tbHours)
        GroupBox1.Location = New System.Drawing.Point(4, 4)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(300, 144)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        GroupBox1.Text = "Party"
        '
        'tbSeconds
        '
        Me.tbSeconds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSeconds.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbSeconds.Location = New System.Drawing.Point(240, 20)
        Me.tbSeconds.Name = "tbSeconds"
        Me.tbSeconds.Size = New System.Drawing.Size(56, 22)
        Me.tbSeconds.TabIndex = 13
        '
        'tbMinutes
        '
        Me.tbMinutes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMinutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMinutes.Location = New System.Drawing.Point(180, 20)
        Me.tbMinutes.Name = "tbMinutes"
        Me.tbMinutes.Size = New System.Drawing.Size(56, 22)
        Me.tbMinutes.TabIndex = 12
        '
        'tbGil
        '
        Me.tbGil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbGil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbGil.Location = New System.Drawing.Point(120, 44)
        Me.tbGil.Maximum = 9999999
        Me.tbGil.Name = "tbGil"
        Me.tbGil.Size = New System.Drawing.Size(116, 22)
        Me.tbGil.TabIndex = 9
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 20)
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 8
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(4, 92)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(112, 21)
        Label3.TabIndex = 25
        Label3.Text = "Pirate Ship, Facing:"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(4, 116)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(112, 21)
        Label4.TabIndex = 26
        Label4.Text = "Airship:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 140)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(112, 21)
        Label5.TabIndex = 27
        Label5.Text = "Chocobo:"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 164)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(112, 21)
        Label6.TabIndex = 28
        Label6.Text = "Black Chocobo:"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 188)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(112, 21)
        Label7.TabIndex = 29
        Label7.Text = "Dragon / Wind:"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Label8.Location = New System.Drawing.Point(4, 236)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(112, 21)
        Label8.TabIndex = 35
        Label8.Text = ""
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Label9.Location = New System.Drawing.Point(4, 212)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(112, 21)
        Label9.TabIndex = 34
        Label9.Text = ""
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(4, 44)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(112, 21)
        Label10.TabIndex = 38
        Label10.Text = ""
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(4, 68)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(112, 21)
        Label11.TabIndex = 40
        Label11.Text = ""
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbAirship)
        Me.GroupBox2.Controls.Add(Me.cbPirateShip)
        Me.GroupBox2.Controls.Add(Me.cbSubmarine)
        Me.GroupBox2.Controls.Add(Me.cbDragon)
        Me.GroupBox2.Controls.Add(Me.cbBlackChocobo)
        Me.GroupBox2.Controls.Add(Me.cbChocobo)
        Me.GroupBox2.Controls.Add(Label11)
        Me.GroupBox2.Controls.Add(Me.cmbVehicle)
        Me.GroupBox2.Controls.Add(Label10)
        Me.GroupBox2.Controls.Add(Me.cmbMapModel)
        Me.GroupBox2.Controls.Add(Me.tbFacing)
        Me.GroupBox2.Controls.Add(Label8)
        Me.GroupBox2.Controls.Add(Label9)
        Me.GroupBox2.Controls.Add(Me.tbAirshipY)
        Me.GroupBox2.Controls.Add(Me.tbAirshipX)
        Me.GroupBox2.Controls.Add(Me.tbPirateShipY)
        Me.GroupBox2.Controls.Add(Me.tbPirateShipX)
        Me.GroupBox2.Controls.Add(Label7)
        Me.GroupBox2.Controls.Add(Label6)
        Me.GroupBox2.Controls.Add(Label5)
        Me.GroupBox2.Controls.Add(Label4)
        Me.GroupBox2.Controls.Add(Label3)
        Me.GroupBox2.Controls.Add(Me.tbSubmarineY)
        Me.GroupBox2.Controls.Add(Me.tbSubmarineX)
        Me.GroupBox2.Controls.Add(Me.tbDragonY)
        Me.GroupBox2.Controls.Add(Me.tbDragonX)
        Me.GroupBox2.Controls.Add(Me.tbBlackChocoboY)
        Me.GroupBox2.Controls.Add(Me.tbBlackChocoboX)
        Me.GroupBox2.Controls.Add(Me.tbChocoboY)
        Me.GroupBox2.Controls.Add(Me.tbChocoboX)
        Me.GroupBox2.Controls.Add(Me.tbPosY)
        Me.GroupBox2.Controls.Add(Me.tbPosX)
        Me.GroupBox2.Controls.Add(Me.cmbMap)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 264)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = ""
        '
        'cmbVehicle
        '
        Me.cmbVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVehicle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbVehicle.FormattingEnabled = True
        Me.cmbVehicle.Location = New System.Drawing.Point(120, 68)
        Me.cmbVehicle.Name = "cmbVehicle"
        Me.cmbVehicle.Size = New System.Drawing.Size(176, 21)
        Me.cmbVehicle.TabIndex = 39
        '
        'cmbMapModel
        '
        Me.cmbMapModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMapModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMapModel.FormattingEnabled = True
        Me.cmbMapModel.Location = New System.Drawing.Point(120, 44)
        Me.cmbMapModel.Name = "cmbMapModel"
        Me.cmbMapModel.Size = New System.Drawing.Size(176, 21)
        Me.cmbMapModel.TabIndex = 37
        '
        'tbFacing
        '
        Me.tbFacing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFacing.Enabled = False
        Me.tbFacing.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbFacing.Location = New System.Drawing.Point(240, 92)
        Me.tbFacing.Name = "tbFacing"
        Me.tbFacing.Size = New System.Drawing.Size(56, 22)
        Me.tbFacing.TabIndex = 36
        '
        'tbAirshipY
        '
        Me.tbAirshipY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAirshipY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAirshipY.Location = New System.Drawing.Point(180, 236)
        Me.tbAirshipY.Name = "tbAirshipY"
        Me.tbAirshipY.Size = New System.Drawing.Size(56, 22)
        Me.tbAirshipY.TabIndex = 33
        '
        'tbAirshipX
        '
        Me.tbAirshipX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAirshipX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAirshipX.Location = New System.Drawing.Point(120, 236)
        Me.tbAirshipX.Name = "tbAirshipX"
        Me.tbAirshipX.Size = New System.Drawing.Size(56, 22)
        Me.tbAirshipX.TabIndex = 32
        '
        'tbPirateShipY
        '
        Me.tbPirateShipY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPirateShipY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbPirateShipY.Location = New System.Drawing.Point(180, 212)
        Me.tbPirateShipY.Name = "tbPirateShipY"
        Me.tbPirateShipY.Size = New System.Drawing.Size(56, 22)
        Me.tbPirateShipY.TabIndex = 31
        '
        'tbPirateShipX
        '
        Me.tbPirateShipX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPirateShipX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbPirateShipX.Location = New System.Drawing.Point(120, 212)
        Me.tbPirateShipX.Name = "tbPirateShipX"
        Me.tbPirateShipX.Size = New System.Drawing.Size(56, 22)
        Me.tbPirateShipX.TabIndex = 30
        '
        'tbSubmarineY
        '
        Me.tbSubmarineY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSubmarineY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbSubmarineY.Location = New System.Drawing.Point(180, 188)
        Me.tbSubmarineY.Name = "tbSubmarineY"
        Me.tbSubmarineY.Size = New System.Drawing.Size(56, 22)
        Me.tbSubmarineY.TabIndex = 24
        '
        'tbSubmarineX
        '
        Me.tbSubmarineX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSubmarineX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbSubmarineX.Location = New System.Drawing.Point(120, 188)
        Me.tbSubmarineX.Name = "tbSubmarineX"
        Me.tbSubmarineX.Size = New System.Drawing.Size(56, 22)
        Me.tbSubmarineX.TabIndex = 23
        '
        'tbDragonY
        '
        Me.tbDragonY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDragonY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbDragonY.Location = New System.Drawing.Point(180, 164)
        Me.tbDragonY.Name = "tbDragonY"
        Me.tbDragonY.Size = New System.Drawing.Size(56, 22)
        Me.tbDragonY.TabIndex = 22
        '
        'tbDragonX
        '
        Me.tbDragonX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDragonX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbDragonX.Location = New System.Drawing.Point(120, 164)
        Me.tbDragonX.Name = "tbDragonX"
        Me.tbDragonX.Size = New System.Drawing.Size(56, 22)
        Me.tbDragonX.TabIndex = 21
        '
        'tbBlackChocoboY
        '
        Me.tbBlackChocoboY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBlackChocoboY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBlackChocoboY.Location = New System.Drawing.Point(180, 140)
        Me.tbBlackChocoboY.Name = "tbBlackChocoboY"
        Me.tbBlackChocoboY.Size = New System.Drawing.Size(56, 22)
        Me.tbBlackChocoboY.TabIndex = 20
        '
        'tbBlackChocoboX
        '
        Me.tbBlackChocoboX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBlackChocoboX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBlackChocoboX.Location = New System.Drawing.Point(120, 140)
        Me.tbBlackChocoboX.Name = "tbBlackChocoboX"
        Me.tbBlackChocoboX.Size = New System.Drawing.Size(56, 22)
        Me.tbBlackChocoboX.TabIndex = 19
        '
        'tbChocoboY
        '
        Me.tbChocoboY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbChocoboY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbChocoboY.Location = New System.Drawing.Point(180, 116)
        Me.tbChocoboY.Name = "tbChocoboY"
        Me.tbChocoboY.Size = New System.Drawing.Size(56, 22)
        Me.tbChocoboY.TabIndex = 18
        '
        'tbChocoboX
        '
        Me.tbChocoboX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbChocoboX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbChocoboX.Location = New System.Drawing.Point(120, 116)
        Me.tbChocoboX.Name = "tbChocoboX"
        Me.tbChocoboX.Size = New System.Drawing.Size(56, 22)
        Me.tbChocoboX.TabIndex = 17
        '
        'tbPosY
        '
        Me.tbPosY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPosY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbPosY.Location = New System.Drawing.Point(180, 92)
        Me.tbPosY.Name = "tbPosY"
        Me.tbPosY.Size = New System.Drawing.Size(56, 22)
        Me.tbPosY.TabIndex = 16
        '
        'tbPosX
        '
        Me.tbPosX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPosX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbPosX.Location = New System.Drawing.Point(120, 92)
        Me.tbPosX.Name = "tbPosX"
        Me.tbPosX.Size = New System.Drawing.Size(56, 22)
        Me.tbPosX.TabIndex = 15
        '
        'cmbMap
        '
        Me.cmbMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMap.FormattingEnabled = True
        Me.cmbMap.Location = New System.Drawing.Point(4, 20)
        Me.cmbMap.Name = "cmbMap"
        Me.cmbMap.Size = New System.Drawing.Size(292, 21)
        Me.cmbMap.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.clbPianos)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 148)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 152)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Key Item"
        '
        'clbPianos
        '
        Me.clbPianos.CheckOnClick = True
        Me.clbPianos.ColumnWidth = 118
        Me.clbPianos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbPianos.FormattingEnabled = True
        Me.clbPianos.Location = New System.Drawing.Point(4, 20)
        Me.clbPianos.MultiColumn = True
        Me.clbPianos.Name = "clbPianos"
        Me.clbPianos.Size = New System.Drawing.Size(292, 124)
        Me.clbPianos.TabIndex = 1
        '
        'cbLoc
        '
        Me.cbLoc.AutoSize = True
        Me.cbLoc.Location = New System.Drawing.Point(316, 4)
        Me.cbLoc.Name = "cbLoc"
        Me.cbLoc.Size = New System.Drawing.Size(175, 17)
        Me.cbLoc.TabIndex = 4
        Me.cbLoc.Text = "Enable locations at main menu"
        Me.cbLoc.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.clbJobs)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 300)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 220)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Job"
        '
        'clbJobs
        '
        Me.clbJobs.CheckOnClick = True
        Me.clbJobs.ColumnWidth = 144
        Me.clbJobs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbJobs.FormattingEnabled = True
        Me.clbJobs.Location = New System.Drawing.Point(4, 16)
        Me.clbJobs.MultiColumn = True
        Me.clbJobs.Name = "clbJobs"
        Me.clbJobs.Size = New System.Drawing.Size(292, 199)
        Me.clbJobs.TabIndex = 2
        '
        'Label12
        '
        Label12.Location = New System.Drawing.Point(4, 68)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(116, 21)
        Label12.TabIndex = 14
        Label12.Text = ""
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCombatFled
        '
        Me.tbCombatFled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCombatFled.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCombatFled.Location = New System.Drawing.Point(180, 68)
        Me.tbCombatFled.Name = "tbCombatFled"
        Me.tbCombatFled.Size = New System.Drawing.Size(56, 22)
        Me.tbCombatFled.TabIndex = 16
        '
        'tbCombatEnc
        '
        Me.tbCombatEnc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCombatEnc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCombatEnc.Location = New System.Drawing.Point(120, 68)
        Me.tbCombatEnc.Maximum = 65535
        Me.tbCombatEnc.Name = "tbCombatEnc"
        Me.tbCombatEnc.Size = New System.Drawing.Size(56, 22)
        Me.tbCombatEnc.TabIndex = 15
        '
        'cbChocobo
        '
        Me.cbChocobo.Enabled = False
        Me.cbChocobo.Location = New System.Drawing.Point(240, 116)
        Me.cbChocobo.Name = "cbChocobo"
        Me.cbChocobo.Size = New System.Drawing.Size(56, 22)
        Me.cbChocobo.TabIndex = 6
        Me.cbChocobo.Text = "On"
        Me.cbChocobo.UseVisualStyleBackColor = True
        '
        'cbBlackChocobo
        '
        Me.cbBlackChocobo.Enabled = False
        Me.cbBlackChocobo.Location = New System.Drawing.Point(240, 140)
        Me.cbBlackChocobo.Name = "cbBlackChocobo"
        Me.cbBlackChocobo.Size = New System.Drawing.Size(56, 22)
        Me.cbBlackChocobo.TabIndex = 41
        Me.cbBlackChocobo.Text = "On"
        Me.cbBlackChocobo.UseVisualStyleBackColor = True
        '
        'cbSubmarine
        '
        Me.cbSubmarine.Enabled = False
        Me.cbSubmarine.Location = New System.Drawing.Point(240, 188)
        Me.cbSubmarine.Name = "cbSubmarine"
        Me.cbSubmarine.Size = New System.Drawing.Size(56, 22)
        Me.cbSubmarine.TabIndex = 43
        Me.cbSubmarine.Text = "On"
        Me.cbSubmarine.UseVisualStyleBackColor = True
        '
        'cbDragon
        '
        Me.cbDragon.Enabled = False
        Me.cbDragon.Location = New System.Drawing.Point(240, 164)
        Me.cbDragon.Name = "cbDragon"
        Me.cbDragon.Size = New System.Drawing.Size(56, 22)
        Me.cbDragon.TabIndex = 42
        Me.cbDragon.Text = "On"
        Me.cbDragon.UseVisualStyleBackColor = True
        '
        'cbAirship
        '
        Me.cbAirship.Enabled = False
        Me.cbAirship.Location = New System.Drawing.Point(240, 236)
        Me.cbAirship.Name = "cbAirship"
        Me.cbAirship.Size = New System.Drawing.Size(56, 22)
        Me.cbAirship.TabIndex = 45
        Me.cbAirship.Text = "On"
        Me.cbAirship.UseVisualStyleBackColor = True
        '
        'cbPirateShip
        '
        Me.cbPirateShip.Enabled = False
        Me.cbPirateShip.Location = New System.Drawing.Point(240, 212)
        Me.cbPirateShip.Name = "cbPirateShip"
        Me.cbPirateShip.Size = New System.Drawing.Size(56, 22)
        Me.cbPirateShip.TabIndex = 44
        Me.cbPirateShip.Text = "On"
        Me.cbPirateShip.UseVisualStyleBackColor = True
        '
        'tbMonstersSlain
        '
        Me.tbMonstersSlain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMonstersSlain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMonstersSlain.Location = New System.Drawing.Point(120, 92)
        Me.tbMonstersSlain.Maximum = 65535
        Me.tbMonstersSlain.Name = "tbMonstersSlain"
        Me.tbMonstersSlain.Size = New System.Drawing.Size(56, 22)
        Me.tbMonstersSlain.TabIndex = 18
        '
        'Label13
        '
        Label13.Location = New System.Drawing.Point(4, 92)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(116, 21)
        Label13.TabIndex = 17
        Label13.Text = ""
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbSavedCount
        '
        Me.tbSavedCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSavedCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbSavedCount.Location = New System.Drawing.Point(120, 116)
        Me.tbSavedCount.Maximum = 65535
        Me.tbSavedCount.Name = "tbSavedCount"
        Me.tbSavedCount.Size = New System.Drawing.Size(56, 22)
        Me.tbSavedCount.TabIndex = 20
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(4, 116)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(116, 21)
        Label14.TabIndex = 19
        Label14.Text = ""
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBA_FF5_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.cbLoc)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF5_Misc"
        Me.ShowIcon = False
        Me.Text = "Misc."
        GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbSeconds As Pandora.NumericUpDown
    Friend WithEvents tbMinutes As Pandora.NumericUpDown
    Friend WithEvents tbGil As Pandora.NumericUpDown
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbSubmarineY As Pandora.NumericUpDown
    Friend WithEvents tbSubmarineX As Pandora.NumericUpDown
    Friend WithEvents tbDragonY As Pandora.NumericUpDown
    Friend WithEvents tbDragonX As Pandora.NumericUpDown
    Friend WithEvents tbBlackChocoboY As Pandora.NumericUpDown
    Friend WithEvents tbBlackChocoboX As Pandora.NumericUpDown
    Friend WithEvents tbChocoboY As Pandora.NumericUpDown
    Friend WithEvents tbChocoboX As Pandora.NumericUpDown
    Friend WithEvents tbPosY As Pandora.NumericUpDown
    Friend WithEvents tbPosX As Pandora.NumericUpDown
    Friend WithEvents cmbMap As System.Windows.Forms.ComboBox
    Friend WithEvents tbAirshipY As Pandora.NumericUpDown
    Friend WithEvents tbAirshipX As Pandora.NumericUpDown
    Friend WithEvents tbPirateShipY As Pandora.NumericUpDown
    Friend WithEvents tbPirateShipX As Pandora.NumericUpDown
    Friend WithEvents cmbVehicle As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMapModel As System.Windows.Forms.ComboBox
    Friend WithEvents tbFacing As Pandora.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents clbPianos As System.Windows.Forms.CheckedListBox
    Friend WithEvents cbLoc As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents clbJobs As System.Windows.Forms.CheckedListBox
    Friend WithEvents tbCombatFled As Pandora.NumericUpDown
    Friend WithEvents tbCombatEnc As Pandora.NumericUpDown
    Friend WithEvents cbAirship As System.Windows.Forms.CheckBox
    Friend WithEvents cbPirateShip As System.Windows.Forms.CheckBox
    Friend WithEvents cbSubmarine As System.Windows.Forms.CheckBox
    Friend WithEvents cbDragon As System.Windows.Forms.CheckBox
    Friend WithEvents cbBlackChocobo As System.Windows.Forms.CheckBox
    Friend WithEvents cbChocobo As System.Windows.Forms.CheckBox
    Friend WithEvents tbSavedCount As Pandora.NumericUpDown
    Friend WithEvents tbMonstersSlain As Pandora.NumericUpDown
End Class
End Namespace
