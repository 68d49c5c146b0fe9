Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NDS_ChronoTrigger_Inventory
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbWeapon = New System.Windows.Forms.ComboBox()
        Me.tbWeapon = New Pandora.NumericUpDown()
        Me.dgvWeapons = New Pandora.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbArmor = New System.Windows.Forms.ComboBox()
        Me.tbArmor = New Pandora.NumericUpDown()
        Me.dgvArmor = New Pandora.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cmbHelms = New System.Windows.Forms.ComboBox()
        Me.tbHelms = New Pandora.NumericUpDown()
        Me.dgvHelms = New Pandora.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbConsumable = New System.Windows.Forms.ComboBox()
        Me.tbConsumable = New Pandora.NumericUpDown()
        Me.dgvConsumables = New Pandora.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmbKeyItems = New System.Windows.Forms.ComboBox()
        Me.tbKeyItems = New Pandora.NumericUpDown()
        Me.dgvKeyItems = New Pandora.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbAccessories = New System.Windows.Forms.ComboBox()
        Me.tbAccessories = New Pandora.NumericUpDown()
        Me.dgvAccessories = New Pandora.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvWeapons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvArmor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgvHelms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvConsumables, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dgvKeyItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.dgvAccessories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(908, 520)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(900, 494)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Equipment"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbWeapon)
        Me.GroupBox2.Controls.Add(Me.tbWeapon)
        Me.GroupBox2.Controls.Add(Me.dgvWeapons)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(292, 488)
        Me.GroupBox2.TabIndex = 109
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Weapons"
        '
        'cmbWeapon
        '
        Me.cmbWeapon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeapon.FormattingEnabled = True
        Me.cmbWeapon.Location = New System.Drawing.Point(4, 460)
        Me.cmbWeapon.Name = "cmbWeapon"
        Me.cmbWeapon.Size = New System.Drawing.Size(224, 21)
        Me.cmbWeapon.TabIndex = 110
        '
        'tbWeapon
        '
        Me.tbWeapon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbWeapon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbWeapon.Location = New System.Drawing.Point(232, 460)
        Me.tbWeapon.Maximum = 65535
        Me.tbWeapon.Name = "tbWeapon"
        Me.tbWeapon.Size = New System.Drawing.Size(56, 22)
        Me.tbWeapon.TabIndex = 109
        '
        'dgvWeapons
        '
        Me.dgvWeapons.AllowDrop = True
        Me.dgvWeapons.AllowUserToAddRows = False
        Me.dgvWeapons.AllowUserToDeleteRows = False
        Me.dgvWeapons.AllowUserToResizeColumns = False
        Me.dgvWeapons.AllowUserToResizeRows = False
        Me.dgvWeapons.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvWeapons.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvWeapons.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvWeapons.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvWeapons.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWeapons.ColumnHeadersVisible = False
        Me.dgvWeapons.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvWeapons.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvWeapons.Location = New System.Drawing.Point(4, 16)
        Me.dgvWeapons.MultiSelect = False
        Me.dgvWeapons.Name = "dgvWeapons"
        Me.dgvWeapons.NullValues = New String() {"\0"}
        Me.dgvWeapons.ReadOnly = True
        Me.dgvWeapons.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvWeapons.RowHeadersVisible = False
        Me.dgvWeapons.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvWeapons.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvWeapons.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvWeapons.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvWeapons.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvWeapons.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWeapons.ShowCellErrors = False
        Me.dgvWeapons.ShowCellToolTips = False
        Me.dgvWeapons.ShowEditingIcon = False
        Me.dgvWeapons.ShowRowErrors = False
        Me.dgvWeapons.Size = New System.Drawing.Size(284, 443)
        Me.dgvWeapons.TabIndex = 105
        Me.dgvWeapons.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 244.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn2.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbArmor)
        Me.GroupBox3.Controls.Add(Me.tbArmor)
        Me.GroupBox3.Controls.Add(Me.dgvArmor)
        Me.GroupBox3.Location = New System.Drawing.Point(300, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(292, 488)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Armors"
        '
        'cmbArmor
        '
        Me.cmbArmor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArmor.FormattingEnabled = True
        Me.cmbArmor.Location = New System.Drawing.Point(4, 460)
        Me.cmbArmor.Name = "cmbArmor"
        Me.cmbArmor.Size = New System.Drawing.Size(224, 21)
        Me.cmbArmor.TabIndex = 111
        '
        'tbArmor
        '
        Me.tbArmor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbArmor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbArmor.Location = New System.Drawing.Point(232, 460)
        Me.tbArmor.Maximum = 65535
        Me.tbArmor.Name = "tbArmor"
        Me.tbArmor.Size = New System.Drawing.Size(56, 22)
        Me.tbArmor.TabIndex = 110
        '
        'dgvArmor
        '
        Me.dgvArmor.AllowUserToAddRows = False
        Me.dgvArmor.AllowUserToDeleteRows = False
        Me.dgvArmor.AllowUserToResizeColumns = False
        Me.dgvArmor.AllowUserToResizeRows = False
        Me.dgvArmor.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvArmor.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvArmor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvArmor.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvArmor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvArmor.ColumnHeadersVisible = False
        Me.dgvArmor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvArmor.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvArmor.Location = New System.Drawing.Point(4, 16)
        Me.dgvArmor.MultiSelect = False
        Me.dgvArmor.Name = "dgvArmor"
        Me.dgvArmor.NullValues = New String() {"\0"}
        Me.dgvArmor.ReadOnly = True
        Me.dgvArmor.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvArmor.RowHeadersVisible = False
        Me.dgvArmor.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvArmor.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvArmor.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvArmor.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvArmor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvArmor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvArmor.ShowCellErrors = False
        Me.dgvArmor.ShowCellToolTips = False
        Me.dgvArmor.ShowEditingIcon = False
        Me.dgvArmor.ShowRowErrors = False
        Me.dgvArmor.Size = New System.Drawing.Size(284, 443)
        Me.dgvArmor.TabIndex = 109
        Me.dgvArmor.TabStop = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.FillWeight = 244.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn6.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmbHelms)
        Me.GroupBox4.Controls.Add(Me.tbHelms)
        Me.GroupBox4.Controls.Add(Me.dgvHelms)
        Me.GroupBox4.Location = New System.Drawing.Point(596, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(292, 488)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Helms"
        '
        'cmbHelms
        '
        Me.cmbHelms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHelms.FormattingEnabled = True
        Me.cmbHelms.Location = New System.Drawing.Point(4, 460)
        Me.cmbHelms.Name = "cmbHelms"
        Me.cmbHelms.Size = New System.Drawing.Size(224, 21)
        Me.cmbHelms.TabIndex = 111
        '
        'tbHelms
        '
        Me.tbHelms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHelms.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbHelms.Location = New System.Drawing.Point(232, 460)
        Me.tbHelms.Maximum = 65535
        Me.tbHelms.Name = "tbHelms"
        Me.tbHelms.Size = New System.Drawing.Size(56, 22)
        Me.tbHelms.TabIndex = 110
        '
        'dgvHelms
        '
        Me.dgvHelms.AllowUserToAddRows = False
        Me.dgvHelms.AllowUserToDeleteRows = False
        Me.dgvHelms.AllowUserToResizeColumns = False
        Me.dgvHelms.AllowUserToResizeRows = False
        Me.dgvHelms.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvHelms.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvHelms.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvHelms.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvHelms.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHelms.ColumnHeadersVisible = False
        Me.dgvHelms.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvHelms.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvHelms.Location = New System.Drawing.Point(4, 16)
        Me.dgvHelms.MultiSelect = False
        Me.dgvHelms.Name = "dgvHelms"
        Me.dgvHelms.NullValues = New String() {"\0"}
        Me.dgvHelms.ReadOnly = True
        Me.dgvHelms.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvHelms.RowHeadersVisible = False
        Me.dgvHelms.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvHelms.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvHelms.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvHelms.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvHelms.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvHelms.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHelms.ShowCellErrors = False
        Me.dgvHelms.ShowCellToolTips = False
        Me.dgvHelms.ShowEditingIcon = False
        Me.dgvHelms.ShowRowErrors = False
        Me.dgvHelms.Size = New System.Drawing.Size(284, 443)
        Me.dgvHelms.TabIndex = 109
        Me.dgvHelms.TabStop = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.FillWeight = 244.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn4.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(900, 494)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Items"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbConsumable)
        Me.GroupBox1.Controls.Add(Me.tbConsumable)
        Me.GroupBox1.Controls.Add(Me.dgvConsumables)
        Me.GroupBox1.Location = New System.Drawing.Point(300, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(292, 488)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Consumables"
        '
        'cmbConsumable
        '
        Me.cmbConsumable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbConsumable.FormattingEnabled = True
        Me.cmbConsumable.Location = New System.Drawing.Point(4, 460)
        Me.cmbConsumable.Name = "cmbConsumable"
        Me.cmbConsumable.Size = New System.Drawing.Size(224, 21)
        Me.cmbConsumable.TabIndex = 108
        '
        'tbConsumable
        '
        Me.tbConsumable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbConsumable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbConsumable.Location = New System.Drawing.Point(232, 460)
        Me.tbConsumable.Maximum = 65535
        Me.tbConsumable.Name = "tbConsumable"
        Me.tbConsumable.Size = New System.Drawing.Size(56, 22)
        Me.tbConsumable.TabIndex = 106
        '
        'dgvConsumables
        '
        Me.dgvConsumables.AllowUserToAddRows = False
        Me.dgvConsumables.AllowUserToDeleteRows = False
        Me.dgvConsumables.AllowUserToResizeColumns = False
        Me.dgvConsumables.AllowUserToResizeRows = False
        Me.dgvConsumables.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvConsumables.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvConsumables.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvConsumables.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvConsumables.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvConsumables.ColumnHeadersVisible = False
        Me.dgvConsumables.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3})
        Me.dgvConsumables.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvConsumables.Location = New System.Drawing.Point(4, 16)
        Me.dgvConsumables.MultiSelect = False
        Me.dgvConsumables.Name = "dgvConsumables"
        Me.dgvConsumables.NullValues = New String() {"\0"}
        Me.dgvConsumables.ReadOnly = True
        Me.dgvConsumables.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvConsumables.RowHeadersVisible = False
        Me.dgvConsumables.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvConsumables.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvConsumables.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvConsumables.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvConsumables.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvConsumables.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvConsumables.ShowCellErrors = False
        Me.dgvConsumables.ShowCellToolTips = False
        Me.dgvConsumables.ShowEditingIcon = False
        Me.dgvConsumables.ShowRowErrors = False
        Me.dgvConsumables.Size = New System.Drawing.Size(284, 443)
        Me.dgvConsumables.TabIndex = 105
        Me.dgvConsumables.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 244.0!
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = "Amt"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmbKeyItems)
        Me.GroupBox5.Controls.Add(Me.tbKeyItems)
        Me.GroupBox5.Controls.Add(Me.dgvKeyItems)
        Me.GroupBox5.Location = New System.Drawing.Point(596, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(292, 488)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "KeyItems"
        '
        'cmbKeyItems
        '
        Me.cmbKeyItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKeyItems.FormattingEnabled = True
        Me.cmbKeyItems.Location = New System.Drawing.Point(4, 460)
        Me.cmbKeyItems.Name = "cmbKeyItems"
        Me.cmbKeyItems.Size = New System.Drawing.Size(224, 21)
        Me.cmbKeyItems.TabIndex = 111
        '
        'tbKeyItems
        '
        Me.tbKeyItems.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbKeyItems.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbKeyItems.Location = New System.Drawing.Point(232, 460)
        Me.tbKeyItems.Maximum = 65535
        Me.tbKeyItems.Name = "tbKeyItems"
        Me.tbKeyItems.Size = New System.Drawing.Size(56, 22)
        Me.tbKeyItems.TabIndex = 110
        '
        'dgvKeyItems
        '
        Me.dgvKeyItems.AllowUserToAddRows = False
        Me.dgvKeyItems.AllowUserToDeleteRows = False
        Me.dgvKeyItems.AllowUserToResizeColumns = False
        Me.dgvKeyItems.AllowUserToResizeRows = False
        Me.dgvKeyItems.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvKeyItems.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvKeyItems.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvKeyItems.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvKeyItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvKeyItems.ColumnHeadersVisible = False
        Me.dgvKeyItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.dgvKeyItems.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvKeyItems.Location = New System.Drawing.Point(4, 16)
        Me.dgvKeyItems.MultiSelect = False
        Me.dgvKeyItems.Name = "dgvKeyItems"
        Me.dgvKeyItems.NullValues = New String() {"\0"}
        Me.dgvKeyItems.ReadOnly = True
        Me.dgvKeyItems.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvKeyItems.RowHeadersVisible = False
        Me.dgvKeyItems.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvKeyItems.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvKeyItems.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvKeyItems.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvKeyItems.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvKeyItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvKeyItems.ShowCellErrors = False
        Me.dgvKeyItems.ShowCellToolTips = False
        Me.dgvKeyItems.ShowEditingIcon = False
        Me.dgvKeyItems.ShowRowErrors = False
        Me.dgvKeyItems.Size = New System.Drawing.Size(284, 443)
        Me.dgvKeyItems.TabIndex = 109
        Me.dgvKeyItems.TabStop = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn9.FillWeight = 244.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn10.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmbAccessories)
        Me.GroupBox6.Controls.Add(Me.tbAccessories)
        Me.GroupBox6.Controls.Add(Me.dgvAccessories)
        Me.GroupBox6.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(292, 488)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Accessories"
        '
        'cmbAccessories
        '
        Me.cmbAccessories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccessories.FormattingEnabled = True
        Me.cmbAccessories.Location = New System.Drawing.Point(4, 460)
        Me.cmbAccessories.Name = "cmbAccessories"
        Me.cmbAccessories.Size = New System.Drawing.Size(224, 21)
        Me.cmbAccessories.TabIndex = 111
        '
        'tbAccessories
        '
        Me.tbAccessories.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAccessories.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbAccessories.Location = New System.Drawing.Point(232, 460)
        Me.tbAccessories.Maximum = 65535
        Me.tbAccessories.Name = "tbAccessories"
        Me.tbAccessories.Size = New System.Drawing.Size(56, 22)
        Me.tbAccessories.TabIndex = 110
        '
        'dgvAccessories
        '
        Me.dgvAccessories.AllowUserToAddRows = False
        Me.dgvAccessories.AllowUserToDeleteRows = False
        Me.dgvAccessories.AllowUserToResizeColumns = False
        Me.dgvAccessories.AllowUserToResizeRows = False
        Me.dgvAccessories.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvAccessories.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvAccessories.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvAccessories.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvAccessories.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAccessories.ColumnHeadersVisible = False
        Me.dgvAccessories.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgvAccessories.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvAccessories.Location = New System.Drawing.Point(4, 16)
        Me.dgvAccessories.MultiSelect = False
        Me.dgvAccessories.Name = "dgvAccessories"
        Me.dgvAccessories.NullValues = New String() {"\0"}
        Me.dgvAccessories.ReadOnly = True
        Me.dgvAccessories.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvAccessories.RowHeadersVisible = False
        Me.dgvAccessories.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.dgvAccessories.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvAccessories.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvAccessories.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAccessories.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvAccessories.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAccessories.ShowCellErrors = False
        Me.dgvAccessories.ShowCellToolTips = False
        Me.dgvAccessories.ShowEditingIcon = False
        Me.dgvAccessories.ShowRowErrors = False
        Me.dgvAccessories.Size = New System.Drawing.Size(284, 443)
        Me.dgvAccessories.TabIndex = 109
        Me.dgvAccessories.TabStop = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn7.FillWeight = 244.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn8.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Amt"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'NDS_ChronoTrigger_Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 525)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "NDS_ChronoTrigger_Inventory"
        Me.Text = "NDS_ChronoTrigger_Inventory"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvWeapons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.dgvArmor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.dgvHelms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvConsumables, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.dgvKeyItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.dgvAccessories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbArmor As System.Windows.Forms.ComboBox
    Friend WithEvents tbArmor As Pandora.NumericUpDown
    Friend WithEvents dgvArmor As Pandora.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbHelms As System.Windows.Forms.ComboBox
    Friend WithEvents tbHelms As Pandora.NumericUpDown
    Friend WithEvents dgvHelms As Pandora.DataGridView
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbKeyItems As System.Windows.Forms.ComboBox
    Friend WithEvents tbKeyItems As Pandora.NumericUpDown
    Friend WithEvents dgvKeyItems As Pandora.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAccessories As System.Windows.Forms.ComboBox
    Friend WithEvents tbAccessories As Pandora.NumericUpDown
    Friend WithEvents dgvAccessories As Pandora.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbWeapon As System.Windows.Forms.ComboBox
    Friend WithEvents tbWeapon As Pandora.NumericUpDown
    Friend WithEvents dgvWeapons As Pandora.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbConsumable As System.Windows.Forms.ComboBox
    Friend WithEvents tbConsumable As Pandora.NumericUpDown
    Friend WithEvents dgvConsumables As Pandora.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
