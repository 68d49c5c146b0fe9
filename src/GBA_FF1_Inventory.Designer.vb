Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF1_Inventory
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tbAmt = New Pandora.NumericUpDown()
        Me.cmbInv = New System.Windows.Forms.ComboBox()
        Me.dgvInv = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.clbKeyItems = New System.Windows.Forms.CheckedListBox()
        Me.cmsInv = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnEmptyInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFillInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnMaxAmt = New System.Windows.Forms.ToolStripMenuItem()
        Dim GroupBox3 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        GroupBox3.SuspendLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.cmsInv.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.tbAmt)
        GroupBox3.Controls.Add(Me.cmbInv)
        GroupBox3.Controls.Add(Me.dgvInv)
        GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GroupBox3.Location = New System.Drawing.Point(4, 4)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(300, 496)
        GroupBox3.TabIndex = 122
        GroupBox3.TabStop = False
        GroupBox3.Text = "Items"
        '
        'tbAmt
        '
        Me.tbAmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAmt.Location = New System.Drawing.Point(240, 468)
        Me.tbAmt.Maximum = 99
        Me.tbAmt.Name = "tbAmt"
        Me.tbAmt.Size = New System.Drawing.Size(56, 22)
        Me.tbAmt.TabIndex = 122
        '
        'cmbInv
        '
        Me.cmbInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbInv.FormattingEnabled = True
        Me.cmbInv.Location = New System.Drawing.Point(4, 468)
        Me.cmbInv.Name = "cmbInv"
        Me.cmbInv.Size = New System.Drawing.Size(232, 21)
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
        Me.dgvInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column1, Me.Column3})
        Me.dgvInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInv.Location = New System.Drawing.Point(4, 20)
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
        Me.dgvInv.Size = New System.Drawing.Size(292, 443)
        Me.dgvInv.TabIndex = 104
        Me.dgvInv.TabStop = False
        '
        'Column2
        '
        Me.Column2.FillWeight = 40.0!
        Me.Column2.HeaderText = "Unknown_Column_Value"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Visible = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 242.0!
        Me.Column1.HeaderText = "ItemName"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = "Amount"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.clbKeyItems)
        Me.GroupBox1.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 352)
        Me.GroupBox1.TabIndex = 124
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Key Items"
        '
        'clbKeyItems
        '
        Me.clbKeyItems.CheckOnClick = True
        Me.clbKeyItems.ColumnWidth = 144
        Me.clbKeyItems.FormattingEnabled = True
        Me.clbKeyItems.Location = New System.Drawing.Point(4, 20)
        Me.clbKeyItems.MultiColumn = True
        Me.clbKeyItems.Name = "clbKeyItems"
        Me.clbKeyItems.Size = New System.Drawing.Size(292, 324)
        Me.clbKeyItems.TabIndex = 0
        '
        'cmsInv
        '
        Me.cmsInv.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnEmptyInv, Me.btnFillInv, Me.ToolStripSeparator1, Me.btnMaxAmt})
        Me.cmsInv.Name = "cmsInv"
        Me.cmsInv.Size = New System.Drawing.Size(186, 76)
        '
        'btnEmptyInv
        '
        Me.btnEmptyInv.Name = "btnEmptyInv"
        Me.btnEmptyInv.Size = New System.Drawing.Size(185, 22)
        Me.btnEmptyInv.Text = "Empty Inventory"
        '
        'btnFillInv
        '
        Me.btnFillInv.Name = "btnFillInv"
        Me.btnFillInv.Size = New System.Drawing.Size(185, 22)
        Me.btnFillInv.Text = "Fill Regular Inventory"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(182, 6)
        '
        'btnMaxAmt
        '
        Me.btnMaxAmt.Name = "btnMaxAmt"
        Me.btnMaxAmt.Size = New System.Drawing.Size(185, 22)
        Me.btnMaxAmt.Text = "Maximum all Amounts"
        '
        'GBA_FF1_Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(GroupBox3)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF1_Inventory"
        Me.Text = "GBA_FF1_Inventory"
        GroupBox3.ResumeLayout(False)
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.cmsInv.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbAmt As Pandora.NumericUpDown
    Friend WithEvents cmbInv As System.Windows.Forms.ComboBox
    Friend WithEvents dgvInv As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents clbKeyItems As System.Windows.Forms.CheckedListBox
    Friend WithEvents cmsInv As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnEmptyInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFillInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnMaxAmt As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
