Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF5_Treasure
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
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.dgvTreasure = New System.Windows.Forms.DataGridView()
        Me.cSRAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cVBA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cBit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cMapID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbDebug = New System.Windows.Forms.CheckBox()
        Dim GroupBox2 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim GroupBox1 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        GroupBox2.SuspendLayout()
        GroupBox1.SuspendLayout()
        CType(Me.dgvTreasure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.cmbCategory)
        GroupBox2.Location = New System.Drawing.Point(4, 4)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(300, 48)
        GroupBox2.TabIndex = 5
        GroupBox2.TabStop = False
        GroupBox2.Text = "Treasure Visibility - Debug Purposes"
        '
        'cmbCategory
        '
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Items.AddRange(New Object() {"Show All"})
        Me.cmbCategory.Location = New System.Drawing.Point(4, 20)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(292, 21)
        Me.cmbCategory.Sorted = False
        Me.cmbCategory.TabIndex = 0
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.dgvTreasure)
        GroupBox1.Location = New System.Drawing.Point(4, 56)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(908, 460)
        GroupBox1.TabIndex = 4
        GroupBox1.TabStop = False
        GroupBox1.Text = "Treasure Data"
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.dgvTreasure.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvTreasure.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cSRAM.DefaultCellStyle = DataGridViewCellStyle2
        Me.cSRAM.HeaderText = "SRAM"
        Me.cSRAM.Name = "cSRAM"
        Me.cSRAM.ReadOnly = True
        Me.cSRAM.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cSRAM.Visible = False
        Me.cSRAM.Width = 40
        '
        'cVBA
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cVBA.DefaultCellStyle = DataGridViewCellStyle3
        Me.cVBA.HeaderText = "VBA"
        Me.cVBA.Name = "cVBA"
        Me.cVBA.ReadOnly = True
        Me.cVBA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cVBA.Visible = False
        Me.cVBA.Width = 40
        '
        'cBit
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cBit.DefaultCellStyle = DataGridViewCellStyle4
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
        Me.Column1.HeaderText = "SRAM"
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
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cMapID.DefaultCellStyle = DataGridViewCellStyle5
        Me.cMapID.HeaderText = "MapID"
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
        Me.cbDebug.TabIndex = 3
        Me.cbDebug.Text = "Debug"
        Me.cbDebug.UseVisualStyleBackColor = True
        '
        'GBA_FF5_Treasure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.cbDebug)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(GroupBox1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF5_Treasure"
        Me.Text = "Treasure [Footnote 274]"
        GroupBox2.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        CType(Me.dgvTreasure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cMapID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvTreasure As System.Windows.Forms.DataGridView
    Friend WithEvents cSRAM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cVBA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cBit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cbDebug As System.Windows.Forms.CheckBox
End Class
End Namespace
