''' <summary>
''' Les règles sur lesquelles reposent les tâches, là où une faute se verrait, par les mêmes clics.
''' </summary>
Public Class ReglesTests

    <Fact>
    Public Sub DeuxPareilsOuUnBoutDeLigneNeFusionnentPas()
        Using p As New Partie
            ' Clicking 0 only makes a pair with 1. Tile 12 starts row 2 and tile 23 ends row 3, so
            ' 11 and 24, though next in index, lie across a row end and are not neighbours. None
            ' of the three clicks may merge or score.
            p.Poser(Gazon, 1, Gazon, 10, Gazon, 11, Gazon, 24, Gazon, 25, Gazon)
            For Each I In {0, 12, 23}
                p.Ctl("picSuivant").Tag = Gazon
                p.Cliquer(p.Tuile(I))
            Next
            Assert.Equal({0, 1, 10, 11, 12, 23, 24, 25}, Enumerable.Range(0, 36).Where(Function(I) p.Tags()(I) = Gazon))
            Assert.Equal("0", p.Ctl("lblScore").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TroisGrosChateauxMontentDeNiveauJusquALaFin()
        Using p As New Partie
            ' Poser clears the tiles each round, yet the level still rises: 1, then 2. The third
            ' merge must end the game with the "Félicitation" sheet, and Feuille must not have
            ' caught a sheet before then.
            For niveau = 1 To 3
                Assert.Null(p.Feuille)
                p.Poser(GrosChateau, 1, GrosChateau, 2, GrosChateau)
                p.Cliquer(p.Tuile(0))
                If niveau < 3 Then Assert.Equal(GrosChateau + niveau, p.Tags()(0))
            Next
            Assert.Equal("Félicitation", p.Ctl("lblFinDePartie").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LesRochesEtLesTombesMontentDePalier()
        Using p As New Partie
            ' A Crystal plus two Roches gives a Pierre at 0, which joins the Pierres at 6 and 12
            ' into a Piece, for 20 points.
            p.Poser(Crystal, 1, Roche, 2, Roche, 6, Pierre, 12, Pierre)
            p.Cliquer(p.Tuile(0))
            Assert.Equal(Piece, p.Tags()(0))
            Assert.Equal("20", p.Ctl("lblScore").Text)
            ' The broom turns the bear into a Tombe, which climbs to Eglise and then Cathedrale.
            ' The score of 40 is cumulative, adding 20 to the earlier 20.
            p.Poser(Balais, 0, Ours, 1, Tombe, 2, Tombe, 6, Eglise, 12, Eglise)
            p.Cliquer(p.Tuile(0))
            Assert.Equal(Cathedrale, p.Tags()(0))
            Assert.Equal("40", p.Ctl("lblScore").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeBalaisSurUneCaseVideNeFaitRien()
        Using p As New Partie
            p.Poser(Balais, 3, Ours)
            ' A broom on an empty tile is not a turn: nothing is placed, the bear does not move
            ' and the broom stays in hand.
            p.Cliquer(p.Tuile(0))
            Assert.Equal(Vide, p.Tags()(0))
            Assert.Equal(Ours, p.Tags()(3))
            Assert.Equal(Balais, CInt(p.Ctl("picSuivant").Tag))
        End Using
    End Sub

    <Fact>
    Public Sub LesOursVontADroiteEnHautAGaucheEnBasSansPasserLeBout()
        Using p As New Partie
            ' Each bear takes the first free direction in the order right, up, left, down, never
            ' wrapping across a row end. Bear 5 goes left to 4, bear 7 goes up to 1 since 8 is an
            ' Arbre, and bear 18 goes down to 24 since 19 and 12 are Arbres and 17 is across the
            ' edge.
            p.Poser(Gazon, 5, Ours, 7, Ours, 8, Arbre, 18, Ours, 19, Arbre, 12, Arbre)
            p.Cliquer(p.Tuile(35))
            Assert.Equal({1, 4, 24}, Enumerable.Range(0, 36).Where(Function(I) p.Tags()(I) = Ours))
        End Using
    End Sub

    <Fact>
    Public Sub UnGroupeDOursSansIssueDevientDesTombes()
        Using p As New Partie
            ' Bears 0 and 1 form one group whose only neighbours are Arbres, so both become
            ' Tombes.
            p.Poser(Ours, 0, Ours, 2, Arbre, 6, Arbre, 7, Arbre)
            p.Cliquer(p.Tuile(1))
            Assert.Equal({Tombe, Tombe}, {0, 1}.Select(Function(I) p.Tags()(I)))
            ' Freeing tile 6 gives the group an exit, so bear 0 moves down to 6 and no Tombe
            ' appears.
            p.Poser(Ours, 0, Ours, 2, Arbre, 7, Arbre)
            p.Cliquer(p.Tuile(1))
            Assert.Equal({Vide, Ours, Ours}, {0, 1, 6}.Select(Function(I) p.Tags()(I)))
        End Using
    End Sub

    <Fact>
    Public Sub UneSauvegardeImpossibleLeDit()
        Dim p As New Partie
        ' A folder named like the save file makes writing it fail, and the last message must be
        ' "Erreur fichier".
        IO.Directory.CreateDirectory("DernierePartie.txt")
        p.Dispose()
        Assert.Equal("Erreur fichier", p.Titres.Last())
    End Sub

End Class
