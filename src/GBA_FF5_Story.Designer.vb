Namespace Pelnorix
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GBA_FF5_Story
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvStory = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Dim GroupBox46 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        GroupBox46.SuspendLayout()
        CType(Me.dgvStory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox46
        '
        GroupBox46.Controls.Add(Me.dgvStory)
        GroupBox46.Location = New System.Drawing.Point(4, 4)
        GroupBox46.Name = "GroupBox46"
        GroupBox46.Size = New System.Drawing.Size(604, 508)
        GroupBox46.TabIndex = 3
        GroupBox46.TabStop = False
        GroupBox46.Text = "Story"
        '
        'dgvStory
        '
        Me.dgvStory.AllowUserToAddRows = False
        Me.dgvStory.AllowUserToDeleteRows = False
        Me.dgvStory.AllowUserToResizeColumns = False
        Me.dgvStory.AllowUserToResizeRows = False
        Me.dgvStory.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvStory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvStory.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvStory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column1, Me.Column3})
        Me.dgvStory.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvStory.Location = New System.Drawing.Point(4, 16)
        Me.dgvStory.MultiSelect = False
        Me.dgvStory.Name = "dgvStory"
        Me.dgvStory.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvStory.RowHeadersVisible = False
        Me.dgvStory.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Veranda", 8.25!)
        Me.dgvStory.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvStory.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Veranda", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvStory.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvStory.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvStory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStory.ShowCellErrors = False
        Me.dgvStory.ShowCellToolTips = False
        Me.dgvStory.ShowEditingIcon = False
        Me.dgvStory.ShowRowErrors = False
        Me.dgvStory.Size = New System.Drawing.Size(596, 486)
        Me.dgvStory.TabIndex = 106
        Me.dgvStory.TabStop = False
        '
        'Column2
        '
        Me.Column2.FillWeight = 25.0!
        Me.Column2.HeaderText = String.Empty
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Width = 25
        '
        'Column1
        '
        Me.Column1.FillWeight = 300.0!
        Me.Column1.HeaderText = "Story"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 300
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column3.FillWeight = 1.0!
        Me.Column3.HeaderText = "Locations"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GBA_FF5_Story
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(916, 521)
        Me.Controls.Add(GroupBox46)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "GBA_FF5_Story"
        Me.Text = "Final Fantasy V - Story"
        GroupBox46.ResumeLayout(False)
        CType(Me.dgvStory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvStory As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
