' Edits game save values through a form: gil, step count, play time, a bitfield of unlockable
' locales and fifteen key term slots. GetVBA reads each value from a fixed offset into a control,
' and SetVBA writes the controls back to the same offsets. Init runs on load and must come first,
' since it fills the lists and creates the grid rows that the key term methods walk. A combo box
' mirrors the current grid row's key term, and picking from it changes that row.
#Region " Imports "

Imports System.Windows.Forms
Imports Pandora

#End Region
#Region " GBA FF2 Misc "

Namespace Pelnorix
Public Class GBA_FF2_Misc

#Region " Constructors "

    Public Sub New()

        InitializeComponent()

    End Sub

#End Region
#Region " Methods "

#Region " Public Methods "

    Public Sub Init()

        ' Populate ComboBox & CheckedListBox.
        Pandora.IO.AddItems(GBA_FF2.Locales, clbLocales)
        Pandora.IO.AddItems(GBA_FF2.KeyTermList, cmbKeyTerms)
        ' The row count sets how many consecutive slots from &H23D4 are read and written; rows 0
        ' to 14 cover &H23D4 to &H23E2.
        For i = 0 To 14
            dgvKeyTerms.Rows.Add("")
        Next

    End Sub

    Public Sub GetVBA()

        ' Get Character Info
        Pandora.IO.Read.Number(&H2134, 24, tbGil)
        Pandora.IO.Read.Number(&H2130, 24, tbSteps)
        Pandora.IO.GetTimeFromFrames(&H2138, tbHours, tbMins, tbSecs)
        ' Get Unlockable Locales
        Pandora.IO.Read.Bitfield(&H29E4, clbLocales)
        ' Get Key Terms
        Me.GetKeyTerms()
        ' Runs after GetKeyTerms so the combo box shows the current row's freshly loaded value.
        Me.ChangeKeyTermSelection()

    End Sub

    Public Sub SetVBA()

        ' Set Character Info
        Pandora.IO.Write.Number(&H2134, 24, tbGil)
        Pandora.IO.Write.Number(&H2130, 24, tbSteps)
        Pandora.IO.SetTimeInFrames(&H2138, tbHours, tbMins, tbSecs)
        ' Set Unlockable Locales
        Pandora.IO.Write.Bitfield(&H29E4, clbLocales)
        ' Set Key Terms
        Me.SetKeyTerms()

    End Sub

    Public Sub GetKeyTerms()

        Dim VisualOffset = &H23D4
        Dim KeyTerm As Integer

        For Row As Integer = 0 To dgvKeyTerms.RowCount - 1
            ' Row 3 reads &H23D7; the value read indexes KeyTermList directly.
            KeyTerm = Pandora.IO.Read.Number(VisualOffset + Row, 8)
            dgvKeyTerms.Rows(Row).Cells(0).Value = GBA_FF2.KeyTermList.Item(KeyTerm)
        Next Row

    End Sub

    Public Sub SetKeyTerms()

        Dim VisualOffset = &H23D4
        Dim KeyTerm As Integer

        For Row As Integer = 0 To dgvKeyTerms.RowCount - 1
            ' The ID is taken from the cell text using a space as separator, so the cell must hold
            ' text in the list entries' format.
            KeyTerm = Pandora.IO.GetID(dgvKeyTerms.Rows(Row).Cells(0).Value, " "c)
            Pandora.IO.Write.Number(VisualOffset + Row, 8, KeyTerm)
        Next Row

    End Sub

    Public Sub ChangeKeyTerm()

        dgvKeyTerms.CurrentRow.Cells(0).Value = cmbKeyTerms.SelectedItem

    End Sub

    Public Sub ChangeKeyTermSelection()

        cmbKeyTerms.SelectedItem = dgvKeyTerms.CurrentRow.Cells(0).Value

    End Sub

#End Region

#End Region

#Region " Event Handlers "

#Region " Form "

#Region " Load "

    Private Sub GBA_FF2_Misc_Load(ByVal sender As System.Object,
                                  ByVal e As System.EventArgs) Handles Me.Load
        Me.Init()
    End Sub

#End Region

    Private Sub AbilityList(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvKeyTerms.Click
        Me.ChangeKeyTermSelection()
    End Sub

    ''' <summary>
    ''' Setting SelectedItem in ChangeKeyTermSelection also raises this event, which writes the same
    ''' value back to the row.
    ''' </summary>
    Private Sub AbilitySelect(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKeyTerms.SelectedIndexChanged
        Me.ChangeKeyTerm()
    End Sub

#End Region

#End Region

End Class
End Namespace

#End Region
