''' <summary>
''' Le petit carré orange: un clic active ou désactive le mode triche.
''' </summary>
Public Class ModeTriche
    Inherits UserControl

    Public Property Actif As Boolean

    Private Sub Basculer(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Actif = Not Actif
    End Sub

End Class
