''' <summary>
''' Le petit carré orange: un clic active ou désactive le mode triche.
''' </summary>
Public Class ModeTriche
    Inherits UserControl

    Public Property Hey As Boolean

    Private Sub Basculer(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Hey = Not Hey
    End Sub

End Class
