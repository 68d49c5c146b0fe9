Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DS_GSDD_Character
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
        Me.cmbChar = New System.Windows.Forms.ComboBox()
        Me.gbPsy = New System.Windows.Forms.GroupBox()
        Me.cbClass = New System.Windows.Forms.CheckBox()
        Me.cmbPsy = New System.Windows.Forms.ComboBox()
        Me.dgvPsy = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.gbStats = New System.Windows.Forms.GroupBox()
        Me.tbDjinnTotal = New Pandora.NumericUpDown()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.cmbClass = New System.Windows.Forms.ComboBox()
        Me.tbExp = New Pandora.NumericUpDown()
        Me.tbBaseMerRes = New Pandora.NumericUpDown()
        Me.tbMerRes = New Pandora.NumericUpDown()
        Me.tbBaseMerPow = New Pandora.NumericUpDown()
        Me.tbMerPow = New Pandora.NumericUpDown()
        Me.tbBaseJupRes = New Pandora.NumericUpDown()
        Me.tbJupRes = New Pandora.NumericUpDown()
        Me.tbBaseJupPow = New Pandora.NumericUpDown()
        Me.tbJupPow = New Pandora.NumericUpDown()
        Me.tbBaseMarRes = New Pandora.NumericUpDown()
        Me.tbMarRes = New Pandora.NumericUpDown()
        Me.tbBaseMarPow = New Pandora.NumericUpDown()
        Me.tbMarPow = New Pandora.NumericUpDown()
        Me.tbBaseVenRes = New Pandora.NumericUpDown()
        Me.tbVenRes = New Pandora.NumericUpDown()
        Me.tbBaseVenPow = New Pandora.NumericUpDown()
        Me.tbVenPow = New Pandora.NumericUpDown()
        Me.tbBaseLuck = New Pandora.NumericUpDown()
        Me.tbLuck = New Pandora.NumericUpDown()
        Me.tbBaseAgi = New Pandora.NumericUpDown()
        Me.tbAgi = New Pandora.NumericUpDown()
        Me.tbBaseDef = New Pandora.NumericUpDown()
        Me.tbDef = New Pandora.NumericUpDown()
        Me.tbBaseAtk = New Pandora.NumericUpDown()
        Me.tbAtk = New Pandora.NumericUpDown()
        Me.tbMaxPP = New Pandora.NumericUpDown()
        Me.tbBasePP = New Pandora.NumericUpDown()
        Me.tbCurPP = New Pandora.NumericUpDown()
        Me.tbMaxHP = New Pandora.NumericUpDown()
        Me.tbBaseHP = New Pandora.NumericUpDown()
        Me.tbCurHP = New Pandora.NumericUpDown()
        Me.tbLevel = New Pandora.NumericUpDown()
        Me.gbInv = New System.Windows.Forms.GroupBox()
        Me.tbAmt = New Pandora.NumericUpDown()
        Me.cbEquipped = New System.Windows.Forms.CheckBox()
        Me.cmbInv = New System.Windows.Forms.ComboBox()
        Me.dgvInv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EquipColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tbBaseEarthPower = New Pandora.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cbDjinnRest = New System.Windows.Forms.CheckBox()
        Me.cmbDjinn = New System.Windows.Forms.ComboBox()
        Me.dgvDjinn = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.tbTotalDjinn = New Pandora.NumericUpDown()
        Dim gbChar As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim lblClass As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMerRes As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMerPow As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblJupRes As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblJupPow As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMarRes As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblMarPow As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblVenRes As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblVenPow As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblLuck As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblAgi As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblDef As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblAtk As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblPP As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblName As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblLevel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblHP As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim lblDjinnTotal As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        gbChar.SuspendLayout()
        Me.gbPsy.SuspendLayout()
        CType(Me.dgvPsy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbStats.SuspendLayout()
        Me.gbInv.SuspendLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvDjinn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbChar
        '
        gbChar.Controls.Add(Me.cmbChar)
        gbChar.Location = New System.Drawing.Point(4, 4)
        gbChar.Name = "gbChar"
        gbChar.Size = New System.Drawing.Size(300, 44)
        gbChar.TabIndex = 322
        gbChar.TabStop = False
        gbChar.Text = "GARET"
        '
        'cmbChar
        '
        Me.cmbChar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChar.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmbChar.FormattingEnabled = True
        Me.cmbChar.Items.AddRange(New Object() {"PETA", "GARET", "RANZAY", "GNEG", "SIEBA", "JERCKIN", "TEKER", "DIJINNI"})
        Me.cmbChar.Location = New System.Drawing.Point(4, 16)
        Me.cmbChar.Name = "cmbChar"
        Me.cmbChar.Size = New System.Drawing.Size(292, 21)
        Me.cmbChar.TabIndex = 247
        Me.cmbChar.Tag = "CURCHAR"
        '
        'lblClass
        '
        lblClass.Location = New System.Drawing.Point(4, 68)
        lblClass.Name = "lblClass"
        lblClass.Size = New System.Drawing.Size(116, 22)
        lblClass.TabIndex = 224
        lblClass.Text = ""
        lblClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMerRes
        '
        lblMerRes.Location = New System.Drawing.Point(4, 404)
        lblMerRes.Name = "lblMerRes"
        lblMerRes.Size = New System.Drawing.Size(116, 22)
        lblMerRes.TabIndex = 222
        lblMerRes.Text = ""
        lblMerRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMerPow
        '
        lblMerPow.Location = New System.Drawing.Point(4, 380)
        lblMerPow.Name = "lblMerPow"
        lblMerPow.Size = New System.Drawing.Size(116, 22)
        lblMerPow.TabIndex = 219
        lblMerPow.Text = ""
        lblMerPow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblJupRes
        '
        lblJupRes.Location = New System.Drawing.Point(4, 356)
        lblJupRes.Name = "lblJupRes"
        lblJupRes.Size = New System.Drawing.Size(116, 22)
        lblJupRes.TabIndex = 216
        lblJupRes.Text = ""
        lblJupRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblJupPow
        '
        lblJupPow.Location = New System.Drawing.Point(4, 332)
        lblJupPow.Name = "lblJupPow"
        lblJupPow.Size = New System.Drawing.Size(116, 22)
        lblJupPow.TabIndex = 213
        lblJupPow.Text = ""
        lblJupPow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMarRes
        '
        lblMarRes.Location = New System.Drawing.Point(4, 308)
        lblMarRes.Name = "lblMarRes"
        lblMarRes.Size = New System.Drawing.Size(116, 22)
        lblMarRes.TabIndex = 210
        lblMarRes.Text = ""
        lblMarRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMarPow
        '
        lblMarPow.Location = New System.Drawing.Point(4, 284)
        lblMarPow.Name = "lblMarPow"
        lblMarPow.Size = New System.Drawing.Size(116, 22)
        lblMarPow.TabIndex = 207
        lblMarPow.Text = ""
        lblMarPow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVenRes
        '
        lblVenRes.Location = New System.Drawing.Point(4, 260)
        lblVenRes.Name = "lblVenRes"
        lblVenRes.Size = New System.Drawing.Size(116, 22)
        lblVenRes.TabIndex = 204
        lblVenRes.Text = ""
        lblVenRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVenPow
        '
        lblVenPow.Location = New System.Drawing.Point(4, 236)
        lblVenPow.Name = "lblVenPow"
        lblVenPow.Size = New System.Drawing.Size(116, 22)
        lblVenPow.TabIndex = 201
        lblVenPow.Text = ""
        lblVenPow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLuck
        '
        lblLuck.Location = New System.Drawing.Point(4, 212)
        lblLuck.Name = "lblLuck"
        lblLuck.Size = New System.Drawing.Size(116, 22)
        lblLuck.TabIndex = 198
        lblLuck.Text = ""
        lblLuck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAgi
        '
        lblAgi.Location = New System.Drawing.Point(4, 188)
        lblAgi.Name = "lblAgi"
        lblAgi.Size = New System.Drawing.Size(116, 22)
        lblAgi.TabIndex = 195
        lblAgi.Text = ""
        lblAgi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDef
        '
        lblDef.Location = New System.Drawing.Point(4, 164)
        lblDef.Name = "lblDef"
        lblDef.Size = New System.Drawing.Size(116, 22)
        lblDef.TabIndex = 192
        lblDef.Text = ""
        lblDef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAtk
        '
        lblAtk.Location = New System.Drawing.Point(4, 140)
        lblAtk.Name = "lblAtk"
        lblAtk.Size = New System.Drawing.Size(116, 22)
        lblAtk.TabIndex = 189
        lblAtk.Text = ""
        lblAtk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPP
        '
        lblPP.Location = New System.Drawing.Point(4, 116)
        lblPP.Name = "lblPP"
        lblPP.Size = New System.Drawing.Size(116, 22)
        lblPP.TabIndex = 185
        lblPP.Text = ""
        lblPP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName
        '
        lblName.Location = New System.Drawing.Point(4, 20)
        lblName.Name = "lblName"
        lblName.Size = New System.Drawing.Size(116, 22)
        lblName.TabIndex = 174
        lblName.Text = ""
        lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLevel
        '
        lblLevel.Location = New System.Drawing.Point(4, 44)
        lblLevel.Name = "lblLevel"
        lblLevel.Size = New System.Drawing.Size(116, 22)
        lblLevel.TabIndex = 175
        lblLevel.Text = ""
        lblLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHP
        '
        lblHP.Location = New System.Drawing.Point(4, 92)
        lblHP.Name = "lblHP"
        lblHP.Size = New System.Drawing.Size(116, 22)
        lblHP.TabIndex = 176
        lblHP.Text = ""
        lblHP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDjinnTotal
        '
        lblDjinnTotal.Location = New System.Drawing.Point(4, 432)
        lblDjinnTotal.Name = "lblDjinnTotal"
        lblDjinnTotal.Size = New System.Drawing.Size(116, 22)
        lblDjinnTotal.TabIndex = 225
        lblDjinnTotal.Text = ""
        lblDjinnTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbPsy
        '
        Me.gbPsy.Controls.Add(Me.cbClass)
        Me.gbPsy.Controls.Add(Me.cmbPsy)
        Me.gbPsy.Controls.Add(Me.dgvPsy)
        Me.gbPsy.Location = New System.Drawing.Point(308, 4)
        Me.gbPsy.Name = "gbPsy"
        Me.gbPsy.Size = New System.Drawing.Size(300, 336)
        Me.gbPsy.TabIndex = 323
        Me.gbPsy.TabStop = False
        Me.gbPsy.Text = "PSYNERGY"
        '
        'cbClass
        '
        Me.cbClass.AutoSize = True
        Me.cbClass.Location = New System.Drawing.Point(276, 312)
        Me.cbClass.Name = "cbClass"
        Me.cbClass.Size = New System.Drawing.Size(15, 14)
        Me.cbClass.TabIndex = 197
        Me.cbClass.UseVisualStyleBackColor = True
        '
        'cmbPsy
        '
        Me.cmbPsy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPsy.FormattingEnabled = True
        Me.cmbPsy.Location = New System.Drawing.Point(4, 308)
        Me.cmbPsy.Name = "cmbPsy"
        Me.cmbPsy.Size = New System.Drawing.Size(264, 21)
        Me.cmbPsy.TabIndex = 117
        '
        'dgvPsy
        '
        Me.dgvPsy.AllowUserToAddRows = False
        Me.dgvPsy.AllowUserToDeleteRows = False
        Me.dgvPsy.AllowUserToResizeColumns = False
        Me.dgvPsy.AllowUserToResizeRows = False
        Me.dgvPsy.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvPsy.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvPsy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvPsy.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvPsy.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPsy.ColumnHeadersVisible = False
        Me.dgvPsy.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column2})
        Me.dgvPsy.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPsy.Location = New System.Drawing.Point(4, 16)
        Me.dgvPsy.MultiSelect = False
        Me.dgvPsy.Name = "dgvPsy"
        Me.dgvPsy.ReadOnly = True
        Me.dgvPsy.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvPsy.RowHeadersVisible = False
        Me.dgvPsy.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dgvPsy.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPsy.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvPsy.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPsy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvPsy.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPsy.ShowCellErrors = False
        Me.dgvPsy.ShowCellToolTips = False
        Me.dgvPsy.ShowEditingIcon = False
        Me.dgvPsy.ShowRowErrors = False
        Me.dgvPsy.Size = New System.Drawing.Size(292, 290)
        Me.dgvPsy.TabIndex = 104
        Me.dgvPsy.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.FillWeight = 180.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "PSYNERGY"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.FillWeight = 20.0!
        Me.Column2.HeaderText = "Class"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'gbStats
        '
        Me.gbStats.Controls.Add(lblDjinnTotal)
        Me.gbStats.Controls.Add(Me.tbDjinnTotal)
        Me.gbStats.Controls.Add(Me.tbName)
        Me.gbStats.Controls.Add(Me.cmbClass)
        Me.gbStats.Controls.Add(lblClass)
        Me.gbStats.Controls.Add(Me.tbExp)
        Me.gbStats.Controls.Add(Me.tbBaseMerRes)
        Me.gbStats.Controls.Add(Me.tbMerRes)
        Me.gbStats.Controls.Add(lblMerRes)
        Me.gbStats.Controls.Add(Me.tbBaseMerPow)
        Me.gbStats.Controls.Add(Me.tbMerPow)
        Me.gbStats.Controls.Add(lblMerPow)
        Me.gbStats.Controls.Add(Me.tbBaseJupRes)
        Me.gbStats.Controls.Add(Me.tbJupRes)
        Me.gbStats.Controls.Add(lblJupRes)
        Me.gbStats.Controls.Add(Me.tbBaseJupPow)
        Me.gbStats.Controls.Add(Me.tbJupPow)
        Me.gbStats.Controls.Add(lblJupPow)
        Me.gbStats.Controls.Add(Me.tbBaseMarRes)
        Me.gbStats.Controls.Add(Me.tbMarRes)
        Me.gbStats.Controls.Add(lblMarRes)
        Me.gbStats.Controls.Add(Me.tbBaseMarPow)
        Me.gbStats.Controls.Add(Me.tbMarPow)
        Me.gbStats.Controls.Add(lblMarPow)
        Me.gbStats.Controls.Add(Me.tbBaseVenRes)
        Me.gbStats.Controls.Add(Me.tbVenRes)
        Me.gbStats.Controls.Add(lblVenRes)
        Me.gbStats.Controls.Add(Me.tbBaseVenPow)
        Me.gbStats.Controls.Add(Me.tbVenPow)
        Me.gbStats.Controls.Add(lblVenPow)
        Me.gbStats.Controls.Add(Me.tbBaseLuck)
        Me.gbStats.Controls.Add(Me.tbLuck)
        Me.gbStats.Controls.Add(lblLuck)
        Me.gbStats.Controls.Add(Me.tbBaseAgi)
        Me.gbStats.Controls.Add(Me.tbAgi)
        Me.gbStats.Controls.Add(lblAgi)
        Me.gbStats.Controls.Add(Me.tbBaseDef)
        Me.gbStats.Controls.Add(Me.tbDef)
        Me.gbStats.Controls.Add(lblDef)
        Me.gbStats.Controls.Add(Me.tbBaseAtk)
        Me.gbStats.Controls.Add(Me.tbAtk)
        Me.gbStats.Controls.Add(lblAtk)
        Me.gbStats.Controls.Add(Me.tbMaxPP)
        Me.gbStats.Controls.Add(Me.tbBasePP)
        Me.gbStats.Controls.Add(Me.tbCurPP)
        Me.gbStats.Controls.Add(lblPP)
        Me.gbStats.Controls.Add(Me.tbMaxHP)
        Me.gbStats.Controls.Add(lblName)
        Me.gbStats.Controls.Add(Me.tbBaseHP)
        Me.gbStats.Controls.Add(Me.tbCurHP)
        Me.gbStats.Controls.Add(Me.tbLevel)
        Me.gbStats.Controls.Add(lblLevel)
        Me.gbStats.Controls.Add(lblHP)
        Me.gbStats.Location = New System.Drawing.Point(4, 48)
        Me.gbStats.Name = "gbStats"
        Me.gbStats.Size = New System.Drawing.Size(300, 460)
        Me.gbStats.TabIndex = 320
        Me.gbStats.TabStop = False
        Me.gbStats.Text = "STATUS"
        '
        'tbDjinnTotal
        '
        Me.tbDjinnTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbDjinnTotal.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbDjinnTotal.Location = New System.Drawing.Point(120, 432)
        Me.tbDjinnTotal.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.tbDjinnTotal.Name = "tbDjinnTotal"
        Me.tbDjinnTotal.Size = New System.Drawing.Size(56, 22)
        Me.tbDjinnTotal.TabIndex = 197
        Me.tbDjinnTotal.Tag = 0
        '
        'tbName
        '
        Me.tbName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbName.Location = New System.Drawing.Point(120, 20)
        Me.tbName.MaxLength = 8
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(176, 21)
        Me.tbName.TabIndex = 197
        '
        'cmbClass
        '
        Me.cmbClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClass.FormattingEnabled = True
        Me.cmbClass.Location = New System.Drawing.Point(120, 68)
        Me.cmbClass.Name = "cmbClass"
        Me.cmbClass.Size = New System.Drawing.Size(176, 21)
        Me.cmbClass.TabIndex = 198
        '
        'tbExp
        '
        Me.tbExp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbExp.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbExp.Location = New System.Drawing.Point(180, 44)
        Me.tbExp.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.tbExp.Name = "tbExp"
        Me.tbExp.Size = New System.Drawing.Size(116, 22)
        Me.tbExp.TabIndex = 223
        Me.tbExp.Tag = 0
        '
        'tbBaseMerRes
        '
        Me.tbBaseMerRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseMerRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseMerRes.Location = New System.Drawing.Point(120, 404)
        Me.tbBaseMerRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseMerRes.Name = "tbBaseMerRes"
        Me.tbBaseMerRes.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseMerRes.TabIndex = 220
        Me.tbBaseMerRes.Tag = 0
        '
        'tbMerRes
        '
        Me.tbMerRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMerRes.Enabled = False
        Me.tbMerRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbMerRes.Location = New System.Drawing.Point(180, 404)
        Me.tbMerRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbMerRes.Name = "tbMerRes"
        Me.tbMerRes.ReadOnly = True
        Me.tbMerRes.Size = New System.Drawing.Size(56, 22)
        Me.tbMerRes.TabIndex = 221
        Me.tbMerRes.Tag = 0
        '
        'tbBaseMerPow
        '
        Me.tbBaseMerPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseMerPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseMerPow.Location = New System.Drawing.Point(120, 380)
        Me.tbBaseMerPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseMerPow.Name = "tbBaseMerPow"
        Me.tbBaseMerPow.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseMerPow.TabIndex = 217
        Me.tbBaseMerPow.Tag = 0
        '
        'tbMerPow
        '
        Me.tbMerPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMerPow.Enabled = False
        Me.tbMerPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbMerPow.Location = New System.Drawing.Point(180, 380)
        Me.tbMerPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbMerPow.Name = "tbMerPow"
        Me.tbMerPow.ReadOnly = True
        Me.tbMerPow.Size = New System.Drawing.Size(56, 22)
        Me.tbMerPow.TabIndex = 218
        Me.tbMerPow.Tag = 0
        '
        'tbBaseJupRes
        '
        Me.tbBaseJupRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseJupRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseJupRes.Location = New System.Drawing.Point(120, 356)
        Me.tbBaseJupRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseJupRes.Name = "tbBaseJupRes"
        Me.tbBaseJupRes.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseJupRes.TabIndex = 214
        Me.tbBaseJupRes.Tag = 0
        '
        'tbJupRes
        '
        Me.tbJupRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbJupRes.Enabled = False
        Me.tbJupRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbJupRes.Location = New System.Drawing.Point(180, 356)
        Me.tbJupRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbJupRes.Name = "tbJupRes"
        Me.tbJupRes.ReadOnly = True
        Me.tbJupRes.Size = New System.Drawing.Size(56, 22)
        Me.tbJupRes.TabIndex = 215
        Me.tbJupRes.Tag = 0
        '
        'tbBaseJupPow
        '
        Me.tbBaseJupPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseJupPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseJupPow.Location = New System.Drawing.Point(120, 332)
        Me.tbBaseJupPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseJupPow.Name = "tbBaseJupPow"
        Me.tbBaseJupPow.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseJupPow.TabIndex = 211
        Me.tbBaseJupPow.Tag = 0
        '
        'tbJupPow
        '
        Me.tbJupPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbJupPow.Enabled = False
        Me.tbJupPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbJupPow.Location = New System.Drawing.Point(180, 332)
        Me.tbJupPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbJupPow.Name = "tbJupPow"
        Me.tbJupPow.ReadOnly = True
        Me.tbJupPow.Size = New System.Drawing.Size(56, 22)
        Me.tbJupPow.TabIndex = 212
        Me.tbJupPow.Tag = 0
        '
        'tbBaseMarRes
        '
        Me.tbBaseMarRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseMarRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseMarRes.Location = New System.Drawing.Point(120, 308)
        Me.tbBaseMarRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseMarRes.Name = "tbBaseMarRes"
        Me.tbBaseMarRes.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseMarRes.TabIndex = 208
        Me.tbBaseMarRes.Tag = 0
        '
        'tbMarRes
        '
        Me.tbMarRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMarRes.Enabled = False
        Me.tbMarRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbMarRes.Location = New System.Drawing.Point(180, 308)
        Me.tbMarRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbMarRes.Name = "tbMarRes"
        Me.tbMarRes.ReadOnly = True
        Me.tbMarRes.Size = New System.Drawing.Size(56, 22)
        Me.tbMarRes.TabIndex = 209
        Me.tbMarRes.Tag = 0
        '
        'tbBaseMarPow
        '
        Me.tbBaseMarPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseMarPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseMarPow.Location = New System.Drawing.Point(120, 284)
        Me.tbBaseMarPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseMarPow.Name = "tbBaseMarPow"
        Me.tbBaseMarPow.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseMarPow.TabIndex = 205
        Me.tbBaseMarPow.Tag = 0
        '
        'tbMarPow
        '
        Me.tbMarPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMarPow.Enabled = False
        Me.tbMarPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbMarPow.Location = New System.Drawing.Point(180, 284)
        Me.tbMarPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbMarPow.Name = "tbMarPow"
        Me.tbMarPow.ReadOnly = True
        Me.tbMarPow.Size = New System.Drawing.Size(56, 22)
        Me.tbMarPow.TabIndex = 206
        Me.tbMarPow.Tag = 0
        '
        'tbBaseVenRes
        '
        Me.tbBaseVenRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseVenRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseVenRes.Location = New System.Drawing.Point(120, 260)
        Me.tbBaseVenRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseVenRes.Name = "tbBaseVenRes"
        Me.tbBaseVenRes.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseVenRes.TabIndex = 202
        Me.tbBaseVenRes.Tag = 0
        '
        'tbVenRes
        '
        Me.tbVenRes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbVenRes.Enabled = False
        Me.tbVenRes.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbVenRes.Location = New System.Drawing.Point(180, 260)
        Me.tbVenRes.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbVenRes.Name = "tbVenRes"
        Me.tbVenRes.ReadOnly = True
        Me.tbVenRes.Size = New System.Drawing.Size(56, 22)
        Me.tbVenRes.TabIndex = 203
        Me.tbVenRes.Tag = 0
        '
        'tbBaseVenPow
        '
        Me.tbBaseVenPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseVenPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseVenPow.Location = New System.Drawing.Point(120, 236)
        Me.tbBaseVenPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseVenPow.Name = "tbBaseVenPow"
        Me.tbBaseVenPow.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseVenPow.TabIndex = 199
        Me.tbBaseVenPow.Tag = 0
        '
        'tbVenPow
        '
        Me.tbVenPow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbVenPow.Enabled = False
        Me.tbVenPow.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbVenPow.Location = New System.Drawing.Point(180, 236)
        Me.tbVenPow.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbVenPow.Name = "tbVenPow"
        Me.tbVenPow.ReadOnly = True
        Me.tbVenPow.Size = New System.Drawing.Size(56, 22)
        Me.tbVenPow.TabIndex = 200
        Me.tbVenPow.Tag = 0
        '
        'tbBaseLuck
        '
        Me.tbBaseLuck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseLuck.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseLuck.Location = New System.Drawing.Point(120, 212)
        Me.tbBaseLuck.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.tbBaseLuck.Name = "tbBaseLuck"
        Me.tbBaseLuck.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseLuck.TabIndex = 196
        Me.tbBaseLuck.Tag = 0
        '
        'tbLuck
        '
        Me.tbLuck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbLuck.Enabled = False
        Me.tbLuck.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbLuck.Location = New System.Drawing.Point(180, 212)
        Me.tbLuck.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.tbLuck.Name = "tbLuck"
        Me.tbLuck.ReadOnly = True
        Me.tbLuck.Size = New System.Drawing.Size(56, 22)
        Me.tbLuck.TabIndex = 197
        Me.tbLuck.Tag = 0
        '
        'tbBaseAgi
        '
        Me.tbBaseAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseAgi.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseAgi.Location = New System.Drawing.Point(120, 188)
        Me.tbBaseAgi.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseAgi.Name = "tbBaseAgi"
        Me.tbBaseAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseAgi.TabIndex = 193
        Me.tbBaseAgi.Tag = 0
        '
        'tbAgi
        '
        Me.tbAgi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAgi.Enabled = False
        Me.tbAgi.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbAgi.Location = New System.Drawing.Point(180, 188)
        Me.tbAgi.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbAgi.Name = "tbAgi"
        Me.tbAgi.ReadOnly = True
        Me.tbAgi.Size = New System.Drawing.Size(56, 22)
        Me.tbAgi.TabIndex = 194
        Me.tbAgi.Tag = 0
        '
        'tbBaseDef
        '
        Me.tbBaseDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseDef.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseDef.Location = New System.Drawing.Point(120, 164)
        Me.tbBaseDef.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseDef.Name = "tbBaseDef"
        Me.tbBaseDef.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseDef.TabIndex = 190
        Me.tbBaseDef.Tag = 0
        '
        'tbDef
        '
        Me.tbDef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbDef.Enabled = False
        Me.tbDef.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbDef.Location = New System.Drawing.Point(180, 164)
        Me.tbDef.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbDef.Name = "tbDef"
        Me.tbDef.ReadOnly = True
        Me.tbDef.Size = New System.Drawing.Size(56, 22)
        Me.tbDef.TabIndex = 191
        Me.tbDef.Tag = 0
        '
        'tbBaseAtk
        '
        Me.tbBaseAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseAtk.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseAtk.Location = New System.Drawing.Point(120, 140)
        Me.tbBaseAtk.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseAtk.Name = "tbBaseAtk"
        Me.tbBaseAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseAtk.TabIndex = 187
        Me.tbBaseAtk.Tag = 0
        '
        'tbAtk
        '
        Me.tbAtk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbAtk.Enabled = False
        Me.tbAtk.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbAtk.Location = New System.Drawing.Point(180, 140)
        Me.tbAtk.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbAtk.Name = "tbAtk"
        Me.tbAtk.ReadOnly = True
        Me.tbAtk.Size = New System.Drawing.Size(56, 22)
        Me.tbAtk.TabIndex = 188
        Me.tbAtk.Tag = 0
        '
        'tbMaxPP
        '
        Me.tbMaxPP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxPP.Enabled = False
        Me.tbMaxPP.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbMaxPP.Location = New System.Drawing.Point(240, 116)
        Me.tbMaxPP.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbMaxPP.Name = "tbMaxPP"
        Me.tbMaxPP.ReadOnly = True
        Me.tbMaxPP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxPP.TabIndex = 186
        Me.tbMaxPP.Tag = 0
        '
        'tbBasePP
        '
        Me.tbBasePP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBasePP.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBasePP.Location = New System.Drawing.Point(120, 116)
        Me.tbBasePP.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBasePP.Name = "tbBasePP"
        Me.tbBasePP.Size = New System.Drawing.Size(56, 22)
        Me.tbBasePP.TabIndex = 183
        Me.tbBasePP.Tag = 0
        '
        'tbCurPP
        '
        Me.tbCurPP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurPP.Enabled = False
        Me.tbCurPP.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbCurPP.Location = New System.Drawing.Point(180, 116)
        Me.tbCurPP.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbCurPP.Name = "tbCurPP"
        Me.tbCurPP.ReadOnly = True
        Me.tbCurPP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurPP.TabIndex = 184
        Me.tbCurPP.Tag = 0
        '
        'tbMaxHP
        '
        Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbMaxHP.Enabled = False
        Me.tbMaxHP.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbMaxHP.Location = New System.Drawing.Point(240, 92)
        Me.tbMaxHP.Maximum = New Decimal(New Integer() {1999, 0, 0, 0})
        Me.tbMaxHP.Name = "tbMaxHP"
        Me.tbMaxHP.ReadOnly = True
        Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHP.TabIndex = 182
        Me.tbMaxHP.Tag = 0
        '
        'tbBaseHP
        '
        Me.tbBaseHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseHP.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseHP.Location = New System.Drawing.Point(120, 92)
        Me.tbBaseHP.Maximum = New Decimal(New Integer() {1999, 0, 0, 0})
        Me.tbBaseHP.Name = "tbBaseHP"
        Me.tbBaseHP.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseHP.TabIndex = 147
        Me.tbBaseHP.Tag = 0
        '
        'tbCurHP
        '
        Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbCurHP.Enabled = False
        Me.tbCurHP.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbCurHP.Location = New System.Drawing.Point(180, 92)
        Me.tbCurHP.Maximum = New Decimal(New Integer() {1999, 0, 0, 0})
        Me.tbCurHP.Name = "tbCurHP"
        Me.tbCurHP.ReadOnly = True
        Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHP.TabIndex = 148
        Me.tbCurHP.Tag = 0
        '
        'tbLevel
        '
        Me.tbLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbLevel.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbLevel.Location = New System.Drawing.Point(120, 44)
        Me.tbLevel.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.tbLevel.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbLevel.TabIndex = 165
        Me.tbLevel.Tag = 0
        Me.tbLevel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'gbInv
        '
        Me.gbInv.Controls.Add(Me.tbAmt)
        Me.gbInv.Controls.Add(Me.cbEquipped)
        Me.gbInv.Controls.Add(Me.cmbInv)
        Me.gbInv.Controls.Add(Me.dgvInv)
        Me.gbInv.Location = New System.Drawing.Point(612, 4)
        Me.gbInv.Name = "gbInv"
        Me.gbInv.Size = New System.Drawing.Size(300, 336)
        Me.gbInv.TabIndex = 321
        Me.gbInv.TabStop = False
        Me.gbInv.Text = "INVENTORY"
        '
        'tbAmt
        '
        Me.tbAmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbAmt.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbAmt.Location = New System.Drawing.Point(204, 308)
        Me.tbAmt.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.tbAmt.Name = "tbAmt"
        Me.tbAmt.Size = New System.Drawing.Size(56, 22)
        Me.tbAmt.TabIndex = 197
        Me.tbAmt.Tag = 0
        '
        'cbEquipped
        '
        Me.cbEquipped.AutoSize = True
        Me.cbEquipped.Location = New System.Drawing.Point(264, 312)
        Me.cbEquipped.Name = "cbEquipped"
        Me.cbEquipped.Size = New System.Drawing.Size(33, 17)
        Me.cbEquipped.TabIndex = 197
        Me.cbEquipped.Text = "EQ"
        Me.cbEquipped.UseVisualStyleBackColor = True
        '
        'cmbInv
        '
        Me.cmbInv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInv.FormattingEnabled = True
        Me.cmbInv.Location = New System.Drawing.Point(4, 308)
        Me.cmbInv.Name = "cmbInv"
        Me.cmbInv.Size = New System.Drawing.Size(196, 21)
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
        Me.dgvInv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column3, Me.EquipColumn})
        Me.dgvInv.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvInv.Location = New System.Drawing.Point(4, 16)
        Me.dgvInv.MultiSelect = False
        Me.dgvInv.Name = "dgvInv"
        Me.dgvInv.ReadOnly = True
        Me.dgvInv.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvInv.RowHeadersVisible = False
        Me.dgvInv.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dgvInv.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvInv.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvInv.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvInv.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvInv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInv.ShowCellErrors = False
        Me.dgvInv.ShowCellToolTips = False
        Me.dgvInv.ShowEditingIcon = False
        Me.dgvInv.ShowRowErrors = False
        Me.dgvInv.Size = New System.Drawing.Size(292, 290)
        Me.dgvInv.TabIndex = 104
        Me.dgvInv.TabStop = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.FillWeight = 180.0!
        Me.Column1.HeaderText = "INVENTORY"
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
        'EquipColumn
        '
        Me.EquipColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.EquipColumn.FillWeight = 20.0!
        Me.EquipColumn.HeaderText = "EQ"
        Me.EquipColumn.Name = "EquipColumn"
        Me.EquipColumn.ReadOnly = True
        Me.EquipColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'tbBaseEarthPower
        '
        Me.tbBaseEarthPower.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tbBaseEarthPower.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbBaseEarthPower.Location = New System.Drawing.Point(120, 236)
        Me.tbBaseEarthPower.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.tbBaseEarthPower.Name = "tbBaseEarthPower"
        Me.tbBaseEarthPower.Size = New System.Drawing.Size(56, 22)
        Me.tbBaseEarthPower.TabIndex = 199
        Me.tbBaseEarthPower.Tag = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbDjinnRest)
        Me.GroupBox1.Controls.Add(Me.cmbDjinn)
        Me.GroupBox1.Controls.Add(Me.dgvDjinn)
        Me.GroupBox1.Location = New System.Drawing.Point(308, 344)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 212)
        Me.GroupBox1.TabIndex = 322
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DJINN"
        '
        'cbDjinnRest
        '
        Me.cbDjinnRest.AutoSize = True
        Me.cbDjinnRest.Location = New System.Drawing.Point(276, 188)
        Me.cbDjinnRest.Name = "cbDjinnRest"
        Me.cbDjinnRest.Size = New System.Drawing.Size(15, 14)
        Me.cbDjinnRest.TabIndex = 197
        Me.cbDjinnRest.UseVisualStyleBackColor = True
        '
        'cmbDjinn
        '
        Me.cmbDjinn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDjinn.FormattingEnabled = True
        Me.cmbDjinn.Location = New System.Drawing.Point(4, 184)
        Me.cmbDjinn.Name = "cmbDjinn"
        Me.cmbDjinn.Size = New System.Drawing.Size(264, 21)
        Me.cmbDjinn.TabIndex = 117
        '
        'dgvDjinn
        '
        Me.dgvDjinn.AllowUserToAddRows = False
        Me.dgvDjinn.AllowUserToDeleteRows = False
        Me.dgvDjinn.AllowUserToResizeColumns = False
        Me.dgvDjinn.AllowUserToResizeRows = False
        Me.dgvDjinn.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvDjinn.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvDjinn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvDjinn.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvDjinn.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDjinn.ColumnHeadersVisible = False
        Me.dgvDjinn.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1})
        Me.dgvDjinn.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvDjinn.Location = New System.Drawing.Point(4, 16)
        Me.dgvDjinn.MultiSelect = False
        Me.dgvDjinn.Name = "dgvDjinn"
        Me.dgvDjinn.ReadOnly = True
        Me.dgvDjinn.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvDjinn.RowHeadersVisible = False
        Me.dgvDjinn.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.dgvDjinn.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvDjinn.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDjinn.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDjinn.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvDjinn.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDjinn.ShowCellErrors = False
        Me.dgvDjinn.ShowCellToolTips = False
        Me.dgvDjinn.ShowEditingIcon = False
        Me.dgvDjinn.ShowRowErrors = False
        Me.dgvDjinn.Size = New System.Drawing.Size(292, 164)
        Me.dgvDjinn.TabIndex = 104
        Me.dgvDjinn.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 180.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "INVENTORY"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewCheckBoxColumn1.FillWeight = 20.0!
        Me.DataGridViewCheckBoxColumn1.HeaderText = "EQ"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'tbTotalDjinn
        '
        Me.tbTotalDjinn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbTotalDjinn.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.tbTotalDjinn.Location = New System.Drawing.Point(120, 432)
        Me.tbTotalDjinn.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.tbTotalDjinn.Name = "tbTotalDjinn"
        Me.tbTotalDjinn.Size = New System.Drawing.Size(56, 22)
        Me.tbTotalDjinn.TabIndex = 197
        Me.tbTotalDjinn.Tag = 0
        '
        'DS_GSDD_Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 560)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbPsy)
        Me.Controls.Add(gbChar)
        Me.Controls.Add(Me.gbStats)
        Me.Controls.Add(Me.gbInv)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DS_GSDD_Character"
        Me.Text = "GARET"
        gbChar.ResumeLayout(False)
        Me.gbPsy.ResumeLayout(False)
        Me.gbPsy.PerformLayout()
        CType(Me.dgvPsy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbStats.ResumeLayout(False)
        Me.gbStats.PerformLayout()
        Me.gbInv.ResumeLayout(False)
        Me.gbInv.PerformLayout()
        CType(Me.dgvInv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvDjinn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbPsy As System.Windows.Forms.GroupBox
    Friend WithEvents cbClass As System.Windows.Forms.CheckBox
    Friend WithEvents cmbPsy As System.Windows.Forms.ComboBox
    Friend WithEvents dgvPsy As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
    Friend WithEvents gbStats As System.Windows.Forms.GroupBox
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents cmbClass As System.Windows.Forms.ComboBox
    Friend WithEvents tbExp As Pandora.NumericUpDown
    Friend WithEvents tbBaseMerRes As Pandora.NumericUpDown
    Friend WithEvents tbMerRes As Pandora.NumericUpDown
    Friend WithEvents tbBaseMerPow As Pandora.NumericUpDown
    Friend WithEvents tbMerPow As Pandora.NumericUpDown
    Friend WithEvents tbBaseJupRes As Pandora.NumericUpDown
    Friend WithEvents tbJupRes As Pandora.NumericUpDown
    Friend WithEvents tbBaseJupPow As Pandora.NumericUpDown
    Friend WithEvents tbJupPow As Pandora.NumericUpDown
    Friend WithEvents tbBaseMarRes As Pandora.NumericUpDown
    Friend WithEvents tbMarRes As Pandora.NumericUpDown
    Friend WithEvents tbBaseMarPow As Pandora.NumericUpDown
    Friend WithEvents tbMarPow As Pandora.NumericUpDown
    Friend WithEvents tbBaseVenRes As Pandora.NumericUpDown
    Friend WithEvents tbVenRes As Pandora.NumericUpDown
    Friend WithEvents tbBaseVenPow As Pandora.NumericUpDown
    Friend WithEvents tbVenPow As Pandora.NumericUpDown
    Friend WithEvents tbBaseLuck As Pandora.NumericUpDown
    Friend WithEvents tbLuck As Pandora.NumericUpDown
    Friend WithEvents tbBaseAgi As Pandora.NumericUpDown
    Friend WithEvents tbAgi As Pandora.NumericUpDown
    Friend WithEvents tbBaseDef As Pandora.NumericUpDown
    Friend WithEvents tbDef As Pandora.NumericUpDown
    Friend WithEvents tbBaseAtk As Pandora.NumericUpDown
    Friend WithEvents tbAtk As Pandora.NumericUpDown
    Friend WithEvents tbMaxPP As Pandora.NumericUpDown
    Friend WithEvents tbBasePP As Pandora.NumericUpDown
    Friend WithEvents tbCurPP As Pandora.NumericUpDown
    Friend WithEvents tbMaxHP As Pandora.NumericUpDown
    Friend WithEvents tbBaseHP As Pandora.NumericUpDown
    Friend WithEvents tbCurHP As Pandora.NumericUpDown
    Friend WithEvents tbLevel As Pandora.NumericUpDown
    Friend WithEvents gbInv As System.Windows.Forms.GroupBox
    Friend WithEvents tbAmt As Pandora.NumericUpDown
    Friend WithEvents cbEquipped As System.Windows.Forms.CheckBox
    Friend WithEvents cmbInv As System.Windows.Forms.ComboBox
    Friend WithEvents dgvInv As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EquipColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents tbBaseEarthPower As Pandora.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbDjinnRest As System.Windows.Forms.CheckBox
    Friend WithEvents cmbDjinn As System.Windows.Forms.ComboBox
    Friend WithEvents dgvDjinn As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents tbDjinnTotal As Pandora.NumericUpDown
    Friend WithEvents tbTotalDjinn As Pandora.NumericUpDown
End Class
End Namespace
