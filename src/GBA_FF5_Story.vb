Namespace Pelnorix
Public Class GBA_FF5_Story
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub GBA_FF5_Story_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For I = 0 To GBA_FF5.GBA_FF5_Story.Length - 1
            'Split the data
            Dim Data() As String = Split(GBA_FF5.GBA_FF5_Story(I), ";")

            Try
                ' An entry without a ';' has no Data(1), so the swallowed exception just leaves
                ' that event out.
                dgvStory.Rows.Add(False, Data(0), Data(1))
            Catch : End Try
        Next
    End Sub

    Public Sub GetVBA()


    End Sub

    Public Sub SetVBA()

    End Sub
End Class
End Namespace
