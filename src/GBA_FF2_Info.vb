' On load, ShowInfo sets l.Text from the resource string named ResourceName.
Namespace Pelnorix
Public Class GBA_FF2_Info
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub ShowInfo()
        l.Text = Pandora.IO.GetResourceString("ResourceName").ToString()
    End Sub

    Private Sub GBA_FF2_Info_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fires after InitializeComponent has run, so l already exists here.
        ShowInfo()
    End Sub
End Class
End Namespace
