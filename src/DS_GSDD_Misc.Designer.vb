Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DS_GSDD_Misc
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbPsySecs = New Pandora.NumericUpDown()
        Me.tbPsyMins = New Pandora.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbPsyHours = New Pandora.NumericUpDown()
        Me.tbSecs = New Pandora.NumericUpDown()
        Me.tbMins = New Pandora.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbHours = New Pandora.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbCoins = New Pandora.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnNoEncRead = New System.Windows.Forms.Button()
        Me.btnNoEncFull = New System.Windows.Forms.Button()
        Me.btnEncRead = New System.Windows.Forms.Button()
        Me.btnEncFull = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tbPsySecs)
        Me.GroupBox1.Controls.Add(Me.tbPsyMins)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tbPsyHours)
        Me.GroupBox1.Controls.Add(Me.tbSecs)
        Me.GroupBox1.Controls.Add(Me.tbMins)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbHours)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.tbCoins)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 96)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Statistiche"
        '
        'tbPsySecs
        '
        Me.tbPsySecs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbPsySecs.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbPsySecs.Location = New System.Drawing.Point(240, 68)
        Me.tbPsySecs.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.tbPsySecs.Name = "tbPsySecs"
        Me.tbPsySecs.Size = New System.Drawing.Size(56, 22)
        Me.tbPsySecs.TabIndex = 35
        '
        'tbPsyMins
        '
        Me.tbPsyMins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbPsyMins.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbPsyMins.Location = New System.Drawing.Point(180, 68)
        Me.tbPsyMins.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.tbPsyMins.Name = "tbPsyMins"
        Me.tbPsyMins.Size = New System.Drawing.Size(56, 22)
        Me.tbPsyMins.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 22)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "Tempo di gioco del Sacrario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbPsyHours
        '
        Me.tbPsyHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbPsyHours.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbPsyHours.Location = New System.Drawing.Point(120, 68)
        Me.tbPsyHours.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.tbPsyHours.Name = "tbPsyHours"
        Me.tbPsyHours.Size = New System.Drawing.Size(56, 22)
        Me.tbPsyHours.TabIndex = 32
        '
        'tbSecs
        '
        Me.tbSecs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSecs.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbSecs.Location = New System.Drawing.Point(240, 44)
        Me.tbSecs.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.tbSecs.Name = "tbSecs"
        Me.tbSecs.Size = New System.Drawing.Size(56, 22)
        Me.tbSecs.TabIndex = 31
        '
        'tbMins
        '
        Me.tbMins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbMins.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbMins.Location = New System.Drawing.Point(180, 44)
        Me.tbMins.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.tbMins.Name = "tbMins"
        Me.tbMins.Size = New System.Drawing.Size(56, 22)
        Me.tbMins.TabIndex = 30
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 22)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Tempo di gioco"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbHours
        '
        Me.tbHours.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbHours.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbHours.Location = New System.Drawing.Point(120, 44)
        Me.tbHours.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.tbHours.Name = "tbHours"
        Me.tbHours.Size = New System.Drawing.Size(56, 22)
        Me.tbHours.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(4, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 22)
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Soldi"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCoins
        '
        Me.tbCoins.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbCoins.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Me.tbCoins.Location = New System.Drawing.Point(120, 20)
        Me.tbCoins.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.tbCoins.Name = "tbCoins"
        Me.tbCoins.Size = New System.Drawing.Size(116, 22)
        Me.tbCoins.TabIndex = 26
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.btnNoEncRead)
        Me.GroupBox2.Controls.Add(Me.btnNoEncFull)
        Me.GroupBox2.Controls.Add(Me.btnEncRead)
        Me.GroupBox2.Controls.Add(Me.btnEncFull)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 104)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 96)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Enciclopedia"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(4, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(288, 24)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Nota: questi controlli dipendono dall'associazione del database"
        '
        'btnNoEncRead
        '
        Me.btnNoEncRead.Location = New System.Drawing.Point(152, 44)
        Me.btnNoEncRead.Name = "btnNoEncRead"
        Me.btnNoEncRead.Size = New System.Drawing.Size(144, 22)
        Me.btnNoEncRead.TabIndex = 32
        Me.btnNoEncRead.Text = "Segno tutto"
        Me.btnNoEncRead.UseVisualStyleBackColor = True
        '
        'btnNoEncFull
        '
        Me.btnNoEncFull.Location = New System.Drawing.Point(4, 44)
        Me.btnNoEncFull.Name = "btnNoEncFull"
        Me.btnNoEncFull.Size = New System.Drawing.Size(144, 22)
        Me.btnNoEncFull.TabIndex = 31
        Me.btnNoEncFull.Text = "Possiedo tutto"
        Me.btnNoEncFull.UseVisualStyleBackColor = True
        '
        'btnEncRead
        '
        Me.btnEncRead.Location = New System.Drawing.Point(152, 20)
        Me.btnEncRead.Name = "btnEncRead"
        Me.btnEncRead.Size = New System.Drawing.Size(144, 22)
        Me.btnEncRead.TabIndex = 30
        Me.btnEncRead.Text = "Non segno tutto"
        Me.btnEncRead.UseVisualStyleBackColor = True
        '
        'btnEncFull
        '
        Me.btnEncFull.Location = New System.Drawing.Point(4, 20)
        Me.btnEncFull.Name = "btnEncFull"
        Me.btnEncFull.Size = New System.Drawing.Size(144, 22)
        Me.btnEncFull.TabIndex = 29
        Me.btnEncFull.Text = "Ho visto tutto"
        Me.btnEncFull.UseVisualStyleBackColor = True
        '
        'DS_GSDD_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 547)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DS_GSDD_Misc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pelnorix DS™"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbCoins As Pandora.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tbPsySecs As Pandora.NumericUpDown
    Friend WithEvents tbPsyMins As Pandora.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbPsyHours As Pandora.NumericUpDown
    Friend WithEvents tbSecs As Pandora.NumericUpDown
    Friend WithEvents tbMins As Pandora.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbHours As Pandora.NumericUpDown
    Friend WithEvents btnNoEncRead As System.Windows.Forms.Button
    Friend WithEvents btnNoEncFull As System.Windows.Forms.Button
    Friend WithEvents btnEncRead As System.Windows.Forms.Button
    Friend WithEvents btnEncFull As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
End Namespace
