Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF1_Misc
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbSecs = New Pandora.NumericUpDown()
        Me.tbMins = New Pandora.NumericUpDown()
        Me.tbHours = New Pandora.NumericUpDown()
        Me.tbSteps = New Pandora.NumericUpDown()
        Me.tbGil = New Pandora.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.tbAirshipY = New Pandora.NumericUpDown()
        Me.tbAirshipX = New Pandora.NumericUpDown()
        Me.tbShipY = New Pandora.NumericUpDown()
        Me.tbShipX = New Pandora.NumericUpDown()
        Me.tbY = New Pandora.NumericUpDown()
        Me.tbX = New Pandora.NumericUpDown()
        Me.cmbVehicle = New System.Windows.Forms.ComboBox()
        Me.cmbMap = New System.Windows.Forms.ComboBox()
        Me.btnAllBeast = New System.Windows.Forms.Button()
        Me.tbBestiary = New Pandora.NumericUpDown()
        Me.dgvBestiary = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clbLocales = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnNoBeast = New System.Windows.Forms.Button()
        Dim Label4 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label5 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label6 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label14 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label10 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label16 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim Label17 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvBestiary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(4, 16)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(116, 22)
        Label4.TabIndex = 187
        Label4.Text = "Gil"
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 40)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 22)
        Label5.TabIndex = 189
        Label5.Text = "Steps"
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 64)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 191
        Label6.Text = "Play Time"
        '
        'Label14
        '
        Label14.Location = New System.Drawing.Point(4, 40)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(116, 22)
        Label14.TabIndex = 246
        Label14.Text = "Vehicle"
        '
        'Label10
        '
        Label10.Location = New System.Drawing.Point(4, 64)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(116, 22)
        Label10.TabIndex = 244
        Label10.Text = "Position"
        '
        'Label16
        '
        Label16.Location = New System.Drawing.Point(4, 88)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(116, 22)
        Label16.TabIndex = 249
        Label16.Text = "Ship"
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(4, 112)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(116, 22)
        Label17.TabIndex = 252
        Label17.Text = "Airship"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbSecs)
        Me.GroupBox1.Controls.Add(Me.tbMins)
        Me.GroupBox1.Controls.Add(Me.tbHours)
        Me.GroupBox1.Controls.Add(Me.tbSteps)
        Me.GroupBox1.Controls.Add(Me.tbGil)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 92)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        '
        'tbSecs
        '
        Me.tbSecs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSecs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbSecs.Location = New System.Drawing.Point(240, 64)
        Me.tbSecs.Maximum = 59
        Me.tbSecs.Name = "tbSecs"
        Me.tbSecs.Size = New System.Drawing.Size(56, 22)
        Me.tbSecs.TabIndex = 236
        '
        'tbMins
        '
        Me.tbMins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMins.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMins.Location = New System.Drawing.Point(180, 64)
        Me.tbMins.Maximum = 59
        Me.tbMins.Name = "tbMins"
        Me.tbMins.Size = New System.Drawing.Size(56, 22)
        Me.tbMins.TabIndex = 235
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 64)
        Me.tbHours.Maximum = 99
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 234
        '
        'tbSteps
        '
        Me.tbSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSteps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbSteps.Location = New System.Drawing.Point(120, 40)
        Me.tbSteps.Maximum = 99999999
        Me.tbSteps.Name = "tbSteps"
        Me.tbSteps.Size = New System.Drawing.Size(116, 22)
        Me.tbSteps.TabIndex = 233
        '
        'tbGil
        '
        Me.tbGil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbGil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbGil.Location = New System.Drawing.Point(120, 16)
        Me.tbGil.Maximum = 999999
        Me.tbGil.Name = "tbGil"
        Me.tbGil.Size = New System.Drawing.Size(116, 22)
        Me.tbGil.TabIndex = 232
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.tbAirshipY)
        Me.GroupBox3.Controls.Add(Me.tbAirshipX)
        Me.GroupBox3.Controls.Add(Label17)
        Me.GroupBox3.Controls.Add(Me.tbShipY)
        Me.GroupBox3.Controls.Add(Me.tbShipX)
        Me.GroupBox3.Controls.Add(Label16)
        Me.GroupBox3.Controls.Add(Me.tbY)
        Me.GroupBox3.Controls.Add(Me.tbX)
        Me.GroupBox3.Controls.Add(Label14)
        Me.GroupBox3.Controls.Add(Me.cmbVehicle)
        Me.GroupBox3.Controls.Add(Label10)
        Me.GroupBox3.Controls.Add(Me.cmbMap)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 98)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 140)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Position and Vehicles"
        '
        'tbAirshipY
        '
        Me.tbAirshipY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAirshipY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAirshipY.Location = New System.Drawing.Point(180, 112)
        Me.tbAirshipY.Maximum = 65535
        Me.tbAirshipY.Name = "tbAirshipY"
        Me.tbAirshipY.Size = New System.Drawing.Size(56, 22)
        Me.tbAirshipY.TabIndex = 254
        '
        'tbAirshipX
        '
        Me.tbAirshipX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAirshipX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAirshipX.Location = New System.Drawing.Point(120, 112)
        Me.tbAirshipX.Maximum = 65535
        Me.tbAirshipX.Name = "tbAirshipX"
        Me.tbAirshipX.Size = New System.Drawing.Size(56, 22)
        Me.tbAirshipX.TabIndex = 253
        '
        'tbShipY
        '
        Me.tbShipY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbShipY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbShipY.Location = New System.Drawing.Point(180, 88)
        Me.tbShipY.Maximum = 65535
        Me.tbShipY.Name = "tbShipY"
        Me.tbShipY.Size = New System.Drawing.Size(56, 22)
        Me.tbShipY.TabIndex = 251
        '
        'tbShipX
        '
        Me.tbShipX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbShipX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbShipX.Location = New System.Drawing.Point(120, 88)
        Me.tbShipX.Maximum = 65535
        Me.tbShipX.Name = "tbShipX"
        Me.tbShipX.Size = New System.Drawing.Size(56, 22)
        Me.tbShipX.TabIndex = 250
        '
        'tbY
        '
        Me.tbY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbY.Location = New System.Drawing.Point(180, 64)
        Me.tbY.Maximum = 65535
        Me.tbY.Name = "tbY"
        Me.tbY.Size = New System.Drawing.Size(56, 22)
        Me.tbY.TabIndex = 248
        '
        'tbX
        '
        Me.tbX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbX.Location = New System.Drawing.Point(120, 64)
        Me.tbX.Maximum = 65535
        Me.tbX.Name = "tbX"
        Me.tbX.Size = New System.Drawing.Size(56, 22)
        Me.tbX.TabIndex = 247
        '
        'cmbVehicle
        '
        Me.cmbVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVehicle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbVehicle.FormattingEnabled = True
        Me.cmbVehicle.Items.AddRange(New Object() {"Map: Overworld", "Vehicle: Canoe", "Vehicle: Ship", "Vehicle: Airship"})
        Me.cmbVehicle.Location = New System.Drawing.Point(120, 40)
        Me.cmbVehicle.Name = "cmbVehicle"
        Me.cmbVehicle.Size = New System.Drawing.Size(176, 21)
        Me.cmbVehicle.TabIndex = 245
        '
        'cmbMap
        '
        Me.cmbMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbMap.FormattingEnabled = True
        Me.cmbMap.Location = New System.Drawing.Point(4, 16)
        Me.cmbMap.Name = "cmbMap"
        Me.cmbMap.Size = New System.Drawing.Size(292, 21)
        Me.cmbMap.TabIndex = 243
        '
        'btnAllBeast
        '
        Me.btnAllBeast.Location = New System.Drawing.Point(4, 468)
        Me.btnAllBeast.Name = "btnAllBeast"
        Me.btnAllBeast.Size = New System.Drawing.Size(112, 22)
        Me.btnAllBeast.TabIndex = 252
        Me.btnAllBeast.Text = "Complete Bestiary"
        Me.btnAllBeast.UseVisualStyleBackColor = True
        '
        'tbBestiary
        '
        Me.tbBestiary.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbBestiary.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBestiary.Location = New System.Drawing.Point(240, 468)
        Me.tbBestiary.Maximum = 999
        Me.tbBestiary.Name = "tbBestiary"
        Me.tbBestiary.Size = New System.Drawing.Size(56, 22)
        Me.tbBestiary.TabIndex = 251
        '
        'dgvBestiary
        '
        Me.dgvBestiary.AllowUserToAddRows = False
        Me.dgvBestiary.AllowUserToDeleteRows = False
        Me.dgvBestiary.AllowUserToResizeColumns = False
        Me.dgvBestiary.AllowUserToResizeRows = False
        Me.dgvBestiary.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvBestiary.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvBestiary.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvBestiary.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvBestiary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBestiary.ColumnHeadersVisible = False
        Me.dgvBestiary.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvBestiary.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvBestiary.Location = New System.Drawing.Point(4, 20)
        Me.dgvBestiary.MultiSelect = False
        Me.dgvBestiary.Name = "dgvBestiary"
        Me.dgvBestiary.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvBestiary.RowHeadersVisible = False
        Me.dgvBestiary.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvBestiary.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvBestiary.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvBestiary.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvBestiary.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvBestiary.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvBestiary.ShowCellErrors = False
        Me.dgvBestiary.ShowCellToolTips = False
        Me.dgvBestiary.ShowEditingIcon = False
        Me.dgvBestiary.ShowRowErrors = False
        Me.dgvBestiary.Size = New System.Drawing.Size(292, 443)
        Me.dgvBestiary.TabIndex = 106
        Me.dgvBestiary.TabStop = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.FillWeight = 252.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn4.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clbLocales
        '
        Me.clbLocales.CheckOnClick = True
        Me.clbLocales.ColumnWidth = 144
        Me.clbLocales.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbLocales.FormattingEnabled = True
        Me.clbLocales.Location = New System.Drawing.Point(4, 20)
        Me.clbLocales.MultiColumn = True
        Me.clbLocales.Name = "clbLocales"
        Me.clbLocales.Size = New System.Drawing.Size(292, 229)
        Me.clbLocales.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.clbLocales)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 240)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 256)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Locations"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnNoBeast)
        Me.GroupBox4.Controls.Add(Me.btnAllBeast)
        Me.GroupBox4.Controls.Add(Me.dgvBestiary)
        Me.GroupBox4.Controls.Add(Me.tbBestiary)
        Me.GroupBox4.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 496)
        Me.GroupBox4.TabIndex = 107
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bestiary"
        '
        'btnNoBeast
        '
        Me.btnNoBeast.Location = New System.Drawing.Point(120, 468)
        Me.btnNoBeast.Name = "btnNoBeast"
        Me.btnNoBeast.Size = New System.Drawing.Size(112, 22)
        Me.btnNoBeast.TabIndex = 253
        Me.btnNoBeast.Text = "Empty Bestiary"
        Me.btnNoBeast.UseVisualStyleBackColor = True
        '
        'GBA_FF1_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF1_Misc"
        Me.Text = "Miscellaneous"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgvBestiary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbVehicle As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMap As System.Windows.Forms.ComboBox
    Friend WithEvents tbGil As Pandora.NumericUpDown
    Friend WithEvents tbSecs As Pandora.NumericUpDown
    Friend WithEvents tbMins As Pandora.NumericUpDown
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents tbSteps As Pandora.NumericUpDown
    Friend WithEvents tbY As Pandora.NumericUpDown
    Friend WithEvents tbX As Pandora.NumericUpDown
    Friend WithEvents dgvBestiary As System.Windows.Forms.DataGridView
    Friend WithEvents clbLocales As System.Windows.Forms.CheckedListBox
    Friend WithEvents tbBestiary As Pandora.NumericUpDown
    Friend WithEvents btnAllBeast As System.Windows.Forms.Button
    Friend WithEvents tbAirshipY As Pandora.NumericUpDown
    Friend WithEvents tbAirshipX As Pandora.NumericUpDown
    Friend WithEvents tbShipY As Pandora.NumericUpDown
    Friend WithEvents tbShipX As Pandora.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNoBeast As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
