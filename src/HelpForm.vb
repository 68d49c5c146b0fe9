Namespace Pelnorix
''' <summary>The help window: shows the Main window's helpResource each time it is shown.</summary>
Public Class HelpForm
    Private Sub ShowHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then l.Text = My.Forms.Main.helpResource
    End Sub
End Class
End Namespace
