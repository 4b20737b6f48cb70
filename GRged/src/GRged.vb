''' <summary>
''' Opens the Debug window modally, owned by this form and given it as MainForm.
''' </summary>
Public Class GRged
    Private Sub btnDebug_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles btnDebug.Click
        Dim debugWindow As New GRdebug
        debugWindow.MainForm = Me
        debugWindow.ShowDialog(Me)
    End Sub
End Class
