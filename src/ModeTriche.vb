''' <summary>
''' Le petit carré orange: un clic active ou désactive le mode triche.
''' </summary>
Public Class ModeTriche
    Inherits UserControl

    Private mboolHey As Boolean

    Public Property Hey() As Boolean
        Get
            Return mboolHey
        End Get
        Set(ByVal value As Boolean)
            mboolHey = value
        End Set
    End Property

    Private Sub Basculer(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Hey = Not Hey
    End Sub

End Class
