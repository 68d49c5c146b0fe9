Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_LZ3_Inventory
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
        Dim GroupBox6 As System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbBombLimit = New System.Windows.Forms.ComboBox
        Me.cmbArrowLimit = New System.Windows.Forms.ComboBox
        Me.tbArrows = New Pandora.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.cbHammer = New System.Windows.Forms.CheckBox
        Me.tbBombs = New Pandora.NumericUpDown
        Me.cbHookshot = New System.Windows.Forms.CheckBox
        Me.cmbBottle4 = New System.Windows.Forms.ComboBox
        Me.cbBook = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cbLantern = New System.Windows.Forms.CheckBox
        Me.cmbMirror = New System.Windows.Forms.ComboBox
        Me.cbCape = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.cbNet = New System.Windows.Forms.CheckBox
        Me.cmbBottle2 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.cbByrna = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbFlute = New System.Windows.Forms.ComboBox
        Me.cbSomaria = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbBottle3 = New System.Windows.Forms.ComboBox
        Me.cbShovel = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.cmbBottle1 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbFireRod = New System.Windows.Forms.CheckBox
        Me.cbIceRod = New System.Windows.Forms.CheckBox
        Me.cmbPowder = New System.Windows.Forms.ComboBox
        Me.cbBombos = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cbQuake = New System.Windows.Forms.CheckBox
        Me.cmbBoomerang = New System.Windows.Forms.ComboBox
        Me.cbEther = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbBow = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.clbCompass = New System.Windows.Forms.CheckedListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.clbMap = New System.Windows.Forms.CheckedListBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.clbBigKey = New System.Windows.Forms.CheckedListBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cbMoonPearl = New System.Windows.Forms.CheckBox
        Me.cbZora = New System.Windows.Forms.CheckBox
        Me.cbPegasus = New System.Windows.Forms.CheckBox
        Me.cmbLift = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.clbAbilities = New System.Windows.Forms.CheckedListBox
        Me.tbRupees = New Pandora.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.tbKeys = New Pandora.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.tbMaxHearts = New Pandora.NumericUpDown
        Me.tbCurHearts = New Pandora.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.tbMagic = New Pandora.NumericUpDown
        Me.cmbMagicMod = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbTunic = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbShield = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbSword = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbBombLimit)
        Me.GroupBox1.Controls.Add(Me.cmbArrowLimit)
        Me.GroupBox1.Controls.Add(Me.tbArrows)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cbHammer)
        Me.GroupBox1.Controls.Add(Me.tbBombs)
        Me.GroupBox1.Controls.Add(Me.cbHookshot)
        Me.GroupBox1.Controls.Add(Me.cmbBottle4)
        Me.GroupBox1.Controls.Add(Me.cbBook)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.cbLantern)
        Me.GroupBox1.Controls.Add(Me.cmbMirror)
        Me.GroupBox1.Controls.Add(Me.cbCape)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.cbNet)
        Me.GroupBox1.Controls.Add(Me.cmbBottle2)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.cbByrna)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.cmbFlute)
        Me.GroupBox1.Controls.Add(Me.cbSomaria)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cmbBottle3)
        Me.GroupBox1.Controls.Add(Me.cbShovel)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.cmbBottle1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cbFireRod)
        Me.GroupBox1.Controls.Add(Me.cbIceRod)
        Me.GroupBox1.Controls.Add(Me.cmbPowder)
        Me.GroupBox1.Controls.Add(Me.cbBombos)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.cbQuake)
        Me.GroupBox1.Controls.Add(Me.cmbBoomerang)
        Me.GroupBox1.Controls.Add(Me.cbEther)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbBow)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(604, 240)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Items"
        '
        'cmbBombLimit
        '
        Me.cmbBombLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBombLimit.FormattingEnabled = True
        Me.cmbBombLimit.Location = New System.Drawing.Point(456, 44)
        Me.cmbBombLimit.Name = "cmbBombLimit"
        Me.cmbBombLimit.Size = New System.Drawing.Size(144, 21)
        Me.cmbBombLimit.TabIndex = 65
        '
        'cmbArrowLimit
        '
        Me.cmbArrowLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbArrowLimit.FormattingEnabled = True
        Me.cmbArrowLimit.Location = New System.Drawing.Point(456, 20)
        Me.cmbArrowLimit.Name = "cmbArrowLimit"
        Me.cmbArrowLimit.Size = New System.Drawing.Size(144, 21)
        Me.cmbArrowLimit.TabIndex = 64
        '
        'tbArrows
        '
        Me.tbArrows.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbArrows.Location = New System.Drawing.Point(396, 20)
        Me.tbArrows.Name = "tbArrows"
        Me.tbArrows.Size = New System.Drawing.Size(56, 22)
        Me.tbArrows.TabIndex = 62
        Me.tbArrows.Tag = 0
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(308, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 22)
        Me.Label11.TabIndex = 63
        Me.Label11.Text = "Arrows"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbHammer
        '
        Me.cbHammer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbHammer.Location = New System.Drawing.Point(456, 212)
        Me.cbHammer.Name = "cbHammer"
        Me.cbHammer.Size = New System.Drawing.Size(144, 22)
        Me.cbHammer.TabIndex = 55
        Me.cbHammer.Text = "Hammer"
        Me.cbHammer.UseVisualStyleBackColor = True
        '
        'tbBombs
        '
        Me.tbBombs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbBombs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbBombs.Location = New System.Drawing.Point(396, 44)
        Me.tbBombs.Name = "tbBombs"
        Me.tbBombs.Size = New System.Drawing.Size(56, 22)
        Me.tbBombs.TabIndex = 5
        Me.tbBombs.Tag = 0
        '
        'cbHookshot
        '
        Me.cbHookshot.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbHookshot.Location = New System.Drawing.Point(456, 164)
        Me.cbHookshot.Name = "cbHookshot"
        Me.cbHookshot.Size = New System.Drawing.Size(144, 22)
        Me.cbHookshot.TabIndex = 5
        Me.cbHookshot.Text = "Hookshot"
        Me.cbHookshot.UseVisualStyleBackColor = True
        '
        'cmbBottle4
        '
        Me.cmbBottle4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBottle4.FormattingEnabled = True
        Me.cmbBottle4.Location = New System.Drawing.Point(120, 92)
        Me.cmbBottle4.Name = "cmbBottle4"
        Me.cmbBottle4.Size = New System.Drawing.Size(176, 21)
        Me.cmbBottle4.TabIndex = 48
        '
        'cbBook
        '
        Me.cbBook.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbBook.Location = New System.Drawing.Point(308, 212)
        Me.cbBook.Name = "cbBook"
        Me.cbBook.Size = New System.Drawing.Size(144, 22)
        Me.cbBook.TabIndex = 57
        Me.cbBook.Text = "Book of Secrets"
        Me.cbBook.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(4, 92)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(116, 22)
        Me.Label27.TabIndex = 47
        Me.Label27.Text = "Bottle 4"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbLantern
        '
        Me.cbLantern.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbLantern.Location = New System.Drawing.Point(456, 188)
        Me.cbLantern.Name = "cbLantern"
        Me.cbLantern.Size = New System.Drawing.Size(144, 22)
        Me.cbLantern.TabIndex = 54
        Me.cbLantern.Text = "Lantern"
        Me.cbLantern.UseVisualStyleBackColor = True
        '
        'cmbMirror
        '
        Me.cmbMirror.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMirror.FormattingEnabled = True
        Me.cmbMirror.Location = New System.Drawing.Point(120, 188)
        Me.cmbMirror.Name = "cmbMirror"
        Me.cmbMirror.Size = New System.Drawing.Size(176, 21)
        Me.cmbMirror.TabIndex = 45
        '
        'cbCape
        '
        Me.cbCape.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbCape.Location = New System.Drawing.Point(456, 140)
        Me.cbCape.Name = "cbCape"
        Me.cbCape.Size = New System.Drawing.Size(144, 22)
        Me.cbCape.TabIndex = 61
        Me.cbCape.Text = "Cape"
        Me.cbCape.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(4, 188)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(116, 22)
        Me.Label28.TabIndex = 46
        Me.Label28.Text = "Mirror"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbNet
        '
        Me.cbNet.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbNet.Location = New System.Drawing.Point(308, 188)
        Me.cbNet.Name = "cbNet"
        Me.cbNet.Size = New System.Drawing.Size(144, 22)
        Me.cbNet.TabIndex = 56
        Me.cbNet.Text = "Bug Catching Net"
        Me.cbNet.UseVisualStyleBackColor = True
        '
        'cmbBottle2
        '
        Me.cmbBottle2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBottle2.FormattingEnabled = True
        Me.cmbBottle2.Location = New System.Drawing.Point(120, 44)
        Me.cmbBottle2.Name = "cmbBottle2"
        Me.cmbBottle2.Size = New System.Drawing.Size(176, 21)
        Me.cmbBottle2.TabIndex = 36
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(4, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(116, 22)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "Bottle 2"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbByrna
        '
        Me.cbByrna.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbByrna.Location = New System.Drawing.Point(456, 116)
        Me.cbByrna.Name = "cbByrna"
        Me.cbByrna.Size = New System.Drawing.Size(144, 22)
        Me.cbByrna.TabIndex = 60
        Me.cbByrna.Text = "Byrna"
        Me.cbByrna.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Location = New System.Drawing.Point(300, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(2, 216)
        Me.Label17.TabIndex = 32
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbFlute
        '
        Me.cmbFlute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFlute.FormattingEnabled = True
        Me.cmbFlute.Location = New System.Drawing.Point(120, 164)
        Me.cmbFlute.Name = "cmbFlute"
        Me.cmbFlute.Size = New System.Drawing.Size(176, 21)
        Me.cmbFlute.TabIndex = 28
        '
        'cbSomaria
        '
        Me.cbSomaria.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbSomaria.Location = New System.Drawing.Point(456, 92)
        Me.cbSomaria.Name = "cbSomaria"
        Me.cbSomaria.Size = New System.Drawing.Size(144, 22)
        Me.cbSomaria.TabIndex = 59
        Me.cbSomaria.Text = "Somaria"
        Me.cbSomaria.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(4, 164)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(116, 22)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Flute"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbBottle3
        '
        Me.cmbBottle3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBottle3.FormattingEnabled = True
        Me.cmbBottle3.Location = New System.Drawing.Point(120, 68)
        Me.cmbBottle3.Name = "cmbBottle3"
        Me.cmbBottle3.Size = New System.Drawing.Size(176, 21)
        Me.cmbBottle3.TabIndex = 23
        '
        'cbShovel
        '
        Me.cbShovel.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbShovel.Location = New System.Drawing.Point(456, 68)
        Me.cbShovel.Name = "cbShovel"
        Me.cbShovel.Size = New System.Drawing.Size(144, 22)
        Me.cbShovel.TabIndex = 58
        Me.cbShovel.Text = "Shovel"
        Me.cbShovel.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(4, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 22)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Bottle 3"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbBottle1
        '
        Me.cmbBottle1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBottle1.FormattingEnabled = True
        Me.cmbBottle1.Location = New System.Drawing.Point(120, 20)
        Me.cmbBottle1.Name = "cmbBottle1"
        Me.cmbBottle1.Size = New System.Drawing.Size(176, 21)
        Me.cmbBottle1.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(4, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 22)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Bottle 1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbFireRod
        '
        Me.cbFireRod.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbFireRod.Location = New System.Drawing.Point(308, 68)
        Me.cbFireRod.Name = "cbFireRod"
        Me.cbFireRod.Size = New System.Drawing.Size(144, 22)
        Me.cbFireRod.TabIndex = 49
        Me.cbFireRod.Text = "Fire Rod"
        Me.cbFireRod.UseVisualStyleBackColor = True
        '
        'cbIceRod
        '
        Me.cbIceRod.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbIceRod.Location = New System.Drawing.Point(308, 92)
        Me.cbIceRod.Name = "cbIceRod"
        Me.cbIceRod.Size = New System.Drawing.Size(144, 22)
        Me.cbIceRod.TabIndex = 50
        Me.cbIceRod.Text = "Ice Rod"
        Me.cbIceRod.UseVisualStyleBackColor = True
        '
        'cmbPowder
        '
        Me.cmbPowder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPowder.FormattingEnabled = True
        Me.cmbPowder.Location = New System.Drawing.Point(120, 212)
        Me.cmbPowder.Name = "cmbPowder"
        Me.cmbPowder.Size = New System.Drawing.Size(176, 21)
        Me.cmbPowder.TabIndex = 8
        '
        'cbBombos
        '
        Me.cbBombos.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbBombos.Location = New System.Drawing.Point(308, 116)
        Me.cbBombos.Name = "cbBombos"
        Me.cbBombos.Size = New System.Drawing.Size(144, 22)
        Me.cbBombos.TabIndex = 51
        Me.cbBombos.Text = "Bombos"
        Me.cbBombos.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 22)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Powder"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbQuake
        '
        Me.cbQuake.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbQuake.Location = New System.Drawing.Point(308, 164)
        Me.cbQuake.Name = "cbQuake"
        Me.cbQuake.Size = New System.Drawing.Size(144, 22)
        Me.cbQuake.TabIndex = 53
        Me.cbQuake.Text = "Quake"
        Me.cbQuake.UseVisualStyleBackColor = True
        '
        'cmbBoomerang
        '
        Me.cmbBoomerang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBoomerang.FormattingEnabled = True
        Me.cmbBoomerang.Location = New System.Drawing.Point(120, 116)
        Me.cmbBoomerang.Name = "cmbBoomerang"
        Me.cmbBoomerang.Size = New System.Drawing.Size(176, 21)
        Me.cmbBoomerang.TabIndex = 3
        '
        'cbEther
        '
        Me.cbEther.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbEther.Location = New System.Drawing.Point(308, 140)
        Me.cbEther.Name = "cbEther"
        Me.cbEther.Size = New System.Drawing.Size(144, 22)
        Me.cbEther.TabIndex = 52
        Me.cbEther.Text = "Ether"
        Me.cbEther.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(308, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 22)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Bombs"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 22)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Boomerang"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbBow
        '
        Me.cmbBow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBow.FormattingEnabled = True
        Me.cmbBow.Location = New System.Drawing.Point(120, 140)
        Me.cmbBow.Name = "cmbBow"
        Me.cmbBow.Size = New System.Drawing.Size(176, 21)
        Me.cmbBow.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Bow"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.clbCompass)
        Me.GroupBox2.Location = New System.Drawing.Point(612, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 148)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Compass"
        '
        'clbCompass
        '
        Me.clbCompass.ColumnWidth = 144
        Me.clbCompass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbCompass.FormattingEnabled = True
        Me.clbCompass.Location = New System.Drawing.Point(4, 16)
        Me.clbCompass.MultiColumn = True
        Me.clbCompass.Name = "clbCompass"
        Me.clbCompass.Size = New System.Drawing.Size(292, 124)
        Me.clbCompass.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.clbMap)
        Me.GroupBox3.Location = New System.Drawing.Point(612, 152)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 148)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dungeon Maps"
        '
        'clbMap
        '
        Me.clbMap.ColumnWidth = 144
        Me.clbMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbMap.FormattingEnabled = True
        Me.clbMap.Location = New System.Drawing.Point(4, 16)
        Me.clbMap.MultiColumn = True
        Me.clbMap.Name = "clbMap"
        Me.clbMap.Size = New System.Drawing.Size(292, 124)
        Me.clbMap.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.clbBigKey)
        Me.GroupBox4.Location = New System.Drawing.Point(612, 300)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 148)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Big Keys"
        '
        'clbBigKey
        '
        Me.clbBigKey.ColumnWidth = 144
        Me.clbBigKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbBigKey.FormattingEnabled = True
        Me.clbBigKey.Location = New System.Drawing.Point(4, 16)
        Me.clbBigKey.MultiColumn = True
        Me.clbBigKey.Name = "clbBigKey"
        Me.clbBigKey.Size = New System.Drawing.Size(292, 124)
        Me.clbBigKey.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cbMoonPearl)
        Me.GroupBox5.Controls.Add(Me.cbZora)
        Me.GroupBox5.Controls.Add(Me.cbPegasus)
        Me.GroupBox5.Controls.Add(Me.cmbLift)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.clbAbilities)
        Me.GroupBox5.Location = New System.Drawing.Point(4, 244)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(300, 160)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Abilities"
        '
        'cbMoonPearl
        '
        Me.cbMoonPearl.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbMoonPearl.Location = New System.Drawing.Point(4, 132)
        Me.cbMoonPearl.Name = "cbMoonPearl"
        Me.cbMoonPearl.Size = New System.Drawing.Size(144, 22)
        Me.cbMoonPearl.TabIndex = 53
        Me.cbMoonPearl.Text = "Moon Pearl"
        Me.cbMoonPearl.UseVisualStyleBackColor = True
        '
        'cbZora
        '
        Me.cbZora.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbZora.Location = New System.Drawing.Point(152, 108)
        Me.cbZora.Name = "cbZora"
        Me.cbZora.Size = New System.Drawing.Size(144, 22)
        Me.cbZora.TabIndex = 52
        Me.cbZora.Text = "Zora's Flippers"
        Me.cbZora.UseVisualStyleBackColor = True
        '
        'cbPegasus
        '
        Me.cbPegasus.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbPegasus.Location = New System.Drawing.Point(4, 108)
        Me.cbPegasus.Name = "cbPegasus"
        Me.cbPegasus.Size = New System.Drawing.Size(144, 22)
        Me.cbPegasus.TabIndex = 51
        Me.cbPegasus.Text = "Pegasus Boots"
        Me.cbPegasus.UseVisualStyleBackColor = True
        '
        'cmbLift
        '
        Me.cmbLift.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLift.FormattingEnabled = True
        Me.cmbLift.Location = New System.Drawing.Point(152, 84)
        Me.cmbLift.Name = "cmbLift"
        Me.cmbLift.Size = New System.Drawing.Size(144, 21)
        Me.cmbLift.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 22)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Power Glove Level"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'clbAbilities
        '
        Me.clbAbilities.ColumnWidth = 144
        Me.clbAbilities.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.clbAbilities.FormattingEnabled = True
        Me.clbAbilities.Location = New System.Drawing.Point(4, 16)
        Me.clbAbilities.MultiColumn = True
        Me.clbAbilities.Name = "clbAbilities"
        Me.clbAbilities.Size = New System.Drawing.Size(292, 64)
        Me.clbAbilities.TabIndex = 3
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Me.tbRupees)
        GroupBox6.Controls.Add(Me.Label16)
        GroupBox6.Controls.Add(Me.tbKeys)
        GroupBox6.Controls.Add(Me.Label15)
        GroupBox6.Controls.Add(Me.tbMaxHearts)
        GroupBox6.Controls.Add(Me.tbCurHearts)
        GroupBox6.Controls.Add(Me.Label14)
        GroupBox6.Controls.Add(Me.tbMagic)
        GroupBox6.Controls.Add(Me.cmbMagicMod)
        GroupBox6.Controls.Add(Me.Label12)
        GroupBox6.Controls.Add(Me.cmbTunic)
        GroupBox6.Controls.Add(Me.Label9)
        GroupBox6.Controls.Add(Me.cmbShield)
        GroupBox6.Controls.Add(Me.Label6)
        GroupBox6.Controls.Add(Me.cmbSword)
        GroupBox6.Controls.Add(Me.Label5)
        GroupBox6.Location = New System.Drawing.Point(308, 244)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(300, 188)
        GroupBox6.TabIndex = 6
        GroupBox6.TabStop = False
        GroupBox6.Text = "Status"
        '
        'tbRupees
        '
        Me.tbRupees.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbRupees.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbRupees.Location = New System.Drawing.Point(120, 160)
        Me.tbRupees.Maximum = 999
        Me.tbRupees.Name = "tbRupees"
        Me.tbRupees.Size = New System.Drawing.Size(56, 22)
        Me.tbRupees.TabIndex = 25
        Me.tbRupees.Tag = 0
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(4, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(116, 22)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Rupees"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbKeys
        '
        Me.tbKeys.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbKeys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbKeys.Location = New System.Drawing.Point(120, 136)
        Me.tbKeys.Name = "tbKeys"
        Me.tbKeys.Size = New System.Drawing.Size(56, 22)
        Me.tbKeys.TabIndex = 23
        Me.tbKeys.Tag = "0"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(4, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(116, 22)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Keys"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMaxHearts
        '
        Me.tbMaxHearts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMaxHearts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMaxHearts.Interval = 8
        Me.tbMaxHearts.Location = New System.Drawing.Point(180, 112)
        Me.tbMaxHearts.Maximum = 160
        Me.tbMaxHearts.Name = "tbMaxHearts"
        Me.tbMaxHearts.Size = New System.Drawing.Size(56, 22)
        Me.tbMaxHearts.TabIndex = 21
        Me.tbMaxHearts.Tag = 0
        '
        'tbCurHearts
        '
        Me.tbCurHearts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbCurHearts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbCurHearts.Interval = 2
        Me.tbCurHearts.Location = New System.Drawing.Point(120, 112)
        Me.tbCurHearts.Maximum = 160
        Me.tbCurHearts.Name = "tbCurHearts"
        Me.tbCurHearts.Size = New System.Drawing.Size(56, 22)
        Me.tbCurHearts.TabIndex = 20
        Me.tbCurHearts.Tag = 0
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(4, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(116, 22)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Current Hearts"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbMagic
        '
        Me.tbMagic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMagic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!)
        Me.tbMagic.Location = New System.Drawing.Point(60, 16)
        Me.tbMagic.Maximum = 128
        Me.tbMagic.Name = "tbMagic"
        Me.tbMagic.Size = New System.Drawing.Size(56, 22)
        Me.tbMagic.TabIndex = 18
        Me.tbMagic.Tag = 0
        '
        'cmbMagicMod
        '
        Me.cmbMagicMod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMagicMod.FormattingEnabled = True
        Me.cmbMagicMod.Location = New System.Drawing.Point(120, 16)
        Me.cmbMagicMod.Name = "cmbMagicMod"
        Me.cmbMagicMod.Size = New System.Drawing.Size(176, 21)
        Me.cmbMagicMod.TabIndex = 16
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(4, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 22)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Magic"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTunic
        '
        Me.cmbTunic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTunic.FormattingEnabled = True
        Me.cmbTunic.Location = New System.Drawing.Point(120, 88)
        Me.cmbTunic.Name = "cmbTunic"
        Me.cmbTunic.Size = New System.Drawing.Size(176, 21)
        Me.cmbTunic.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(4, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 22)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Tunic"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbShield
        '
        Me.cmbShield.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShield.FormattingEnabled = True
        Me.cmbShield.Location = New System.Drawing.Point(120, 64)
        Me.cmbShield.Name = "cmbShield"
        Me.cmbShield.Size = New System.Drawing.Size(176, 21)
        Me.cmbShield.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(116, 22)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Shield"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSword
        '
        Me.cmbSword.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSword.FormattingEnabled = True
        Me.cmbSword.Location = New System.Drawing.Point(120, 40)
        Me.cmbSword.Name = "cmbSword"
        Me.cmbSword.Size = New System.Drawing.Size(176, 21)
        Me.cmbSword.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 22)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Sword"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBA_LZ3_Inventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 529)
        Me.Controls.Add(GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_LZ3_Inventory"
        Me.Text = "TLoZ:  A Link to the Past"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbCape As System.Windows.Forms.CheckBox
    Friend WithEvents cbByrna As System.Windows.Forms.CheckBox
    Friend WithEvents cbSomaria As System.Windows.Forms.CheckBox
    Friend WithEvents cbShovel As System.Windows.Forms.CheckBox
    Friend WithEvents cbBook As System.Windows.Forms.CheckBox
    Friend WithEvents cbNet As System.Windows.Forms.CheckBox
    Friend WithEvents cbHammer As System.Windows.Forms.CheckBox
    Friend WithEvents cbLantern As System.Windows.Forms.CheckBox
    Friend WithEvents cbQuake As System.Windows.Forms.CheckBox
    Friend WithEvents cbEther As System.Windows.Forms.CheckBox
    Friend WithEvents cbBombos As System.Windows.Forms.CheckBox
    Friend WithEvents cbIceRod As System.Windows.Forms.CheckBox
    Friend WithEvents cbFireRod As System.Windows.Forms.CheckBox
    Friend WithEvents tbBombs As Pandora.NumericUpDown
    Friend WithEvents cbHookshot As System.Windows.Forms.CheckBox
    Friend WithEvents cmbBottle4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbMirror As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cmbBottle2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbFlute As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbBottle3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cmbBottle1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbPowder As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbBoomerang As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbBow As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents clbCompass As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents clbMap As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents clbBigKey As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cbMoonPearl As System.Windows.Forms.CheckBox
    Friend WithEvents cbZora As System.Windows.Forms.CheckBox
    Friend WithEvents cbPegasus As System.Windows.Forms.CheckBox
    Friend WithEvents cmbLift As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents clbAbilities As System.Windows.Forms.CheckedListBox
    Friend WithEvents tbArrows As Pandora.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbTunic As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbShield As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbSword As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbBombLimit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbArrowLimit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMagicMod As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbMagic As Pandora.NumericUpDown
    Friend WithEvents tbMaxHearts As Pandora.NumericUpDown
    Friend WithEvents tbCurHearts As Pandora.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbKeys As Pandora.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbRupees As Pandora.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label


End Class
End Namespace
