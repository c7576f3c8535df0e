''' <summary>
''' Declares a public class that adds no members, state or behaviour of its own.
''' </summary>
Public Class frmPointage

End Class
