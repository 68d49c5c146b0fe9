Namespace Pelnorix.Tests
Public Class MainTests
    <Fact>
    Public Sub InfoShowsTheHelpText()
        Dim shown As String = Nothing
        Dim grab As EventHandler = Sub(s, e)
                                       If My.Forms.HelpForm.Visible Then
                                           shown = My.Forms.HelpForm.l.Text
                                           My.Forms.HelpForm.BeginInvoke(New Action(AddressOf My.Forms.HelpForm.Close))
                                       End If
                                   End Sub
        AddHandler My.Forms.HelpForm.VisibleChanged, grab
        ShowMain()
        My.Forms.Main.btnInfo.PerformClick()
        RemoveHandler My.Forms.HelpForm.VisibleChanged, grab
        Assert.Equal(My.Resources.Help, shown)
    End Sub
End Class
End Namespace
