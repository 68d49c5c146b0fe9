Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NDS_ChronoTrigger_Character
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
          Me.GroupBox2 = New System.Windows.Forms.GroupBox()
          Me.Label15 = New System.Windows.Forms.Label()
          Me.cmbAccessory = New System.Windows.Forms.ComboBox()
          Me.Label16 = New System.Windows.Forms.Label()
          Me.cmbArmor = New System.Windows.Forms.ComboBox()
          Me.Label14 = New System.Windows.Forms.Label()
          Me.cmbHelm = New System.Windows.Forms.ComboBox()
          Me.Label13 = New System.Windows.Forms.Label()
          Me.cmbWeapon = New System.Windows.Forms.ComboBox()
          Me.GroupBox1 = New System.Windows.Forms.GroupBox()
          Me.tbDef = New Pandora.NumericUpDown()
          Me.Label10 = New System.Windows.Forms.Label()
          Me.Label7 = New System.Windows.Forms.Label()
          Me.tbStam = New Pandora.NumericUpDown()
          Me.Label11 = New System.Windows.Forms.Label()
          Me.tbAtk = New Pandora.NumericUpDown()
          Me.Label12 = New System.Windows.Forms.Label()
          Me.tbMDef = New Pandora.NumericUpDown()
          Me.Label8 = New System.Windows.Forms.Label()
          Me.tbEva = New Pandora.NumericUpDown()
          Me.Label9 = New System.Windows.Forms.Label()
          Me.tbMagic = New Pandora.NumericUpDown()
          Me.tbSpeed = New Pandora.NumericUpDown()
          Me.Label4 = New System.Windows.Forms.Label()
          Me.Label5 = New System.Windows.Forms.Label()
          Me.tbAcc = New Pandora.NumericUpDown()
          Me.Label6 = New System.Windows.Forms.Label()
          Me.tbStr = New Pandora.NumericUpDown()
          Me.tbExp = New Pandora.NumericUpDown()
          Me.tbLevel = New Pandora.NumericUpDown()
          Me.Label3 = New System.Windows.Forms.Label()
          Me.Label2 = New System.Windows.Forms.Label()
          Me.tbMaxMP = New Pandora.NumericUpDown()
          Me.tbCurMP = New Pandora.NumericUpDown()
          Me.Label1 = New System.Windows.Forms.Label()
          Me.tbMaxHP = New Pandora.NumericUpDown()
          Me.tbCurHP = New Pandora.NumericUpDown()
          Me.GroupBox3 = New System.Windows.Forms.GroupBox()
          Me.cmbChar = New System.Windows.Forms.ComboBox()
          Me.GroupBox2.SuspendLayout()
          Me.GroupBox1.SuspendLayout()
          Me.GroupBox3.SuspendLayout()
          Me.SuspendLayout()
          '
          'GroupBox2
          '
          Me.GroupBox2.Controls.Add(Me.Label15)
          Me.GroupBox2.Controls.Add(Me.cmbAccessory)
          Me.GroupBox2.Controls.Add(Me.Label16)
          Me.GroupBox2.Controls.Add(Me.cmbArmor)
          Me.GroupBox2.Controls.Add(Me.Label14)
          Me.GroupBox2.Controls.Add(Me.cmbHelm)
          Me.GroupBox2.Controls.Add(Me.Label13)
          Me.GroupBox2.Controls.Add(Me.cmbWeapon)
          Me.GroupBox2.Location = New System.Drawing.Point(4, 360)
          Me.GroupBox2.Name = "GroupBox2"
          Me.GroupBox2.Size = New System.Drawing.Size(300, 120)
          Me.GroupBox2.TabIndex = 4
          Me.GroupBox2.TabStop = False
          Me.GroupBox2.Text = "Equiped Items"
          '
          'Label15
          '
          Me.Label15.Location = New System.Drawing.Point(4, 92)
          Me.Label15.Name = "Label15"
          Me.Label15.Size = New System.Drawing.Size(116, 21)
          Me.Label15.TabIndex = 33
          Me.Label15.Text = "Accessory:"
          Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'cmbAccessory
          '
          Me.cmbAccessory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
          Me.cmbAccessory.FormattingEnabled = True
          Me.cmbAccessory.Location = New System.Drawing.Point(120, 92)
          Me.cmbAccessory.Name = "cmbAccessory"
          Me.cmbAccessory.Size = New System.Drawing.Size(176, 21)
          Me.cmbAccessory.TabIndex = 32
          '
          'Label16
          '
          Me.Label16.Location = New System.Drawing.Point(4, 68)
          Me.Label16.Name = "Label16"
          Me.Label16.Size = New System.Drawing.Size(116, 21)
          Me.Label16.TabIndex = 31
          Me.Label16.Text = "Shield/Armor:"
          Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'cmbArmor
          '
          Me.cmbArmor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
          Me.cmbArmor.FormattingEnabled = True
          Me.cmbArmor.Location = New System.Drawing.Point(120, 68)
          Me.cmbArmor.Name = "cmbArmor"
          Me.cmbArmor.Size = New System.Drawing.Size(176, 21)
          Me.cmbArmor.TabIndex = 30
          '
          'Label14
          '
          Me.Label14.Location = New System.Drawing.Point(4, 44)
          Me.Label14.Name = "Label14"
          Me.Label14.Size = New System.Drawing.Size(116, 21)
          Me.Label14.TabIndex = 29
          Me.Label14.Text = "Helm:"
          Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'cmbHelm
          '
          Me.cmbHelm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
          Me.cmbHelm.FormattingEnabled = True
          Me.cmbHelm.Location = New System.Drawing.Point(120, 44)
          Me.cmbHelm.Name = "cmbHelm"
          Me.cmbHelm.Size = New System.Drawing.Size(176, 21)
          Me.cmbHelm.TabIndex = 28
          '
          'Label13
          '
          Me.Label13.Location = New System.Drawing.Point(4, 20)
          Me.Label13.Name = "Label13"
          Me.Label13.Size = New System.Drawing.Size(116, 21)
          Me.Label13.TabIndex = 27
          Me.Label13.Text = "Weapon:"
          Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'cmbWeapon
          '
          Me.cmbWeapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
          Me.cmbWeapon.FormattingEnabled = True
          Me.cmbWeapon.Location = New System.Drawing.Point(120, 20)
          Me.cmbWeapon.Name = "cmbWeapon"
          Me.cmbWeapon.Size = New System.Drawing.Size(176, 21)
          Me.cmbWeapon.TabIndex = 0
          '
          'GroupBox1
          '
          Me.GroupBox1.Controls.Add(Me.tbDef)
          Me.GroupBox1.Controls.Add(Me.Label10)
          Me.GroupBox1.Controls.Add(Me.Label7)
          Me.GroupBox1.Controls.Add(Me.tbStam)
          Me.GroupBox1.Controls.Add(Me.Label11)
          Me.GroupBox1.Controls.Add(Me.tbAtk)
          Me.GroupBox1.Controls.Add(Me.Label12)
          Me.GroupBox1.Controls.Add(Me.tbMDef)
          Me.GroupBox1.Controls.Add(Me.Label8)
          Me.GroupBox1.Controls.Add(Me.tbEva)
          Me.GroupBox1.Controls.Add(Me.Label9)
          Me.GroupBox1.Controls.Add(Me.tbMagic)
          Me.GroupBox1.Controls.Add(Me.tbSpeed)
          Me.GroupBox1.Controls.Add(Me.Label4)
          Me.GroupBox1.Controls.Add(Me.Label5)
          Me.GroupBox1.Controls.Add(Me.tbAcc)
          Me.GroupBox1.Controls.Add(Me.Label6)
          Me.GroupBox1.Controls.Add(Me.tbStr)
          Me.GroupBox1.Controls.Add(Me.tbExp)
          Me.GroupBox1.Controls.Add(Me.tbLevel)
          Me.GroupBox1.Controls.Add(Me.Label3)
          Me.GroupBox1.Controls.Add(Me.Label2)
          Me.GroupBox1.Controls.Add(Me.tbMaxMP)
          Me.GroupBox1.Controls.Add(Me.tbCurMP)
          Me.GroupBox1.Controls.Add(Me.Label1)
          Me.GroupBox1.Controls.Add(Me.tbMaxHP)
          Me.GroupBox1.Controls.Add(Me.tbCurHP)
          Me.GroupBox1.Location = New System.Drawing.Point(4, 48)
          Me.GroupBox1.Name = "GroupBox1"
          Me.GroupBox1.Size = New System.Drawing.Size(300, 312)
          Me.GroupBox1.TabIndex = 3
          Me.GroupBox1.TabStop = False
          Me.GroupBox1.Text = "Base Stats"
          '
          'tbDef
          '
          Me.tbDef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbDef.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbDef.Location = New System.Drawing.Point(120, 284)
          Me.tbDef.Maximum = 65535
          Me.tbDef.Name = "tbDef"
          Me.tbDef.Size = New System.Drawing.Size(56, 22)
          Me.tbDef.TabIndex = 27
          '
          'Label10
          '
          Me.Label10.Location = New System.Drawing.Point(4, 284)
          Me.Label10.Name = "Label10"
          Me.Label10.Size = New System.Drawing.Size(116, 22)
          Me.Label10.TabIndex = 26
          Me.Label10.Text = "Defense:"
          Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'Label7
          '
          Me.Label7.Location = New System.Drawing.Point(4, 116)
          Me.Label7.Name = "Label7"
          Me.Label7.Size = New System.Drawing.Size(116, 22)
          Me.Label7.TabIndex = 20
          Me.Label7.Text = "Magical Defense:"
          Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbStam
          '
          Me.tbStam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbStam.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbStam.Location = New System.Drawing.Point(120, 116)
          Me.tbStam.Maximum = 65535
          Me.tbStam.Name = "tbStam"
          Me.tbStam.Size = New System.Drawing.Size(56, 22)
          Me.tbStam.TabIndex = 21
          '
          'Label11
          '
          Me.Label11.Location = New System.Drawing.Point(4, 260)
          Me.Label11.Name = "Label11"
          Me.Label11.Size = New System.Drawing.Size(116, 22)
          Me.Label11.TabIndex = 25
          Me.Label11.Text = "Attack:"
          Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbAtk
          '
          Me.tbAtk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbAtk.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbAtk.Location = New System.Drawing.Point(120, 260)
          Me.tbAtk.Maximum = 65535
          Me.tbAtk.Name = "tbAtk"
          Me.tbAtk.Size = New System.Drawing.Size(56, 22)
          Me.tbAtk.TabIndex = 24
          '
          'Label12
          '
          Me.Label12.Location = New System.Drawing.Point(4, 236)
          Me.Label12.Name = "Label12"
          Me.Label12.Size = New System.Drawing.Size(116, 22)
          Me.Label12.TabIndex = 23
          Me.Label12.Text = "Magic:"
          Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbMDef
          '
          Me.tbMDef.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbMDef.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbMDef.Location = New System.Drawing.Point(120, 236)
          Me.tbMDef.Maximum = 65535
          Me.tbMDef.Name = "tbMDef"
          Me.tbMDef.Size = New System.Drawing.Size(56, 22)
          Me.tbMDef.TabIndex = 22
          '
          'Label8
          '
          Me.Label8.Location = New System.Drawing.Point(4, 212)
          Me.Label8.Name = "Label8"
          Me.Label8.Size = New System.Drawing.Size(116, 22)
          Me.Label8.TabIndex = 19
          Me.Label8.Text = "Magic Evade:"
          Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbEva
          '
          Me.tbEva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbEva.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbEva.Location = New System.Drawing.Point(120, 212)
          Me.tbEva.Maximum = 65535
          Me.tbEva.Name = "tbEva"
          Me.tbEva.Size = New System.Drawing.Size(56, 22)
          Me.tbEva.TabIndex = 18
          '
          'Label9
          '
          Me.Label9.Location = New System.Drawing.Point(4, 164)
          Me.Label9.Name = "Label9"
          Me.Label9.Size = New System.Drawing.Size(116, 22)
          Me.Label9.TabIndex = 17
          Me.Label9.Text = "Speed:"
          Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbMagic
          '
          Me.tbMagic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbMagic.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbMagic.Location = New System.Drawing.Point(120, 164)
          Me.tbMagic.Maximum = 65535
          Me.tbMagic.Name = "tbMagic"
          Me.tbMagic.Size = New System.Drawing.Size(56, 22)
          Me.tbMagic.TabIndex = 16
          '
          'tbSpeed
          '
          Me.tbSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbSpeed.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbSpeed.Location = New System.Drawing.Point(120, 140)
          Me.tbSpeed.Maximum = 65535
          Me.tbSpeed.Name = "tbSpeed"
          Me.tbSpeed.Size = New System.Drawing.Size(56, 22)
          Me.tbSpeed.TabIndex = 15
          '
          'Label4
          '
          Me.Label4.Location = New System.Drawing.Point(4, 140)
          Me.Label4.Name = "Label4"
          Me.Label4.Size = New System.Drawing.Size(116, 22)
          Me.Label4.TabIndex = 14
          Me.Label4.Text = "Magic:"
          Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'Label5
          '
          Me.Label5.Location = New System.Drawing.Point(4, 188)
          Me.Label5.Name = "Label5"
          Me.Label5.Size = New System.Drawing.Size(116, 22)
          Me.Label5.TabIndex = 13
          Me.Label5.Text = "Evade:"
          Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbAcc
          '
          Me.tbAcc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbAcc.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbAcc.Location = New System.Drawing.Point(120, 188)
          Me.tbAcc.Maximum = 65535
          Me.tbAcc.Name = "tbAcc"
          Me.tbAcc.Size = New System.Drawing.Size(56, 22)
          Me.tbAcc.TabIndex = 12
          '
          'Label6
          '
          Me.Label6.Location = New System.Drawing.Point(4, 92)
          Me.Label6.Name = "Label6"
          Me.Label6.Size = New System.Drawing.Size(116, 22)
          Me.Label6.TabIndex = 11
          Me.Label6.Text = "Strength:"
          Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbStr
          '
          Me.tbStr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbStr.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbStr.Location = New System.Drawing.Point(120, 92)
          Me.tbStr.Maximum = 65535
          Me.tbStr.Name = "tbStr"
          Me.tbStr.Size = New System.Drawing.Size(56, 22)
          Me.tbStr.TabIndex = 10
          '
          'tbExp
          '
          Me.tbExp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbExp.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbExp.Location = New System.Drawing.Point(180, 68)
          Me.tbExp.Maximum = 9999999
          Me.tbExp.Name = "tbExp"
          Me.tbExp.Size = New System.Drawing.Size(116, 22)
          Me.tbExp.TabIndex = 8
          '
          'tbLevel
          '
          Me.tbLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbLevel.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbLevel.Location = New System.Drawing.Point(120, 68)
          Me.tbLevel.Maximum = 65535
          Me.tbLevel.Name = "tbLevel"
          Me.tbLevel.Size = New System.Drawing.Size(56, 22)
          Me.tbLevel.TabIndex = 7
          '
          'Label3
          '
          Me.Label3.Location = New System.Drawing.Point(4, 68)
          Me.Label3.Name = "Label3"
          Me.Label3.Size = New System.Drawing.Size(116, 22)
          Me.Label3.TabIndex = 6
          Me.Label3.Text = "Level / Exp:"
          Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'Label2
          '
          Me.Label2.Location = New System.Drawing.Point(4, 44)
          Me.Label2.Name = "Label2"
          Me.Label2.Size = New System.Drawing.Size(116, 22)
          Me.Label2.TabIndex = 5
          Me.Label2.Text = "Max MP:"
          Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbMaxMP
          '
          Me.tbMaxMP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbMaxMP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbMaxMP.Location = New System.Drawing.Point(180, 44)
          Me.tbMaxMP.Maximum = 65535
          Me.tbMaxMP.Name = "tbMaxMP"
          Me.tbMaxMP.Size = New System.Drawing.Size(56, 22)
          Me.tbMaxMP.TabIndex = 4
          '
          'tbCurMP
          '
          Me.tbCurMP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbCurMP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbCurMP.Location = New System.Drawing.Point(120, 44)
          Me.tbCurMP.Maximum = 65535
          Me.tbCurMP.Name = "tbCurMP"
          Me.tbCurMP.Size = New System.Drawing.Size(56, 22)
          Me.tbCurMP.TabIndex = 3
          '
          'Label1
          '
          Me.Label1.Location = New System.Drawing.Point(4, 20)
          Me.Label1.Name = "Label1"
          Me.Label1.Size = New System.Drawing.Size(116, 22)
          Me.Label1.TabIndex = 2
          Me.Label1.Text = "Max HP:"
          Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
          '
          'tbMaxHP
          '
          Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbMaxHP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbMaxHP.Location = New System.Drawing.Point(180, 20)
          Me.tbMaxHP.Maximum = 65535
          Me.tbMaxHP.Name = "tbMaxHP"
          Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
          Me.tbMaxHP.TabIndex = 1
          '
          'tbCurHP
          '
          Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
          Me.tbCurHP.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
          Me.tbCurHP.Location = New System.Drawing.Point(120, 20)
          Me.tbCurHP.Maximum = 65535
          Me.tbCurHP.Name = "tbCurHP"
          Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
          Me.tbCurHP.TabIndex = 0
          '
          'GroupBox3
          '
          Me.GroupBox3.Controls.Add(Me.cmbChar)
          Me.GroupBox3.Location = New System.Drawing.Point(4, 4)
          Me.GroupBox3.Name = "GroupBox3"
          Me.GroupBox3.Size = New System.Drawing.Size(300, 44)
          Me.GroupBox3.TabIndex = 5
          Me.GroupBox3.TabStop = False
          Me.GroupBox3.Text = "Character"
          '
          'cmbChar
          '
          Me.cmbChar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
          Me.cmbChar.FormattingEnabled = True
          Me.cmbChar.Items.AddRange(New Object() {"Crono", "Marle", "Lucca", "Robo", "Frog", "Ayla", "Magus"})
          Me.cmbChar.Location = New System.Drawing.Point(4, 16)
          Me.cmbChar.Name = "cmbChar"
          Me.cmbChar.Size = New System.Drawing.Size(292, 21)
          Me.cmbChar.TabIndex = 1
          '
          'NDS_ChronoTrigger_Character
          '
          Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
          Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
          Me.ClientSize = New System.Drawing.Size(916, 529)
          Me.Controls.Add(Me.GroupBox3)
          Me.Controls.Add(Me.GroupBox2)
          Me.Controls.Add(Me.GroupBox1)
          Me.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!)
          Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
          Me.Name = "NDS_ChronoTrigger_Character"
          Me.Text = "NDS_ChronoTrigger_Character"
          Me.GroupBox2.ResumeLayout(False)
          Me.GroupBox1.ResumeLayout(False)
          Me.GroupBox3.ResumeLayout(False)
          Me.ResumeLayout(False)

     End Sub
     Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
     Friend WithEvents Label15 As System.Windows.Forms.Label
     Friend WithEvents cmbAccessory As System.Windows.Forms.ComboBox
     Friend WithEvents Label16 As System.Windows.Forms.Label
     Friend WithEvents cmbArmor As System.Windows.Forms.ComboBox
     Friend WithEvents Label14 As System.Windows.Forms.Label
     Friend WithEvents cmbHelm As System.Windows.Forms.ComboBox
     Friend WithEvents Label13 As System.Windows.Forms.Label
     Friend WithEvents cmbWeapon As System.Windows.Forms.ComboBox
     Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
     Friend WithEvents tbDef As Pandora.NumericUpDown
     Friend WithEvents Label10 As System.Windows.Forms.Label
     Friend WithEvents Label7 As System.Windows.Forms.Label
     Friend WithEvents tbStam As Pandora.NumericUpDown
     Friend WithEvents Label11 As System.Windows.Forms.Label
     Friend WithEvents tbAtk As Pandora.NumericUpDown
     Friend WithEvents Label12 As System.Windows.Forms.Label
     Friend WithEvents tbMDef As Pandora.NumericUpDown
     Friend WithEvents Label8 As System.Windows.Forms.Label
     Friend WithEvents tbEva As Pandora.NumericUpDown
     Friend WithEvents Label9 As System.Windows.Forms.Label
     Friend WithEvents tbMagic As Pandora.NumericUpDown
     Friend WithEvents tbSpeed As Pandora.NumericUpDown
     Friend WithEvents Label4 As System.Windows.Forms.Label
     Friend WithEvents Label5 As System.Windows.Forms.Label
     Friend WithEvents tbAcc As Pandora.NumericUpDown
     Friend WithEvents Label6 As System.Windows.Forms.Label
     Friend WithEvents tbStr As Pandora.NumericUpDown
     Friend WithEvents tbExp As Pandora.NumericUpDown
     Friend WithEvents tbLevel As Pandora.NumericUpDown
     Friend WithEvents Label3 As System.Windows.Forms.Label
     Friend WithEvents Label2 As System.Windows.Forms.Label
     Friend WithEvents tbMaxMP As Pandora.NumericUpDown
     Friend WithEvents tbCurMP As Pandora.NumericUpDown
     Friend WithEvents Label1 As System.Windows.Forms.Label
     Friend WithEvents tbMaxHP As Pandora.NumericUpDown
     Friend WithEvents tbCurHP As Pandora.NumericUpDown
     Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
     Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
End Class
End Namespace
