Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF6_Inventory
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
        Me.clbRare = New System.Windows.Forms.CheckedListBox()
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeselectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgvInv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbAmt = New Pandora.NumericUpDown()
        Me.cmbInv = New System.Windows.Forms.ComboBox()
        Me.btnEmpty = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnReload = New System.Windows.Forms.Button()
        Me.btnFill = New System.Windows.Forms.Button()
        Dim GroupBox3 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        GroupBox3.SuspendLayout
        Me.cms.SuspendLayout
        CType(Me.dgvInv,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.SuspendLayout
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.clbRare)
        GroupBox3.Location = New System.Drawing.Point(308, 4)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(300, 196)
        GroupBox3.TabIndex = 115
        GroupBox3.TabStop = false
        GroupBox3.Text = "Treasure Box Pool"
        '
        'clbRare
        '
        Me.clbRare.CheckOnClick = true
        Me.clbRare.ColumnWidth = 144
        Me.clbRare.ContextMenuStrip = Me.cms
        Me.clbRare.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.clbRare.FormattingEnabled = true
        Me.clbRare.Location = New System.Drawing.Point(4, 20)
        Me.clbRare.MultiColumn = true
        Me.clbRare.Name = "clbRare"
        Me.clbRare.Size = New System.Drawing.Size(292, 169)
        Me.clbRare.TabIndex = 0
        '
        'cms
        '
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSelectAll, Me.btnDeselectAll})
        Me.cms.Name = "cms"
        Me.cms.Size = New System.Drawing.Size(136, 48)
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(135, 22)
        Me.btnSelectAll.Text = "Select All"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(135, 22)
        Me.btnDeselectAll.Text = "Deselect All"
        '
        'dgvInv
        '
        Me.dgvInv.AllowUserToAddRows = false
        Me.dgvInv.AllowUserToDeleteRows = false
        Me.dgvInv.AllowUserToResizeColumns = false
        Me.dgvInv.AllowUserToResizeRows = false
        Me.dgvInv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvInv.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvInv.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvInv.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvInv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInv.ColumnHeadersVisible = false
        Me.dgvInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3})
        Me.dgvInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInv.Location = New System.Drawing.Point(4, 16)
        Me.dgvInv.MultiSelect = false
        Me.dgvInv.Name = "dgvInv"
        Me.dgvInv.ReadOnly = true
        Me.dgvInv.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvInv.RowHeadersVisible = false
        Me.dgvInv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.dgvInv.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.dgvInv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvInv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInv.ShowCellErrors = false
        Me.dgvInv.ShowCellToolTips = false
        Me.dgvInv.ShowEditingIcon = false
        Me.dgvInv.ShowRowErrors = false
        Me.dgvInv.Size = New System.Drawing.Size(292, 460)
        Me.dgvInv.TabIndex = 104
        Me.dgvInv.TabStop = false
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 200!
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = true
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 40!
        Me.Column3.HeaderText = "Amt."
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = true
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbAmt)
        Me.GroupBox1.Controls.Add(Me.cmbInv)
        Me.GroupBox1.Controls.Add(Me.dgvInv)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 508)
        Me.GroupBox1.TabIndex = 116
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Inventory"
        '
        'tbAmt
        '
        Me.tbAmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAmt.Font = New System.Drawing.Font("Calibri", 9.5!)
        Me.tbAmt.Location = New System.Drawing.Point(240, 480)
        Me.tbAmt.Name = "tbAmt"
        Me.tbAmt.Size = New System.Drawing.Size(56, 22)
        Me.tbAmt.TabIndex = 119
        '
        'cmbInv
        '
        Me.cmbInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInv.FormattingEnabled = true
        Me.cmbInv.Location = New System.Drawing.Point(4, 480)
        Me.cmbInv.Name = "cmbInv"
        Me.cmbInv.Size = New System.Drawing.Size(232, 21)
        Me.cmbInv.TabIndex = 117
        '
        'btnEmpty
        '
        Me.btnEmpty.Location = New System.Drawing.Point(68, 20)
        Me.btnEmpty.Name = "btnEmpty"
        Me.btnEmpty.Size = New System.Drawing.Size(64, 24)
        Me.btnEmpty.TabIndex = 117
        Me.btnEmpty.Text = "Empty All"
        Me.btnEmpty.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnReload)
        Me.GroupBox2.Controls.Add(Me.btnFill)
        Me.GroupBox2.Controls.Add(Me.btnEmpty)
        Me.GroupBox2.Location = New System.Drawing.Point(308, 204)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 52)
        Me.GroupBox2.TabIndex = 118
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Shortcuts"
        '
        'btnReload
        '
        Me.btnReload.Location = New System.Drawing.Point(132, 20)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(164, 24)
        Me.btnReload.TabIndex = 119
        Me.btnReload.Text = "Reload Inventory"
        Me.btnReload.UseVisualStyleBackColor = true
        '
        'btnFill
        '
        Me.btnFill.Location = New System.Drawing.Point(4, 20)
        Me.btnFill.Name = "btnFill"
        Me.btnFill.Size = New System.Drawing.Size(64, 24)
        Me.btnFill.TabIndex = 118
        Me.btnFill.Text = "Fill All"
        Me.btnFill.UseVisualStyleBackColor = true
        '
        'GBA_FF6_Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF6_Inventory"
        Me.Text = "Final Fantasy VI Advance"
        GroupBox3.ResumeLayout(false)
        Me.cms.ResumeLayout(false)
        CType(Me.dgvInv,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents dgvInv As System.Windows.Forms.DataGridView
    Friend WithEvents clbRare As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbInv As System.Windows.Forms.ComboBox
    Friend WithEvents btnEmpty As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReload As System.Windows.Forms.Button
    Friend WithEvents btnFill As System.Windows.Forms.Button
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDeselectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tbAmt As Pandora.NumericUpDown
End Class
End Namespace
