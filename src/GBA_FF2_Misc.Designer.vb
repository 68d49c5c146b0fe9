Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GBA_FF2_Misc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnNoBeast = New System.Windows.Forms.Button()
        Me.btnAllBeast = New System.Windows.Forms.Button()
        Me.dgvBestiary = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbBestiary = New Pandora.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbSecs = New Pandora.NumericUpDown()
        Me.tbMins = New Pandora.NumericUpDown()
        Me.tbHours = New Pandora.NumericUpDown()
        Me.tbSteps = New Pandora.NumericUpDown()
        Me.tbGil = New Pandora.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbKeyTerms = New System.Windows.Forms.ComboBox()
        Me.dgvKeyTerms = New Pandora.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.clbLocales = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgvBestiary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvKeyTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnNoBeast)
        Me.GroupBox4.Controls.Add(Me.btnAllBeast)
        Me.GroupBox4.Controls.Add(Me.dgvBestiary)
        Me.GroupBox4.Controls.Add(Me.tbBestiary)
        Me.GroupBox4.Location = New System.Drawing.Point(612, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 496)
        Me.GroupBox4.TabIndex = 109
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bestiary"
        Me.GroupBox4.Visible = False
        '
        'btnNoBeast
        '
        Me.btnNoBeast.Location = New System.Drawing.Point(120, 468)
        Me.btnNoBeast.Name = "btnNoBeast"
        Me.btnNoBeast.Size = New System.Drawing.Size(112, 22)
        Me.btnNoBeast.TabIndex = 253
        Me.btnNoBeast.Text = "Clear Bestiary"
        Me.btnNoBeast.UseVisualStyleBackColor = True
        '
        'btnAllBeast
        '
        Me.btnAllBeast.Location = New System.Drawing.Point(4, 468)
        Me.btnAllBeast.Name = "btnAllBeast"
        Me.btnAllBeast.Size = New System.Drawing.Size(112, 22)
        Me.btnAllBeast.TabIndex = 252
        Me.btnAllBeast.Text = "Open Bestiary"
        Me.btnAllBeast.UseVisualStyleBackColor = True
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.dgvBestiary.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvBestiary.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.DataGridViewTextBoxColumn3.HeaderText = "% Menagerie"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Monster"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'tbBestiary
        '
        Me.tbBestiary.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbBestiary.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbBestiary.Location = New System.Drawing.Point(240, 468)
        Me.tbBestiary.Maximum = 999
        Me.tbBestiary.Name = "tbBestiary"
        Me.tbBestiary.Size = New System.Drawing.Size(56, 22)
        Me.tbBestiary.TabIndex = 251
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbSecs)
        Me.GroupBox1.Controls.Add(Me.tbMins)
        Me.GroupBox1.Controls.Add(Me.tbHours)
        Me.GroupBox1.Controls.Add(Me.tbSteps)
        Me.GroupBox1.Controls.Add(Me.tbGil)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 92)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Character Info"
        '
        'tbSecs
        '
        Me.tbSecs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSecs.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSecs.Location = New System.Drawing.Point(240, 64)
        Me.tbSecs.Maximum = 59
        Me.tbSecs.Name = "tbSecs"
        Me.tbSecs.Size = New System.Drawing.Size(56, 22)
        Me.tbSecs.TabIndex = 236
        '
        'tbMins
        '
        Me.tbMins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMins.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMins.Location = New System.Drawing.Point(180, 64)
        Me.tbMins.Maximum = 59
        Me.tbMins.Name = "tbMins"
        Me.tbMins.Size = New System.Drawing.Size(56, 22)
        Me.tbMins.TabIndex = 235
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHours.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 64)
        Me.tbHours.Maximum = 99
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 234
        '
        'tbSteps
        '
        Me.tbSteps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSteps.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSteps.Location = New System.Drawing.Point(120, 40)
        Me.tbSteps.Maximum = 99999999
        Me.tbSteps.Name = "tbSteps"
        Me.tbSteps.Size = New System.Drawing.Size(116, 22)
        Me.tbSteps.TabIndex = 233
        '
        'tbGil
        '
        Me.tbGil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbGil.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbGil.Location = New System.Drawing.Point(120, 16)
        Me.tbGil.Maximum = 999999
        Me.tbGil.Name = "tbGil"
        Me.tbGil.Size = New System.Drawing.Size(116, 22)
        Me.tbGil.TabIndex = 232
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 22)
        Me.Label8.TabIndex = 191
        Me.Label8.Text = "Play Time"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(4, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 22)
        Me.Label7.TabIndex = 189
        Me.Label7.Text = "Step Counter"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 22)
        Me.Label2.TabIndex = 187
        Me.Label2.Text = "Gil"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbKeyTerms)
        Me.GroupBox2.Controls.Add(Me.dgvKeyTerms)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 308)
        Me.GroupBox2.TabIndex = 110
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Key Terms"
        '
        'cmbKeyTerms
        '
        Me.cmbKeyTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKeyTerms.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmbKeyTerms.FormattingEnabled = True
        Me.cmbKeyTerms.Location = New System.Drawing.Point(4, 280)
        Me.cmbKeyTerms.Name = "cmbKeyTerms"
        Me.cmbKeyTerms.Size = New System.Drawing.Size(292, 21)
        Me.cmbKeyTerms.TabIndex = 118
        '
        'dgvKeyTerms
        '
        Me.dgvKeyTerms.AllowUserToAddRows = False
        Me.dgvKeyTerms.AllowUserToDeleteRows = False
        Me.dgvKeyTerms.AllowUserToResizeColumns = False
        Me.dgvKeyTerms.AllowUserToResizeRows = False
        Me.dgvKeyTerms.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvKeyTerms.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvKeyTerms.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvKeyTerms.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvKeyTerms.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKeyTerms.ColumnHeadersVisible = False
        Me.dgvKeyTerms.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.dgvKeyTerms.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKeyTerms.Location = New System.Drawing.Point(4, 20)
        Me.dgvKeyTerms.MultiSelect = False
        Me.dgvKeyTerms.Name = "dgvKeyTerms"
        Me.dgvKeyTerms.NullValues = New String() {"Erased Key Term", "Empty", "Invalid Key Term"}
        Me.dgvKeyTerms.ReadOnly = True
        Me.dgvKeyTerms.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvKeyTerms.RowHeadersVisible = False
        Me.dgvKeyTerms.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.dgvKeyTerms.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvKeyTerms.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvKeyTerms.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKeyTerms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvKeyTerms.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKeyTerms.ShowCellErrors = False
        Me.dgvKeyTerms.ShowCellToolTips = False
        Me.dgvKeyTerms.ShowEditingIcon = False
        Me.dgvKeyTerms.ShowRowErrors = False
        Me.dgvKeyTerms.Size = New System.Drawing.Size(292, 256)
        Me.dgvKeyTerms.TabIndex = 105
        Me.dgvKeyTerms.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 242.0!
        Me.Column1.HeaderText = "KeyTerms"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.clbLocales)
        Me.GroupBox3.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 212)
        Me.GroupBox3.TabIndex = 111
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Unlockable Locales"
        '
        'clbLocales
        '
        Me.clbLocales.ColumnWidth = 144
        Me.clbLocales.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.clbLocales.FormattingEnabled = True
        Me.clbLocales.Location = New System.Drawing.Point(4, 20)
        Me.clbLocales.MultiColumn = True
        Me.clbLocales.Name = "clbLocales"
        Me.clbLocales.Size = New System.Drawing.Size(292, 184)
        Me.clbLocales.TabIndex = 0
        '
        'GBA_FF2_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF2_Misc"
        Me.Text = "Locales & Items"
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.dgvBestiary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvKeyTerms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNoBeast As System.Windows.Forms.Button
    Friend WithEvents btnAllBeast As System.Windows.Forms.Button
    Friend WithEvents dgvBestiary As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tbBestiary As Pandora.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbSecs As Pandora.NumericUpDown
    Friend WithEvents tbMins As Pandora.NumericUpDown
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents tbSteps As Pandora.NumericUpDown
    Friend WithEvents tbGil As Pandora.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvKeyTerms As Pandora.DataGridView
    Friend WithEvents cmbKeyTerms As System.Windows.Forms.ComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents clbLocales As System.Windows.Forms.CheckedListBox
End Class
End Namespace
