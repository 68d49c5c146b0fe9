Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_GS2_Misc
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
        Me.gbStats = New System.Windows.Forms.GroupBox()
        Me.tbSecs = New Pandora.NumericUpDown()
        Me.tbMins = New Pandora.NumericUpDown()
        Me.tbHours = New Pandora.NumericUpDown()
        Me.tbCoins = New Pandora.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbFacing = New Pandora.NumericUpDown()
        Me.tbY = New Pandora.NumericUpDown()
        Me.tbPrevExit = New Pandora.NumericUpDown()
        Me.tbX = New Pandora.NumericUpDown()
        Me.tbMap = New Pandora.NumericUpDown()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label7 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.gbStats.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 20)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 22)
        Label5.TabIndex = 175
        Label5.Text = "Coin collected:"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(4, 44)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(116, 22)
        Label1.TabIndex = 177
        Label1.Text = "Break count:"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 44)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 177
        Label6.Text = "Y coordinate:"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 20)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(116, 22)
        Label7.TabIndex = 175
        Label7.Text = "X coordinate:"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbStats
        '
        Me.gbStats.Controls.Add(Me.tbSecs)
        Me.gbStats.Controls.Add(Me.tbMins)
        Me.gbStats.Controls.Add(Me.tbHours)
        Me.gbStats.Controls.Add(Label1)
        Me.gbStats.Controls.Add(Me.tbCoins)
        Me.gbStats.Controls.Add(Label5)
        Me.gbStats.Location = New System.Drawing.Point(4, 4)
        Me.gbStats.Name = "gbStats"
        Me.gbStats.Size = New System.Drawing.Size(300, 72)
        Me.gbStats.TabIndex = 198
        Me.gbStats.TabStop = False
        Me.gbStats.Text = "Stats"
        '
        'tbSecs
        '
        Me.tbSecs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbSecs.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbSecs.Location = New System.Drawing.Point(240, 44)
        Me.tbSecs.Name = "tbSecs"
        Me.tbSecs.Size = New System.Drawing.Size(56, 22)
        Me.tbSecs.TabIndex = 179
        Me.tbSecs.Tag = 0
        '
        'tbMins
        '
        Me.tbMins.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMins.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbMins.Location = New System.Drawing.Point(180, 44)
        Me.tbMins.Name = "tbMins"
        Me.tbMins.Size = New System.Drawing.Size(56, 22)
        Me.tbMins.TabIndex = 178
        Me.tbMins.Tag = 0
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbHours.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 44)
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 176
        Me.tbHours.Tag = 0
        '
        'tbCoins
        '
        Me.tbCoins.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCoins.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbCoins.Location = New System.Drawing.Point(120, 20)
        Me.tbCoins.Maximum = 99999999
        Me.tbCoins.Name = "tbCoins"
        Me.tbCoins.Size = New System.Drawing.Size(116, 22)
        Me.tbCoins.TabIndex = 165
        Me.tbCoins.Tag = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbFacing)
        Me.GroupBox1.Controls.Add(Me.tbY)
        Me.GroupBox1.Controls.Add(Me.tbPrevExit)
        Me.GroupBox1.Controls.Add(Me.tbX)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.tbMap)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 72)
        Me.GroupBox1.TabIndex = 199
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Last Used Door Warp Position"
        '
        'tbFacing
        '
        Me.tbFacing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFacing.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbFacing.Location = New System.Drawing.Point(240, 44)
        Me.tbFacing.Name = "tbFacing"
        Me.tbFacing.Size = New System.Drawing.Size(56, 22)
        Me.tbFacing.TabIndex = 180
        Me.tbFacing.Tag = 0
        '
        'tbY
        '
        Me.tbY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbY.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbY.Location = New System.Drawing.Point(180, 44)
        Me.tbY.Maximum = 65535
        Me.tbY.Name = "tbY"
        Me.tbY.Size = New System.Drawing.Size(56, 22)
        Me.tbY.TabIndex = 179
        Me.tbY.Tag = 0
        '
        'tbPrevExit
        '
        Me.tbPrevExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbPrevExit.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbPrevExit.Location = New System.Drawing.Point(180, 20)
        Me.tbPrevExit.Name = "tbPrevExit"
        Me.tbPrevExit.Size = New System.Drawing.Size(56, 22)
        Me.tbPrevExit.TabIndex = 178
        Me.tbPrevExit.Tag = 0
        '
        'tbX
        '
        Me.tbX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbX.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbX.Location = New System.Drawing.Point(120, 44)
        Me.tbX.Maximum = 65535
        Me.tbX.Name = "tbX"
        Me.tbX.Size = New System.Drawing.Size(56, 22)
        Me.tbX.TabIndex = 176
        Me.tbX.Tag = 0
        '
        'tbMap
        '
        Me.tbMap.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMap.Font = New System.Drawing.Font("Consolas", 9.5!)
        Me.tbMap.Location = New System.Drawing.Point(120, 20)
        Me.tbMap.Name = "tbMap"
        Me.tbMap.Size = New System.Drawing.Size(56, 22)
        Me.tbMap.TabIndex = 165
        Me.tbMap.Tag = 0
        '
        'GBA_GS2_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 547)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbStats)
        Me.Font = New System.Drawing.Font("Consolas", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_GS2_Misc"
        Me.Text = "GBA_GS2_Misc"
        Me.gbStats.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbStats As System.Windows.Forms.GroupBox
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents tbCoins As Pandora.NumericUpDown
    Friend WithEvents tbSecs As Pandora.NumericUpDown
    Friend WithEvents tbMins As Pandora.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbFacing As Pandora.NumericUpDown
    Friend WithEvents tbY As Pandora.NumericUpDown
    Friend WithEvents tbPrevExit As Pandora.NumericUpDown
    Friend WithEvents tbX As Pandora.NumericUpDown
    Friend WithEvents tbMap As Pandora.NumericUpDown
End Class
End Namespace
