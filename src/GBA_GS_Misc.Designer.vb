Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_GS_Misc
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tbFacing = New Pandora.NumericUpDown
        Me.tbY = New Pandora.NumericUpDown
        Me.tbPrevExit = New Pandora.NumericUpDown
        Me.tbX = New Pandora.NumericUpDown
        Me.tbMap = New Pandora.NumericUpDown
        Me.gbStats = New System.Windows.Forms.GroupBox
        Me.tbSec = New Pandora.NumericUpDown
        Me.tbMin = New Pandora.NumericUpDown
        Me.tbHours = New Pandora.NumericUpDown
        Me.tbCoins = New Pandora.NumericUpDown
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.gbStats.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbFacing)
        Me.GroupBox1.Controls.Add(Me.tbY)
        Me.GroupBox1.Controls.Add(Me.tbPrevExit)
        Me.GroupBox1.Controls.Add(Me.tbX)
        Me.GroupBox1.Controls.Add(Label11)
        Me.GroupBox1.Controls.Add(Me.tbMap)
        Me.GroupBox1.Controls.Add(Label25)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 72)
        Me.GroupBox1.TabIndex = 201
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Location"
        '
        'tbFacing
        '
        Me.tbFacing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFacing.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbFacing.Location = New System.Drawing.Point(240, 44)
        Me.tbFacing.Name = "tbFacing"
        Me.tbFacing.Size = New System.Drawing.Size(56, 22)
        Me.tbFacing.TabIndex = 180
        '
        'tbY
        '
        Me.tbY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbY.Font = New System.Drawing.Font("Consolas", 9.5!)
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
        Me.tbPrevExit.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbPrevExit.Location = New System.Drawing.Point(180, 20)
        Me.tbPrevExit.Name = "tbPrevExit"
        Me.tbPrevExit.Size = New System.Drawing.Size(56, 22)
        Me.tbPrevExit.TabIndex = 178
        '
        'tbX
        '
        Me.tbX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbX.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbX.Hexadecimal = True
        Me.tbX.Location = New System.Drawing.Point(120, 44)
        Me.tbX.Maximum = 65535
        Me.tbX.Name = "tbX"
        Me.tbX.Size = New System.Drawing.Size(56, 22)
        Me.tbX.TabIndex = 176
        '
        'Label11
        '
        Label11.Location = New System.Drawing.Point(4, 44)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(116, 22)
        Label11.TabIndex = 177
        Label11.Text = "Coordinates (X, Y)"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMap
        '
        Me.tbMap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMap.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbMap.Location = New System.Drawing.Point(120, 20)
        Me.tbMap.Name = "tbMap"
        Me.tbMap.Size = New System.Drawing.Size(56, 22)
        Me.tbMap.TabIndex = 165
        '
        'Label25
        '
        Label25.Location = New System.Drawing.Point(4, 20)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(116, 22)
        Label25.TabIndex = 175
        Label25.Text = "Map"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbStats
        '
        Me.gbStats.Controls.Add(Me.tbSec)
        Me.gbStats.Controls.Add(Me.tbMin)
        Me.gbStats.Controls.Add(Me.tbHours)
        Me.gbStats.Controls.Add(Label14)
        Me.gbStats.Controls.Add(Me.tbCoins)
        Me.gbStats.Controls.Add(Label15)
        Me.gbStats.Location = New System.Drawing.Point(4, 4)
        Me.gbStats.Name = "gbStats"
        Me.gbStats.Size = New System.Drawing.Size(300, 72)
        Me.gbStats.TabIndex = 200
        Me.gbStats.TabStop = False
        Me.gbStats.Text = "Stats"
        '
        'tbSec
        '
        Me.tbSec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSec.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbSec.Location = New System.Drawing.Point(240, 44)
        Me.tbSec.Maximum = 59
        Me.tbSec.Name = "tbSec"
        Me.tbSec.Size = New System.Drawing.Size(56, 22)
        Me.tbSec.TabIndex = 179
        '
        'tbMin
        '
        Me.tbMin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMin.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbMin.Location = New System.Drawing.Point(180, 44)
        Me.tbMin.Maximum = 59
        Me.tbMin.Name = "tbMin"
        Me.tbMin.Size = New System.Drawing.Size(56, 22)
        Me.tbMin.TabIndex = 178
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbHours.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 44)
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 176
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(4, 44)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(116, 22)
        Label14.TabIndex = 177
        Label14.Text = "Time Elapsed"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCoins
        '
        Me.tbCoins.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCoins.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbCoins.Location = New System.Drawing.Point(120, 20)
        Me.tbCoins.Maximum = 9999999
        Me.tbCoins.Name = "tbCoins"
        Me.tbCoins.Size = New System.Drawing.Size(116, 22)
        Me.tbCoins.TabIndex = 165
        '
        'Label15
        '
        Label15.Location = New System.Drawing.Point(4, 20)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(116, 22)
        Label15.TabIndex = 175
        Label15.Text = "Distance Traveled"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBA_GS_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 547)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbStats)
        Me.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_GS_Misc"
        Me.Text = "GBA_GS_Misc"
        Me.GroupBox1.ResumeLayout(False)
        Me.gbStats.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbFacing As Pandora.NumericUpDown
    Friend WithEvents tbY As Pandora.NumericUpDown
    Friend WithEvents tbPrevExit As Pandora.NumericUpDown
    Friend WithEvents tbX As Pandora.NumericUpDown
    Friend WithEvents tbMap As Pandora.NumericUpDown
    Friend WithEvents gbStats As System.Windows.Forms.GroupBox
    Friend WithEvents tbSec As Pandora.NumericUpDown
    Friend WithEvents tbMin As Pandora.NumericUpDown
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents tbCoins As Pandora.NumericUpDown
End Class
End Namespace
