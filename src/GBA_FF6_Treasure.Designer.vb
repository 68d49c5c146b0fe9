Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF6_Treasure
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvTreasure = New System.Windows.Forms.DataGridView()
        Me.cSRAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVBA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cMapID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.cbDebug = New System.Windows.Forms.CheckBox()
        Dim groupBox10 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim groupBox9 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        groupBox10.SuspendLayout()
        CType(Me.dgvTreasure, System.ComponentModel.ISupportInitialize).BeginInit()
        groupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBox10
        '
        groupBox10.Controls.Add(Me.dgvTreasure)
        groupBox10.Location = New System.Drawing.Point(4, 56)
        groupBox10.Name = "groupBox10"
        groupBox10.Size = New System.Drawing.Size(908, 460)
        groupBox10.TabIndex = 1
        groupBox10.TabStop = False
        groupBox10.Text = "Control"
        '
        'dgvTreasure
        '
        Me.dgvTreasure.AllowUserToAddRows = False
        Me.dgvTreasure.AllowUserToDeleteRows = False
        Me.dgvTreasure.AllowUserToResizeRows = False
        Me.dgvTreasure.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvTreasure.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvTreasure.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvTreasure.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvTreasure.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTreasure.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cSRAM, Me.cVBA, Me.cBit, Me.Column2, Me.Column1, Me.Column3, Me.cMapID})
        Me.dgvTreasure.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvTreasure.Location = New System.Drawing.Point(4, 16)
        Me.dgvTreasure.MultiSelect = False
        Me.dgvTreasure.Name = "dgvTreasure"
        Me.dgvTreasure.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvTreasure.RowHeadersVisible = False
        Me.dgvTreasure.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvTreasure.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvTreasure.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvTreasure.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvTreasure.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvTreasure.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTreasure.ShowCellErrors = False
        Me.dgvTreasure.ShowCellToolTips = False
        Me.dgvTreasure.ShowEditingIcon = False
        Me.dgvTreasure.ShowRowErrors = False
        Me.dgvTreasure.Size = New System.Drawing.Size(900, 432)
        Me.dgvTreasure.TabIndex = 106
        Me.dgvTreasure.TabStop = False
        '
        'cSRAM
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cSRAM.DefaultCellStyle = DataGridViewCellStyle1
        Me.cSRAM.HeaderText = "SRAM"
        Me.cSRAM.Name = "cSRAM"
        Me.cSRAM.ReadOnly = True
        Me.cSRAM.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cSRAM.Visible = False
        Me.cSRAM.Width = 40
        '
        'cVBA
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVBA.DefaultCellStyle = DataGridViewCellStyle2
        Me.cVBA.HeaderText = "VBA"
        Me.cVBA.Name = "cVBA"
        Me.cVBA.ReadOnly = True
        Me.cVBA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cVBA.Visible = False
        Me.cVBA.Width = 40
        '
        'cBit
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cBit.DefaultCellStyle = DataGridViewCellStyle3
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
        Me.Column2.HeaderText = String.Empty
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column2.Width = 20
        '
        'Column1
        '
        Me.Column1.FillWeight = 250.0!
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 250
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 250.0!
        Me.Column3.HeaderText = "Map"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'cMapID
        '
        Me.cMapID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cMapID.DefaultCellStyle = DataGridViewCellStyle4
        Me.cMapID.HeaderText = "ID"
        Me.cMapID.Name = "cMapID"
        Me.cMapID.ReadOnly = True
        Me.cMapID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cMapID.Visible = False
        '
        'groupBox9
        '
        groupBox9.Controls.Add(Me.cmbCategory)
        groupBox9.Location = New System.Drawing.Point(4, 4)
        groupBox9.Name = "groupBox9"
        groupBox9.Size = New System.Drawing.Size(300, 48)
        groupBox9.TabIndex = 2
        groupBox9.TabStop = False
        groupBox9.Text = "Category"
        '
        'cmbCategory
        '
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(4, 20)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(292, 21)
        Me.cmbCategory.TabIndex = 0
        '
        'cbDebug
        '
        Me.cbDebug.AutoSize = True
        Me.cbDebug.Location = New System.Drawing.Point(856, 44)
        Me.cbDebug.Name = "cbDebug"
        Me.cbDebug.Size = New System.Drawing.Size(57, 17)
        Me.cbDebug.TabIndex = 1
        Me.cbDebug.Text = "Debug"
        Me.cbDebug.UseVisualStyleBackColor = True
        '
        'GBA_FF6_Treasure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.cbDebug)
        Me.Controls.Add(groupBox9)
        Me.Controls.Add(groupBox10)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF6_Treasure"
        Me.Text = "FF6 Treasure Editor"
        groupBox10.ResumeLayout(False)
        CType(Me.dgvTreasure, System.ComponentModel.ISupportInitialize).EndInit()
        groupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvTreasure As System.Windows.Forms.DataGridView
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents cbDebug As System.Windows.Forms.CheckBox
    Friend WithEvents cSRAM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cVBA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cBit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cMapID As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
End Namespace
