''' <summary>
''' Loading this form opens the Progress form and then closes it at once.
''' </summary>
Public Class Incognito

    Private Sub Incognito_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Progress.Show()
        Progress.Close()
    End Sub

End Class
