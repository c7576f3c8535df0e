<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Les tags des pièces, tels que frmTrois les pose.</summary>
Public Module Pieces
    Public Const Vide = 0, Balais = 1, Ours = 4, Tombe = 5, Eglise = 6, Cathedrale = 7, Piece = 8
    Public Const Gazon = 9, Buisson = 10, Arbre = 11, Maison = 12, Bloc = 13, Chateau = 15, GrosChateau = 16
    Public Const Crystal = 20, Roche = 21, Pierre = 22
End Module

''' <summary>
''' frmTrois ouvert comme le programme l'ouvre, dans un dossier de travail neuf. Une minuterie
''' ferme les fenêtres modales (messages et feuille de pointage) et note ce qu'elles étaient.
''' </summary>
Public Class Partie
    Implements IDisposable

    Public ReadOnly Jeu As New frmTrois
    Public ReadOnly Titres As New List(Of String)
    Public Feuille As Form
    ''' <summary>La réponse du joueur à la feuille de pointage: Imprimer, ou Ne Pas Imprimer.</summary>
    Public Imprimer As Boolean
    Private ReadOnly tmrModales As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal lignes() As String = Nothing)
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        If lignes IsNot Nothing Then IO.File.WriteAllLines("DernierePartie.txt", lignes)
        AddHandler tmrModales.Tick, AddressOf FermerLesModales
        tmrModales.Start()
        Jeu.Show()
    End Sub

    Private Sub FermerLesModales(ByVal sender As Object, ByVal e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal Then
                If TypeOf f Is frmPointage Then
                    Feuille = f
                    CType(If(Imprimer, f.AcceptButton, f.CancelButton), Button).PerformClick()
                Else
                    Titres.Add(f.Text)
                    f.Close()
                End If
            End If
        Next
    End Sub

    Public Function Ctl(ByVal nom As String) As Control
        Return If(Jeu.Controls(nom), Feuille.Controls(nom))
    End Function

    Public Function Tuile(ByVal I As Integer) As PictureBox
        Return Ctl("picTuile" & I)
    End Function

    ''' <summary>Vide la grille, pose les paires (tuile, tag) et met suivant en main.</summary>
    Public Sub Poser(ByVal suivant As Integer, ByVal ParamArray paires() As Integer)
        For I = 0 To 35
            Tuile(I).Tag = CByte(0)
        Next
        For K = 0 To paires.Length - 1 Step 2
            Tuile(paires(K)).Tag = CByte(paires(K + 1))
        Next
        Ctl("picSuivant").Tag = suivant
    End Sub

    ''' <summary>Le clic d'un joueur: OnClick lève l'événement Click.</summary>
    Public Sub Cliquer(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Function Tags() As Integer()
        Return Enumerable.Range(0, 36).Select(Function(I) CInt(Tuile(I).Tag)).ToArray()
    End Function

    Public Function Composant(ByVal nom As String) As Object
        Return GetType(frmTrois).GetField("_" & nom, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Jeu)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Jeu.Close()
        tmrModales.Stop()
        Jeu.Dispose()
    End Sub
End Class
