Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF5_Inventory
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tbQty = New Pandora.NumericUpDown()
        Me.cmbInv = New System.Windows.Forms.ComboBox()
        Me.dgvInv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmsInv = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnEmptyInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnFillInv = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.clbRareItems = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsInv.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tbQty)
        Me.GroupBox2.Controls.Add(Me.cmbInv)
        Me.GroupBox2.Controls.Add(Me.dgvInv)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 508)
        Me.GroupBox2.TabIndex = 117
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General"
        '
        'tbQty
        '
        Me.tbQty.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbQty.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbQty.Location = New System.Drawing.Point(240, 480)
        Me.tbQty.Maximum = 99
        Me.tbQty.Name = "tbQty"
        Me.tbQty.Size = New System.Drawing.Size(56, 22)
        Me.tbQty.TabIndex = 119
        '
        'cmbInv
        '
        Me.cmbInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInv.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbInv.FormattingEnabled = True
        Me.cmbInv.Location = New System.Drawing.Point(4, 480)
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
        Me.dgvInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3})
        Me.dgvInv.ContextMenuStrip = Me.cmsInv
        Me.dgvInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInv.Location = New System.Drawing.Point(4, 16)
        Me.dgvInv.MultiSelect = False
        Me.dgvInv.Name = "dgvInv"
        Me.dgvInv.ReadOnly = True
        Me.dgvInv.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvInv.RowHeadersVisible = False
        Me.dgvInv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dgvInv.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvInv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInv.ShowCellErrors = False
        Me.dgvInv.ShowCellToolTips = False
        Me.dgvInv.ShowEditingIcon = False
        Me.dgvInv.ShowRowErrors = False
        Me.dgvInv.Size = New System.Drawing.Size(292, 460)
        Me.dgvInv.TabIndex = 104
        Me.dgvInv.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 200.0!
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = ""
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmsInv
        '
        Me.cmsInv.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnEmptyInv, Me.btnFillInv})
        Me.cmsInv.Name = "cmsInv"
        Me.cmsInv.Size = New System.Drawing.Size(162, 70)
        '
        'btnEmptyInv
        '
        Me.btnEmptyInv.Name = "btnEmptyInv"
        Me.btnEmptyInv.Size = New System.Drawing.Size(161, 22)
        Me.btnEmptyInv.Text = "Empty Inventory"
        '
        'btnFillInv
        '
        Me.btnFillInv.Name = "btnFillInv"
        Me.btnFillInv.Size = New System.Drawing.Size(161, 22)
        Me.btnFillInv.Text = "Fill Inventory (99x)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.clbRareItems)
        Me.GroupBox1.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 208)
        Me.GroupBox1.TabIndex = 118
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Valuable items"
        '
        'clbRareItems
        '
        Me.clbRareItems.CheckOnClick = True
        Me.clbRareItems.ColumnWidth = 144
        Me.clbRareItems.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clbRareItems.FormattingEnabled = True
        Me.clbRareItems.Location = New System.Drawing.Point(4, 16)
        Me.clbRareItems.MultiColumn = True
        Me.clbRareItems.Name = "clbRareItems"
        Me.clbRareItems.Size = New System.Drawing.Size(292, 184)
        Me.clbRareItems.TabIndex = 119
        '
        'GBA_FF5_Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF5_Inventory"
        Me.Text = "GBA_FF5_Inventory"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsInv.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbInv As System.Windows.Forms.ComboBox
    Friend WithEvents dgvInv As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents clbRareItems As System.Windows.Forms.CheckedListBox
    Friend WithEvents tbQty As Pandora.NumericUpDown
    Friend WithEvents cmsInv As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnEmptyInv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnFillInv As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace
