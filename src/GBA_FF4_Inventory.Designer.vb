Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF4_Inventory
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dgvInv = New Pandora.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnEmptyInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMaxAmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.tbInv = New Pandora.NumericUpDown()
        Me.cmbInv = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbFatInv = New Pandora.NumericUpDown()
        Me.cmbFatInv = New System.Windows.Forms.ComboBox()
        Me.dgvFatInv = New Pandora.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NumericUpDown9 = New Pandora.NumericUpDown()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvFatInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dgvInv)
        Me.GroupBox1.Controls.Add(Me.tbInv)
        Me.GroupBox1.Controls.Add(Me.cmbInv)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 512)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Inventory"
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
        Me.dgvInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvInv.ContextMenuStrip = Me.cms
        Me.dgvInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInv.Location = New System.Drawing.Point(4, 16)
        Me.dgvInv.MultiSelect = False
        Me.dgvInv.Name = "dgvInv"
        Me.dgvInv.NullValues = New String() {"No Item"}
        Me.dgvInv.ReadOnly = True
        Me.dgvInv.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvInv.RowHeadersVisible = False
        Me.dgvInv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Palatino Linotype", 8.25!)
        Me.dgvInv.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvInv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInv.ShowCellErrors = False
        Me.dgvInv.ShowCellToolTips = False
        Me.dgvInv.ShowEditingIcon = False
        Me.dgvInv.ShowRowErrors = False
        Me.dgvInv.Size = New System.Drawing.Size(292, 460)
        Me.dgvInv.TabIndex = 279
        Me.dgvInv.TabStop = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.FillWeight = 264.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "Item"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.FillWeight = 36.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn4.Name = "Amount"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cms
        '
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnEmptyInv, Me.btnMaxAmt})
        Me.cms.Name = "cms"
        Me.cms.Size = New System.Drawing.Size(186, 48)
        '
        'btnEmptyInv
        '
        Me.btnEmptyInv.Name = "btnEmptyInv"
        Me.btnEmptyInv.Size = New System.Drawing.Size(185, 22)
        Me.btnEmptyInv.Text = "Empty Inventory"
        '
        'btnMaxAmt
        '
        Me.btnMaxAmt.Name = "btnMaxAmt"
        Me.btnMaxAmt.Size = New System.Drawing.Size(185, 22)
        Me.btnMaxAmt.Text = "Set Amt to Max"
        '
        'tbInv
        '
        Me.tbInv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbInv.Font = New System.Drawing.Font("Palatino Linotype", 9.5!)
        Me.tbInv.Location = New System.Drawing.Point(248, 484)
        Me.tbInv.Maximum = 99
        Me.tbInv.Name = "tbInv"
        Me.tbInv.Size = New System.Drawing.Size(48, 22)
        Me.tbInv.TabIndex = 278
        '
        'cmbInv
        '
        Me.cmbInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInv.FormattingEnabled = True
        Me.cmbInv.Location = New System.Drawing.Point(4, 484)
        Me.cmbInv.Name = "cmbInv"
        Me.cmbInv.Size = New System.Drawing.Size(240, 21)
        Me.cmbInv.TabIndex = 120
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tbFatInv)
        Me.GroupBox2.Controls.Add(Me.cmbFatInv)
        Me.GroupBox2.Controls.Add(Me.dgvFatInv)
        Me.GroupBox2.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 512)
        Me.GroupBox2.TabIndex = 279
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fat Chocobo's Inventory"
        '
        'tbFatInv
        '
        Me.tbFatInv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbFatInv.Font = New System.Drawing.Font("Palatino Linotype", 9.5!)
        Me.tbFatInv.Location = New System.Drawing.Point(248, 484)
        Me.tbFatInv.Maximum = 99
        Me.tbFatInv.Name = "tbFatInv"
        Me.tbFatInv.Size = New System.Drawing.Size(48, 22)
        Me.tbFatInv.TabIndex = 278
        '
        'cmbFatInv
        '
        Me.cmbFatInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFatInv.FormattingEnabled = True
        Me.cmbFatInv.Location = New System.Drawing.Point(4, 484)
        Me.cmbFatInv.Name = "cmbFatInv"
        Me.cmbFatInv.Size = New System.Drawing.Size(240, 21)
        Me.cmbFatInv.TabIndex = 120
        '
        'dgvFatInv
        '
        Me.dgvFatInv.AllowUserToAddRows = False
        Me.dgvFatInv.AllowUserToDeleteRows = False
        Me.dgvFatInv.AllowUserToResizeColumns = False
        Me.dgvFatInv.AllowUserToResizeRows = False
        Me.dgvFatInv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvFatInv.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvFatInv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvFatInv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvFatInv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFatInv.ColumnHeadersVisible = False
        Me.dgvFatInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvFatInv.ContextMenuStrip = Me.cms
        Me.dgvFatInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvFatInv.Location = New System.Drawing.Point(4, 16)
        Me.dgvFatInv.MultiSelect = False
        Me.dgvFatInv.Name = "dgvFatInv"
        Me.dgvFatInv.NullValues = New String() {"No Item"}
        Me.dgvFatInv.ReadOnly = True
        Me.dgvFatInv.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvFatInv.RowHeadersVisible = False
        Me.dgvFatInv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Palatino Linotype", 8.25!)
        Me.dgvFatInv.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvFatInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Palatino Linotype", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvFatInv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvFatInv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvFatInv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvFatInv.ShowCellErrors = False
        Me.dgvFatInv.ShowCellToolTips = False
        Me.dgvFatInv.ShowEditingIcon = False
        Me.dgvFatInv.ShowRowErrors = False
        Me.dgvFatInv.Size = New System.Drawing.Size(292, 460)
        Me.dgvFatInv.TabIndex = 118
        Me.dgvFatInv.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 264.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "Item"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn2.FillWeight = 36.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn2.Name = "Amount"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown9.Font = New System.Drawing.Font("Palatino Linotype", 9.5!)
        Me.NumericUpDown9.Location = New System.Drawing.Point(240, 512)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDown9.TabIndex = 278
        '
        'GBA_FF4_Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Palatino Linotype", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF4_Inventory"
        Me.Text = "Inventory"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvFatInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbInv As System.Windows.Forms.ComboBox
    Friend WithEvents tbInv As Pandora.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbFatInv As Pandora.NumericUpDown
    Friend WithEvents cmbFatInv As System.Windows.Forms.ComboBox
    Friend WithEvents dgvFatInv As Pandora.DataGridView
    Friend WithEvents dgvInv As Pandora.DataGridView
    Friend WithEvents NumericUpDown9 As Pandora.NumericUpDown
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnEmptyInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMaxAmt As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
