Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NDS_ChronoTrigger_Misc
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbSilverPoints = New Pandora.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbGil = New Pandora.NumericUpDown()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tbSilverPoints)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbGil)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Miscellaneous Values"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(4, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 22)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Silver Points:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbSilverPoints
        '
        Me.tbSilverPoints.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbSilverPoints.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
        Me.tbSilverPoints.Location = New System.Drawing.Point(120, 44)
        Me.tbSilverPoints.Maximum = 9999999
        Me.tbSilverPoints.Name = "tbSilverPoints"
        Me.tbSilverPoints.Size = New System.Drawing.Size(108, 22)
        Me.tbSilverPoints.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 22)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Gil:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbGil
        '
        Me.tbGil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.tbGil.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.5!)
        Me.tbGil.Location = New System.Drawing.Point(120, 20)
        Me.tbGil.Maximum = 9999999
        Me.tbGil.Name = "tbGil"
        Me.tbGil.Size = New System.Drawing.Size(108, 22)
        Me.tbGil.TabIndex = 6
        '
        'NDS_ChronoTrigger_Misc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "NDS_ChronoTrigger_Misc"
        Me.Text = "NDS_ChronoTrigger_Misc"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbSilverPoints As Pandora.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbGil As Pandora.NumericUpDown
End Class
End Namespace
