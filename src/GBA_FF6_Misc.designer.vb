Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF6_Misc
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
      Dim gbParty As System.Windows.Forms.GroupBox
      Dim lblHours As System.Windows.Forms.Label
      Dim lblSteps As System.Windows.Forms.Label
      Dim lblGil As System.Windows.Forms.Label
      Dim lblLocation As System.Windows.Forms.Label
      Dim lblPosition As System.Windows.Forms.Label
      Dim gbStats As System.Windows.Forms.GroupBox
      Dim lblAddress As System.Windows.Forms.Label
      Dim lblLeader3 As System.Windows.Forms.Label
      Dim lblLeader2 As System.Windows.Forms.Label
      Dim lblLeader1 As System.Windows.Forms.Label
      Me.cmbLocation = New System.Windows.Forms.ComboBox()
      Me.cbLocation = New System.Windows.Forms.CheckBox()
      Me.gbLocation = New System.Windows.Forms.GroupBox()
      Me.cmbParty4 = New System.Windows.Forms.ComboBox()
      Me.cmbParty3 = New System.Windows.Forms.ComboBox()
      Me.cmbParty2 = New System.Windows.Forms.ComboBox()
      Me.cmbParty1 = New System.Windows.Forms.ComboBox()
      Me.tbGil = New Pandora.NumericUpDown()
      Me.tbSteps = New Pandora.NumericUpDown()
      Me.tbSec = New Pandora.NumericUpDown()
      Me.tbMin = New Pandora.NumericUpDown()
      Me.tbHours = New Pandora.NumericUpDown()
      Me.tbMap = New Pandora.NumericUpDown()
      Me.tbX = New Pandora.NumericUpDown()
      Me.tbY = New Pandora.NumericUpDown()
      Me.btnReloadNames = New System.Windows.Forms.Button()
      gbParty = New System.Windows.Forms.GroupBox()
      lblHours = New System.Windows.Forms.Label()
      lblSteps = New System.Windows.Forms.Label()
      lblGil = New System.Windows.Forms.Label()
      lblLocation = New System.Windows.Forms.Label()
      lblPosition = New System.Windows.Forms.Label()
      gbStats = New System.Windows.Forms.GroupBox()
      lblAddress = New System.Windows.Forms.Label()
      lblLeader3 = New System.Windows.Forms.Label()
      lblLeader2 = New System.Windows.Forms.Label()
      lblLeader1 = New System.Windows.Forms.Label()
      gbParty.SuspendLayout()
      gbStats.SuspendLayout()
      Me.gbLocation.SuspendLayout()
      Me.SuspendLayout()
      '
      'lblHours
      '
      lblHours.Location = New System.Drawing.Point(4, 20)
      lblHours.Name = "lblHours"
      lblHours.Size = New System.Drawing.Size(116, 22)
      lblHours.TabIndex = 4
      lblHours.Text = "Hours:"
      lblHours.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblSteps
      '
      lblSteps.Location = New System.Drawing.Point(4, 44)
      lblSteps.Name = "lblSteps"
      lblSteps.Size = New System.Drawing.Size(116, 22)
      lblSteps.TabIndex = 6
      lblSteps.Text = "Steps:"
      lblSteps.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblGil
      '
      lblGil.Location = New System.Drawing.Point(4, 68)
      lblGil.Name = "lblGil"
      lblGil.Size = New System.Drawing.Size(116, 22)
      lblGil.TabIndex = 8
      lblGil.Text = "Gil:"
      lblGil.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'gbParty
      '
      gbParty.Controls.Add(Me.tbGil)
      gbParty.Controls.Add(Me.tbSteps)
      gbParty.Controls.Add(Me.tbSec)
      gbParty.Controls.Add(Me.tbMin)
      gbParty.Controls.Add(Me.tbHours)
      gbParty.Controls.Add(lblGil)
      gbParty.Controls.Add(lblSteps)
      gbParty.Controls.Add(lblHours)
      gbParty.Location = New System.Drawing.Point(4, 4)
      gbParty.Name = "gbParty"
      gbParty.Size = New System.Drawing.Size(300, 96)
      gbParty.TabIndex = 0
      gbParty.TabStop = False
      gbParty.Text = "Quick Access"
      '
      'tbGil
      '
      Me.tbGil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbGil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbGil.Location = New System.Drawing.Point(120, 68)
      Me.tbGil.Maximum = 9999999
      Me.tbGil.Name = "tbGil"
      Me.tbGil.Size = New System.Drawing.Size(116, 22)
      Me.tbGil.TabIndex = 208
      '
      'tbSteps
      '
      Me.tbSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbSteps.Location = New System.Drawing.Point(120, 44)
      Me.tbSteps.Maximum = 9999999
      Me.tbSteps.Name = "tbSteps"
      Me.tbSteps.Size = New System.Drawing.Size(116, 22)
      Me.tbSteps.TabIndex = 207
      '
      'tbSec
      '
      Me.tbSec.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbSec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbSec.Location = New System.Drawing.Point(240, 20)
      Me.tbSec.Maximum = 60
      Me.tbSec.Name = "tbSec"
      Me.tbSec.Size = New System.Drawing.Size(56, 22)
      Me.tbSec.TabIndex = 206
      '
      'tbMin
      '
      Me.tbMin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbMin.Location = New System.Drawing.Point(180, 20)
      Me.tbMin.Maximum = 60
      Me.tbMin.Name = "tbMin"
      Me.tbMin.Size = New System.Drawing.Size(56, 22)
      Me.tbMin.TabIndex = 205
      '
      'tbHours
      '
      Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbHours.Location = New System.Drawing.Point(120, 20)
      Me.tbHours.Maximum = 99
      Me.tbHours.Name = "tbHours"
      Me.tbHours.Size = New System.Drawing.Size(56, 22)
      Me.tbHours.TabIndex = 204
      '
      'lblLocation
      '
      lblLocation.Location = New System.Drawing.Point(4, 44)
      lblLocation.Name = "lblLocation"
      lblLocation.Size = New System.Drawing.Size(116, 22)
      lblLocation.TabIndex = 6
      lblLocation.Text = "Location:"
      lblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblPosition
      '
      lblPosition.Location = New System.Drawing.Point(4, 20)
      lblPosition.Name = "lblPosition"
      lblPosition.Size = New System.Drawing.Size(116, 22)
      lblPosition.TabIndex = 4
      lblPosition.Text = "X / Y / Map ID:"
      lblPosition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'cmbLocation
      '
      Me.cmbLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
      Me.cmbLocation.FormattingEnabled = True
      Me.cmbLocation.Location = New System.Drawing.Point(120, 44)
      Me.cmbLocation.Name = "cmbLocation"
      Me.cmbLocation.Size = New System.Drawing.Size(176, 21)
      Me.cmbLocation.TabIndex = 9
      '
      'cbLocation
      '
      Me.cbLocation.AutoSize = True
      Me.cbLocation.Enabled = False
      Me.cbLocation.Location = New System.Drawing.Point(16, 104)
      Me.cbLocation.Name = "cbLocation"
      Me.cbLocation.Size = New System.Drawing.Size(134, 17)
      Me.cbLocation.TabIndex = 13
      Me.cbLocation.Text = "Specify Last Location"
      Me.cbLocation.UseVisualStyleBackColor = True
      '
      'gbLocation
      '
      Me.gbLocation.Controls.Add(Me.cmbLocation)
      Me.gbLocation.Controls.Add(Me.tbMap)
      Me.gbLocation.Controls.Add(lblLocation)
      Me.gbLocation.Controls.Add(lblPosition)
      Me.gbLocation.Controls.Add(Me.tbX)
      Me.gbLocation.Controls.Add(Me.tbY)
      Me.gbLocation.Enabled = False
      Me.gbLocation.Location = New System.Drawing.Point(4, 104)
      Me.gbLocation.Name = "gbLocation"
      Me.gbLocation.Size = New System.Drawing.Size(300, 72)
      Me.gbLocation.TabIndex = 12
      Me.gbLocation.TabStop = False
      '
      'gbStats
      '
      gbStats.Controls.Add(Me.cmbParty4)
      gbStats.Controls.Add(lblAddress)
      gbStats.Controls.Add(Me.cmbParty3)
      gbStats.Controls.Add(Me.cmbParty2)
      gbStats.Controls.Add(Me.cmbParty1)
      gbStats.Controls.Add(lblLeader3)
      gbStats.Controls.Add(lblLeader2)
      gbStats.Controls.Add(lblLeader1)
      gbStats.Location = New System.Drawing.Point(4, 180)
      gbStats.Name = "gbStats"
      gbStats.Size = New System.Drawing.Size(300, 120)
      gbStats.TabIndex = 12
      gbStats.TabStop = False
      gbStats.Text = "Party"
      '
      'cmbParty3
      '
      Me.cmbParty3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbParty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
      Me.cmbParty3.FormattingEnabled = True
      Me.cmbParty3.Location = New System.Drawing.Point(120, 68)
      Me.cmbParty3.Name = "cmbParty3"
      Me.cmbParty3.Size = New System.Drawing.Size(176, 21)
      Me.cmbParty3.TabIndex = 12
      '
      'cmbParty2
      '
      Me.cmbParty2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbParty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
      Me.cmbParty2.FormattingEnabled = True
      Me.cmbParty2.Location = New System.Drawing.Point(120, 44)
      Me.cmbParty2.Name = "cmbParty2"
      Me.cmbParty2.Size = New System.Drawing.Size(176, 21)
      Me.cmbParty2.TabIndex = 11
      '
      'cmbParty1
      '
      Me.cmbParty1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbParty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
      Me.cmbParty1.FormattingEnabled = True
      Me.cmbParty1.Location = New System.Drawing.Point(120, 20)
      Me.cmbParty1.Name = "cmbParty1"
      Me.cmbParty1.Size = New System.Drawing.Size(176, 21)
      Me.cmbParty1.TabIndex = 10
      '
      'cmbParty4
      '
      Me.cmbParty4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbParty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
      Me.cmbParty4.FormattingEnabled = True
      Me.cmbParty4.Location = New System.Drawing.Point(120, 92)
      Me.cmbParty4.Name = "cmbParty4"
      Me.cmbParty4.Size = New System.Drawing.Size(176, 21)
      Me.cmbParty4.TabIndex = 14
      '
      'lblLeader3
      '
      lblLeader3.Location = New System.Drawing.Point(4, 68)
      lblLeader3.Name = "lblLeader3"
      lblLeader3.Size = New System.Drawing.Size(116, 22)
      lblLeader3.TabIndex = 8
      lblLeader3.Text = "Leader 3:"
      lblLeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblLeader2
      '
      lblLeader2.Location = New System.Drawing.Point(4, 44)
      lblLeader2.Name = "lblLeader2"
      lblLeader2.Size = New System.Drawing.Size(116, 22)
      lblLeader2.TabIndex = 6
      lblLeader2.Text = "Leader 2:"
      lblLeader2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblLeader1
      '
      lblLeader1.Location = New System.Drawing.Point(4, 20)
      lblLeader1.Name = "lblLeader1"
      lblLeader1.Size = New System.Drawing.Size(116, 22)
      lblLeader1.TabIndex = 4
      lblLeader1.Text = "Leader 1:"
      lblLeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblAddress
      '
      lblAddress.Location = New System.Drawing.Point(4, 92)
      lblAddress.Name = "lblAddress"
      lblAddress.Size = New System.Drawing.Size(116, 22)
      lblAddress.TabIndex = 13
      lblAddress.Text = "Byte 2:"
      lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'tbX
      '
      Me.tbX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbX.Location = New System.Drawing.Point(120, 20)
      Me.tbX.Name = "tbX"
      Me.tbX.Size = New System.Drawing.Size(56, 22)
      Me.tbX.TabIndex = 209
      '
      'tbY
      '
      Me.tbY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbY.Location = New System.Drawing.Point(180, 20)
      Me.tbY.Name = "tbY"
      Me.tbY.Size = New System.Drawing.Size(56, 22)
      Me.tbY.TabIndex = 210
      '
      'tbMap
      '
      Me.tbMap.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
      Me.tbMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
      Me.tbMap.Location = New System.Drawing.Point(240, 20)
      Me.tbMap.Name = "tbMap"
      Me.tbMap.Size = New System.Drawing.Size(56, 22)
      Me.tbMap.TabIndex = 211
      '
      'btnReloadNames
      '
      Me.btnReloadNames.FlatStyle = System.Windows.Forms.FlatStyle.System
      Me.btnReloadNames.Location = New System.Drawing.Point(224, 180)
      Me.btnReloadNames.Name = "btnReloadNames"
      Me.btnReloadNames.Size = New System.Drawing.Size(76, 16)
      Me.btnReloadNames.TabIndex = 14
      Me.btnReloadNames.Text = "reload"
      Me.btnReloadNames.UseVisualStyleBackColor = True
      '
      'GBA_FF6_Misc
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(916, 521)
      Me.Controls.Add(Me.btnReloadNames)
      Me.Controls.Add(gbStats)
      Me.Controls.Add(Me.cbLocation)
      Me.Controls.Add(Me.gbLocation)
      Me.Controls.Add(gbParty)
      Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
      Me.Name = "GBA_FF6_Misc"
      Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
      Me.Text = "Manage Miscellaneous SRAM Values"
      gbParty.ResumeLayout(False)
      gbStats.ResumeLayout(False)
      Me.gbLocation.ResumeLayout(False)
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
    Friend WithEvents cmbLocation As ComboBox
    Friend WithEvents cbLocation As CheckBox
    Friend WithEvents gbLocation As GroupBox
    Friend WithEvents cmbParty4 As ComboBox
    Friend WithEvents cmbParty3 As ComboBox
    Friend WithEvents cmbParty2 As ComboBox
    Friend WithEvents cmbParty1 As ComboBox
    Friend WithEvents tbGil As Pandora.NumericUpDown
    Friend WithEvents tbSteps As Pandora.NumericUpDown
    Friend WithEvents tbSec As Pandora.NumericUpDown
    Friend WithEvents tbMin As Pandora.NumericUpDown
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents tbMap As Pandora.NumericUpDown
    Friend WithEvents tbX As Pandora.NumericUpDown
    Friend WithEvents tbY As Pandora.NumericUpDown
    Friend WithEvents btnReloadNames As Button
End Class
End Namespace
