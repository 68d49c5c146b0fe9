Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF1_Story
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Boxes As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim GroupBox2 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.dgvStory = New System.Windows.Forms.DataGridView()
        Me.cSRAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVBA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cMapID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbDebug = New System.Windows.Forms.CheckBox()
        Boxes.SuspendLayout()
        GroupBox2.SuspendLayout()
        CType(Me.dgvStory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Boxes
        '
        Boxes.Controls.Add(Me.cmbCategory)
        Boxes.Location = New System.Drawing.Point(4, 4)
        Boxes.Name = "Boxes"
        Boxes.Size = New System.Drawing.Size(300, 48)
        Boxes.TabIndex = 5
        Boxes.TabStop = False
        Boxes.Text = "Location"
        '
        'cmbCategory
        '
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Items.AddRange(New Object() {"Show All", "Overworld", "Garland", "Temple of Fiends (1)", "Temple of Fiends (2)", "Temple of Fiends (3)", "Temple of Fiends (4)", "Temple of Fiends (5)", "Temple of Fiends (6)", "Marsh Cave (B1)", "Marsh Cave (B2)", "Marsh Cave (B3)", "The Unicorn", "Mount Gulg (1)", "Volcano (B1)", "Volcano (B2)", "Other"})
        Me.cmbCategory.Location = New System.Drawing.Point(4, 20)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(292, 21)
        Me.cmbCategory.Sorted = False
        Me.cmbCategory.TabIndex = 0
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.dgvStory)
        GroupBox2.Location = New System.Drawing.Point(4, 56)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(908, 460)
        GroupBox2.TabIndex = 3
        GroupBox2.TabStop = False
        GroupBox2.Text = "Flags"
        '
        'dgvStory
        '
        Me.dgvStory.AllowUserToAddRows = False
        Me.dgvStory.AllowUserToDeleteRows = False
        Me.dgvStory.AllowUserToResizeRows = False
        Me.dgvStory.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvStory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvStory.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvStory.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvStory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cSRAM, Me.cVBA, Me.cBit, Me.Column2, Me.Column1, Me.Column3, Me.cMapID})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvStory.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvStory.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvStory.Location = New System.Drawing.Point(4, 16)
        Me.dgvStory.MultiSelect = False
        Me.dgvStory.Name = "dgvStory"
        Me.dgvStory.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvStory.RowHeadersVisible = False
        Me.dgvStory.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.dgvStory.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvStory.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvStory.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvStory.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvStory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStory.ShowCellErrors = False
        Me.dgvStory.ShowCellToolTips = False
        Me.dgvStory.ShowEditingIcon = False
        Me.dgvStory.ShowRowErrors = False
        Me.dgvStory.Size = New System.Drawing.Size(900, 432)
        Me.dgvStory.TabIndex = 106
        Me.dgvStory.TabStop = False
        '
        'cSRAM
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cSRAM.DefaultCellStyle = DataGridViewCellStyle1
        Me.cSRAM.HeaderText = "Byte"
        Me.cSRAM.Name = "cSRAM"
        Me.cSRAM.ReadOnly = True
        Me.cSRAM.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cSRAM.Visible = False
        Me.cSRAM.Width = 40
        '
        'cVBA
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVBA.DefaultCellStyle = DataGridViewCellStyle4
        Me.cVBA.HeaderText = "Addr"
        Me.cVBA.Name = "cVBA"
        Me.cVBA.ReadOnly = True
        Me.cVBA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cVBA.Visible = False
        Me.cVBA.Width = 40
        '
        'cBit
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cBit.DefaultCellStyle = DataGridViewCellStyle5
        Me.cBit.HeaderText = "Bit"
        Me.cBit.Name = "cBit"
        Me.cBit.ReadOnly = True
        Me.cBit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cBit.Visible = False
        Me.cBit.Width = 30
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.FillWeight = 20.0!
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column2.Width = 20
        '
        'Column1
        '
        Me.Column1.FillWeight = 250.0!
        Me.Column1.HeaderText = "Location"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 250
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 250.0!
        Me.Column3.HeaderText = "Description"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'cMapID
        '
        Me.cMapID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cMapID.DefaultCellStyle = DataGridViewCellStyle6
        Me.cMapID.HeaderText = "Map ID"
        Me.cMapID.Name = "cMapID"
        Me.cMapID.ReadOnly = True
        Me.cMapID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cMapID.Visible = False
        '
        'cbDebug
        '
        Me.cbDebug.AutoSize = True
        Me.cbDebug.Location = New System.Drawing.Point(856, 44)
        Me.cbDebug.Name = "cbDebug"
        Me.cbDebug.Size = New System.Drawing.Size(57, 17)
        Me.cbDebug.TabIndex = 4
        Me.cbDebug.Text = "Debug"
        Me.cbDebug.UseVisualStyleBackColor = True
        '
        'GBA_FF1_Story
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.cbDebug)
        Me.Controls.Add(Boxes)
        Me.Controls.Add(GroupBox2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF1_Story"
        Me.Text = "Story.vb"
        Boxes.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        CType(Me.dgvStory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbDebug As System.Windows.Forms.CheckBox
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents dgvStory As System.Windows.Forms.DataGridView
    Friend WithEvents cSRAM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cVBA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cBit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cMapID As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
End Namespace
