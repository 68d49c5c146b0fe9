Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF6_Character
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
        Me.components = New System.ComponentModel.Container
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.btnDeselectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.gbStats = New System.Windows.Forms.GroupBox
        Me.cmbModel = New System.Windows.Forms.ComboBox
        Me.cmbID = New System.Windows.Forms.ComboBox
        Me.tbName = New System.Windows.Forms.TextBox
        Me.tbMagic = New Pandora.NumericUpDown
        Me.tbStam = New Pandora.NumericUpDown
        Me.tbSpeed = New Pandora.NumericUpDown
        Me.tbStr = New Pandora.NumericUpDown
        Me.tbMaxMP = New Pandora.NumericUpDown
        Me.tbCurMP = New Pandora.NumericUpDown
        Me.tbMaxHP = New Pandora.NumericUpDown
        Me.tbCurHP = New Pandora.NumericUpDown
        Me.tbExp = New Pandora.NumericUpDown
        Me.tbLevel = New Pandora.NumericUpDown
        Me.gbAil = New System.Windows.Forms.GroupBox
        Me.clbAilments = New System.Windows.Forms.CheckedListBox
        Me.gbEquip = New System.Windows.Forms.GroupBox
        Me.cmbEsper = New System.Windows.Forms.ComboBox
        Me.cmbRHand = New System.Windows.Forms.ComboBox
        Me.cmbLHand = New System.Windows.Forms.ComboBox
        Me.cmbHead = New System.Windows.Forms.ComboBox
        Me.cmbBody = New System.Windows.Forms.ComboBox
        Me.cmbRelic1 = New System.Windows.Forms.ComboBox
        Me.cmbRelic2 = New System.Windows.Forms.ComboBox
        Me.gbMagic = New System.Windows.Forms.GroupBox
        Me.clbMagic = New System.Windows.Forms.CheckedListBox
        Me.gbCmd = New System.Windows.Forms.GroupBox
        Me.cmbCmd1 = New System.Windows.Forms.ComboBox
        Me.cmbCmd2 = New System.Windows.Forms.ComboBox
        Me.cmbCmd3 = New System.Windows.Forms.ComboBox
        Me.cmbCmd4 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbChar = New System.Windows.Forms.ComboBox
        Dim Label1 As New System.Windows.Forms.Label
        Dim Label46 As New System.Windows.Forms.Label
        Dim Label110 As New System.Windows.Forms.Label
        Dim Label111 As New System.Windows.Forms.Label
        Dim Label112 As New System.Windows.Forms.Label
        Dim Label113 As New System.Windows.Forms.Label
        Dim Label114 As New System.Windows.Forms.Label
        Dim Label115 As New System.Windows.Forms.Label
        Dim Label116 As New System.Windows.Forms.Label
        Dim Label3 As New System.Windows.Forms.Label
        Dim Label4 As New System.Windows.Forms.Label
        Dim Label5 As New System.Windows.Forms.Label
        Dim Label6 As New System.Windows.Forms.Label
        Dim Label7 As New System.Windows.Forms.Label
        Dim Label17 As New System.Windows.Forms.Label
        Dim Label18 As New System.Windows.Forms.Label
        Dim Label19 As New System.Windows.Forms.Label
        Dim Label20 As New System.Windows.Forms.Label
        Dim Label21 As New System.Windows.Forms.Label
        Dim Label22 As New System.Windows.Forms.Label
        Dim Label23 As New System.Windows.Forms.Label
        Me.cms.SuspendLayout()
        Me.gbStats.SuspendLayout()
        Me.gbAil.SuspendLayout()
        Me.gbEquip.SuspendLayout()
        Me.gbMagic.SuspendLayout()
        Me.gbCmd.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.Location = New System.Drawing.Point(4, 40)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(116, 22)
        Label1.TabIndex = 209
        Label1.Text = "Model:"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Label46.Location = New System.Drawing.Point(4, 16)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(116, 22)
        Label46.TabIndex = 184
        Label46.Text = "Character ID:"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Label110.Location = New System.Drawing.Point(4, 64)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(116, 22)
        Label110.TabIndex = 174
        Label110.Text = "Exp Points:"
        Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Label111.Location = New System.Drawing.Point(4, 88)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(116, 22)
        Label111.TabIndex = 175
        Label111.Text = "Max HP:"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Label112.Location = New System.Drawing.Point(4, 112)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(116, 22)
        Label112.TabIndex = 176
        Label112.Text = "Max Magic Points:"
        Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Label113.Location = New System.Drawing.Point(4, 232)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(116, 22)
        Label113.TabIndex = 181
        Label113.Text = "Magic Stat:"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Label114.Location = New System.Drawing.Point(4, 136)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(116, 22)
        Label114.TabIndex = 177
        Label114.Text = "Current Magic Points"
        Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Label115.Location = New System.Drawing.Point(4, 208)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(116, 22)
        Label115.TabIndex = 180
        Label115.Text = "Stamina:"
        Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Label116.Location = New System.Drawing.Point(4, 160)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(116, 22)
        Label116.TabIndex = 178
        Label116.Text = "Speed:"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Label3.Location = New System.Drawing.Point(4, 184)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(116, 22)
        Label3.TabIndex = 179
        Label3.Text = "Str:"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Label4.Location = New System.Drawing.Point(4, 16)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(116, 22)
        Label4.TabIndex = 188
        Label4.Text = "R Hand:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Label5.Location = New System.Drawing.Point(4, 40)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(116, 22)
        Label5.TabIndex = 182
        Label5.Text = "L Hand:"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Label6.Location = New System.Drawing.Point(4, 160)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(116, 22)
        Label6.TabIndex = 187
        Label6.Text = "Relic 1:"
        Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Label7.Location = New System.Drawing.Point(4, 64)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(116, 22)
        Label7.TabIndex = 183
        Label7.Text = "Head:"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.Location = New System.Drawing.Point(4, 88)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(116, 22)
        Label17.TabIndex = 184
        Label17.Text = "Body:"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.Location = New System.Drawing.Point(4, 136)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(116, 22)
        Label18.TabIndex = 186
        Label18.Text = "Relic 1:"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Label19.Location = New System.Drawing.Point(4, 112)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(116, 22)
        Label19.TabIndex = 185
        Label19.Text = "Relic 2:"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Label20.Location = New System.Drawing.Point(4, 16)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(116, 22)
        Label20.TabIndex = 182
        Label20.Text = "Magic:"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Label21.Location = New System.Drawing.Point(4, 40)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(116, 22)
        Label21.TabIndex = 183
        Label21.Text = "None:"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Label22.Location = New System.Drawing.Point(4, 64)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(116, 22)
        Label22.TabIndex = 184
        Label22.Text = "AT Boost:"
        Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Label23.Location = New System.Drawing.Point(4, 88)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(116, 22)
        Label23.TabIndex = 185
        Label23.Text = "AT Effect:"
        Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'gbStats
        '
        Me.gbStats.Controls.Add(Me.cmbModel)
        Me.gbStats.Controls.Add(Label1)
        Me.gbStats.Controls.Add(Me.cmbID)
        Me.gbStats.Controls.Add(Me.tbName)
        Me.gbStats.Controls.Add(Me.tbMagic)
        Me.gbStats.Controls.Add(Me.tbStam)
        Me.gbStats.Controls.Add(Me.tbSpeed)
        Me.gbStats.Controls.Add(Me.tbStr)
        Me.gbStats.Controls.Add(Me.tbMaxMP)
        Me.gbStats.Controls.Add(Me.tbCurMP)
        Me.gbStats.Controls.Add(Me.tbMaxHP)
        Me.gbStats.Controls.Add(Me.tbCurHP)
        Me.gbStats.Controls.Add(Me.tbExp)
        Me.gbStats.Controls.Add(Me.tbLevel)
        Me.gbStats.Controls.Add(Label46)
        Me.gbStats.Controls.Add(Label110)
        Me.gbStats.Controls.Add(Label111)
        Me.gbStats.Controls.Add(Label112)
        Me.gbStats.Controls.Add(Label113)
        Me.gbStats.Controls.Add(Label114)
        Me.gbStats.Controls.Add(Label115)
        Me.gbStats.Controls.Add(Label116)
        Me.gbStats.Controls.Add(Label3)
        Me.gbStats.Location = New System.Drawing.Point(4, 48)
        Me.gbStats.Name = "gbStats"
        Me.gbStats.Size = New System.Drawing.Size(300, 260)
        Me.gbStats.TabIndex = 199
        Me.gbStats.TabStop = False
        Me.gbStats.Text = "Stats"
        '
        'cmbModel
        '
        Me.cmbModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbModel.FormattingEnabled = True
        Me.cmbModel.Location = New System.Drawing.Point(120, 40)
        Me.cmbModel.Name = "cmbModel"
        Me.cmbModel.Size = New System.Drawing.Size(176, 21)
        Me.cmbModel.TabIndex = 210
        '
        'cmbID
        '
        Me.cmbID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbID.FormattingEnabled = True
        Me.cmbID.Location = New System.Drawing.Point(120, 16)
        Me.cmbID.Name = "cmbID"
        Me.cmbID.Size = New System.Drawing.Size(176, 21)
        Me.cmbID.TabIndex = 208
        '
        'tbName
        '
        Me.tbName.Location = New System.Drawing.Point(120, 64)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(116, 21)
        Me.tbName.TabIndex = 195
        '
        'tbMagic
        '
        Me.tbMagic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMagic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMagic.Location = New System.Drawing.Point(120, 232)
        Me.tbMagic.Name = "tbMagic"
        Me.tbMagic.Size = New System.Drawing.Size(56, 22)
        Me.tbMagic.TabIndex = 207
        '
        'tbStam
        '
        Me.tbStam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbStam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbStam.Location = New System.Drawing.Point(120, 208)
        Me.tbStam.Name = "tbStam"
        Me.tbStam.Size = New System.Drawing.Size(56, 22)
        Me.tbStam.TabIndex = 206
        '
        'tbSpeed
        '
        Me.tbSpeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbSpeed.Location = New System.Drawing.Point(120, 184)
        Me.tbSpeed.Name = "tbSpeed"
        Me.tbSpeed.Size = New System.Drawing.Size(56, 22)
        Me.tbSpeed.TabIndex = 205
        '
        'tbStr
        '
        Me.tbStr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbStr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbStr.Location = New System.Drawing.Point(120, 160)
        Me.tbStr.Name = "tbStr"
        Me.tbStr.Size = New System.Drawing.Size(56, 22)
        Me.tbStr.TabIndex = 204
        '
        'tbMaxMP
        '
        Me.tbMaxMP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMaxMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMaxMP.Location = New System.Drawing.Point(180, 136)
        Me.tbMaxMP.Maximum = 65535
        Me.tbMaxMP.Name = "tbMaxMP"
        Me.tbMaxMP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxMP.TabIndex = 203
        '
        'tbCurMP
        '
        Me.tbCurMP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbCurMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurMP.Location = New System.Drawing.Point(120, 136)
        Me.tbCurMP.Maximum = 65535
        Me.tbCurMP.Name = "tbCurMP"
        Me.tbCurMP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurMP.TabIndex = 202
        '
        'tbMaxHP
        '
        Me.tbMaxHP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMaxHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMaxHP.Location = New System.Drawing.Point(180, 112)
        Me.tbMaxHP.Maximum = 65535
        Me.tbMaxHP.Name = "tbMaxHP"
        Me.tbMaxHP.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHP.TabIndex = 201
        '
        'tbCurHP
        '
        Me.tbCurHP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbCurHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurHP.Location = New System.Drawing.Point(120, 112)
        Me.tbCurHP.Maximum = 65535
        Me.tbCurHP.Name = "tbCurHP"
        Me.tbCurHP.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHP.TabIndex = 200
        '
        'tbExp
        '
        Me.tbExp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbExp.Location = New System.Drawing.Point(180, 88)
        Me.tbExp.Maximum = 9999999
        Me.tbExp.Name = "tbExp"
        Me.tbExp.Size = New System.Drawing.Size(116, 22)
        Me.tbExp.TabIndex = 199
        '
        'tbLevel
        '
        Me.tbLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbLevel.Location = New System.Drawing.Point(120, 88)
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.Size = New System.Drawing.Size(56, 22)
        Me.tbLevel.TabIndex = 198
        '
        'gbAil
        '
        Me.gbAil.Controls.Add(Me.clbAilments)
        Me.gbAil.Location = New System.Drawing.Point(612, 116)
        Me.gbAil.Name = "gbAil"
        Me.gbAil.Size = New System.Drawing.Size(300, 144)
        Me.gbAil.TabIndex = 195
        Me.gbAil.TabStop = False
        Me.gbAil.Text = "Ailments (Spells Cast On Spawn)"
        '
        'clbAilments
        '
        Me.clbAilments.CheckOnClick = True
        Me.clbAilments.ColumnWidth = 144
        Me.clbAilments.ContextMenuStrip = Me.cms
        Me.clbAilments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbAilments.FormattingEnabled = True
        Me.clbAilments.Location = New System.Drawing.Point(4, 16)
        Me.clbAilments.MultiColumn = True
        Me.clbAilments.Name = "clbAilments"
        Me.clbAilments.Size = New System.Drawing.Size(292, 124)
        Me.clbAilments.TabIndex = 0
        '
        'gbEquip
        '
        Me.gbEquip.Controls.Add(Me.cmbEsper)
        Me.gbEquip.Controls.Add(Me.cmbRHand)
        Me.gbEquip.Controls.Add(Me.cmbLHand)
        Me.gbEquip.Controls.Add(Me.cmbHead)
        Me.gbEquip.Controls.Add(Me.cmbBody)
        Me.gbEquip.Controls.Add(Label4)
        Me.gbEquip.Controls.Add(Me.cmbRelic1)
        Me.gbEquip.Controls.Add(Me.cmbRelic2)
        Me.gbEquip.Controls.Add(Label5)
        Me.gbEquip.Controls.Add(Label6)
        Me.gbEquip.Controls.Add(Label7)
        Me.gbEquip.Controls.Add(Label17)
        Me.gbEquip.Controls.Add(Label18)
        Me.gbEquip.Controls.Add(Label19)
        Me.gbEquip.Location = New System.Drawing.Point(4, 308)
        Me.gbEquip.Name = "gbEquip"
        Me.gbEquip.Size = New System.Drawing.Size(300, 188)
        Me.gbEquip.TabIndex = 197
        Me.gbEquip.TabStop = False
        Me.gbEquip.Text = "Equipment"
        '
        'cmbEsper
        '
        Me.cmbEsper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEsper.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbEsper.FormattingEnabled = True
        Me.cmbEsper.Location = New System.Drawing.Point(120, 16)
        Me.cmbEsper.Name = "cmbEsper"
        Me.cmbEsper.Size = New System.Drawing.Size(176, 21)
        Me.cmbEsper.TabIndex = 2
        '
        'cmbRHand
        '
        Me.cmbRHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbRHand.FormattingEnabled = True
        Me.cmbRHand.Location = New System.Drawing.Point(120, 40)
        Me.cmbRHand.Name = "cmbRHand"
        Me.cmbRHand.Size = New System.Drawing.Size(176, 21)
        Me.cmbRHand.TabIndex = 164
        '
        'cmbLHand
        '
        Me.cmbLHand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbLHand.FormattingEnabled = True
        Me.cmbLHand.Location = New System.Drawing.Point(120, 64)
        Me.cmbLHand.Name = "cmbLHand"
        Me.cmbLHand.Size = New System.Drawing.Size(176, 21)
        Me.cmbLHand.TabIndex = 165
        '
        'cmbHead
        '
        Me.cmbHead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbHead.FormattingEnabled = True
        Me.cmbHead.Location = New System.Drawing.Point(120, 88)
        Me.cmbHead.Name = "cmbHead"
        Me.cmbHead.Size = New System.Drawing.Size(176, 21)
        Me.cmbHead.TabIndex = 166
        '
        'cmbBody
        '
        Me.cmbBody.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbBody.FormattingEnabled = True
        Me.cmbBody.Location = New System.Drawing.Point(120, 112)
        Me.cmbBody.Name = "cmbBody"
        Me.cmbBody.Size = New System.Drawing.Size(176, 21)
        Me.cmbBody.TabIndex = 167
        '
        'cmbRelic1
        '
        Me.cmbRelic1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRelic1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbRelic1.FormattingEnabled = True
        Me.cmbRelic1.Location = New System.Drawing.Point(120, 136)
        Me.cmbRelic1.Name = "cmbRelic1"
        Me.cmbRelic1.Size = New System.Drawing.Size(176, 21)
        Me.cmbRelic1.TabIndex = 168
        '
        'cmbRelic2
        '
        Me.cmbRelic2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRelic2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbRelic2.FormattingEnabled = True
        Me.cmbRelic2.Location = New System.Drawing.Point(120, 160)
        Me.cmbRelic2.Name = "cmbRelic2"
        Me.cmbRelic2.Size = New System.Drawing.Size(176, 21)
        Me.cmbRelic2.TabIndex = 169
        '
        'gbMagic
        '
        Me.gbMagic.Controls.Add(Me.clbMagic)
        Me.gbMagic.Location = New System.Drawing.Point(308, 4)
        Me.gbMagic.Name = "gbMagic"
        Me.gbMagic.Size = New System.Drawing.Size(300, 460)
        Me.gbMagic.TabIndex = 196
        Me.gbMagic.TabStop = False
        Me.gbMagic.Text = "Magic"
        '
        'clbMagic
        '
        Me.clbMagic.CheckOnClick = True
        Me.clbMagic.ColumnWidth = 144
        Me.clbMagic.ContextMenuStrip = Me.cms
        Me.clbMagic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clbMagic.FormattingEnabled = True
        Me.clbMagic.Location = New System.Drawing.Point(4, 16)
        Me.clbMagic.MultiColumn = True
        Me.clbMagic.Name = "clbMagic"
        Me.clbMagic.Size = New System.Drawing.Size(292, 439)
        Me.clbMagic.TabIndex = 0
        '
        'gbCmd
        '
        Me.gbCmd.Controls.Add(Me.cmbCmd1)
        Me.gbCmd.Controls.Add(Me.cmbCmd2)
        Me.gbCmd.Controls.Add(Me.cmbCmd3)
        Me.gbCmd.Controls.Add(Me.cmbCmd4)
        Me.gbCmd.Controls.Add(Label20)
        Me.gbCmd.Controls.Add(Label21)
        Me.gbCmd.Controls.Add(Label22)
        Me.gbCmd.Controls.Add(Label23)
        Me.gbCmd.Location = New System.Drawing.Point(612, 4)
        Me.gbCmd.Name = "gbCmd"
        Me.gbCmd.Size = New System.Drawing.Size(300, 113)
        Me.gbCmd.TabIndex = 198
        Me.gbCmd.TabStop = False
        Me.gbCmd.Text = "Slot Commands"
        '
        'cmbCmd1
        '
        Me.cmbCmd1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCmd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbCmd1.FormattingEnabled = True
        Me.cmbCmd1.Location = New System.Drawing.Point(120, 16)
        Me.cmbCmd1.Name = "cmbCmd1"
        Me.cmbCmd1.Size = New System.Drawing.Size(176, 21)
        Me.cmbCmd1.TabIndex = 2
        '
        'cmbCmd2
        '
        Me.cmbCmd2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCmd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbCmd2.FormattingEnabled = True
        Me.cmbCmd2.Location = New System.Drawing.Point(120, 40)
        Me.cmbCmd2.Name = "cmbCmd2"
        Me.cmbCmd2.Size = New System.Drawing.Size(176, 21)
        Me.cmbCmd2.TabIndex = 164
        '
        'cmbCmd3
        '
        Me.cmbCmd3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCmd3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbCmd3.FormattingEnabled = True
        Me.cmbCmd3.Location = New System.Drawing.Point(120, 64)
        Me.cmbCmd3.Name = "cmbCmd3"
        Me.cmbCmd3.Size = New System.Drawing.Size(176, 21)
        Me.cmbCmd3.TabIndex = 165
        '
        'cmbCmd4
        '
        Me.cmbCmd4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCmd4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbCmd4.FormattingEnabled = True
        Me.cmbCmd4.Location = New System.Drawing.Point(120, 88)
        Me.cmbCmd4.Name = "cmbCmd4"
        Me.cmbCmd4.Size = New System.Drawing.Size(176, 21)
        Me.cmbCmd4.TabIndex = 166
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbChar)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 44)
        Me.GroupBox1.TabIndex = 200
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Character Index"
        '
        'cmbChar
        '
        Me.cmbChar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmbChar.FormattingEnabled = True
        Me.cmbChar.Location = New System.Drawing.Point(4, 16)
        Me.cmbChar.Name = "cmbChar"
        Me.cmbChar.Size = New System.Drawing.Size(292, 21)
        Me.cmbChar.TabIndex = 209
        '
        'GBA_FF6_Character
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbStats)
        Me.Controls.Add(Me.gbAil)
        Me.Controls.Add(Me.gbEquip)
        Me.Controls.Add(Me.gbMagic)
        Me.Controls.Add(Me.gbCmd)
        Me.Font = New System.Drawing.Font("Lucida Console", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF6_Character"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GBA_FF6_Character"
        Me.cms.ResumeLayout(False)
        Me.gbStats.ResumeLayout(False)
        Me.gbStats.PerformLayout()
        Me.gbAil.ResumeLayout(False)
        Me.gbEquip.ResumeLayout(False)
        Me.gbMagic.ResumeLayout(False)
        Me.gbCmd.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDeselectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbStats As System.Windows.Forms.GroupBox
    Friend WithEvents cmbModel As System.Windows.Forms.ComboBox
    Friend WithEvents cmbID As System.Windows.Forms.ComboBox
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents tbMagic As Pandora.NumericUpDown
    Friend WithEvents tbStam As Pandora.NumericUpDown
    Friend WithEvents tbSpeed As Pandora.NumericUpDown
    Friend WithEvents tbStr As Pandora.NumericUpDown
    Friend WithEvents tbMaxMP As Pandora.NumericUpDown
    Friend WithEvents tbCurMP As Pandora.NumericUpDown
    Friend WithEvents tbMaxHP As Pandora.NumericUpDown
    Friend WithEvents tbCurHP As Pandora.NumericUpDown
    Friend WithEvents tbExp As Pandora.NumericUpDown
    Friend WithEvents tbLevel As Pandora.NumericUpDown
    Friend WithEvents gbAil As System.Windows.Forms.GroupBox
    Friend WithEvents clbAilments As System.Windows.Forms.CheckedListBox
    Friend WithEvents gbEquip As System.Windows.Forms.GroupBox
    Friend WithEvents cmbEsper As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRHand As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLHand As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHead As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBody As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRelic1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRelic2 As System.Windows.Forms.ComboBox
    Friend WithEvents gbMagic As System.Windows.Forms.GroupBox
    Friend WithEvents clbMagic As System.Windows.Forms.CheckedListBox
    Friend WithEvents gbCmd As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCmd1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCmd2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCmd3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCmd4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbChar As System.Windows.Forms.ComboBox
End Class
End Namespace
