''' <summary>
''' Les tâches du joueur, à travers frmTrois comme le programme le relie: Load, FormClosing, le
''' clic d'une tuile, de la boîte de stockage et de ModeTriche1.
''' </summary>
Public Class JeuTests

    ''' <summary>
    ''' Builds the lines of DernierePartie.txt in the order the reload test checks them: best score,
    ''' score, piece in hand, stored piece, 36 tile tags, then a final "1". That makes 41 lines in
    ''' all, and lignes keeps only the first ones.
    ''' </summary>
    Private Shared Function Sauvegarde(ByVal lignes As Integer) As String()
        Dim s = {"500", "120", CStr(Gazon), CStr(Buisson)}.Concat(Enumerable.Range(0, 36).Select(Function(I) CStr(If(I Mod 2 = 0, Maison, Vide)))).Concat({"1"})
        Return s.Take(lignes).ToArray()
    End Function

    <Fact>
    Public Sub SansSauvegardeUneNouvellePartieCommence()
        ' Partie works in a fresh folder with no save file, so the first modal window the timer
        ' closes must be titled "Nouvelle Partie".
        Using p As New Partie
            Assert.Equal({"Nouvelle Partie"}, p.Titres)
            Assert.Contains(p.Tags(), Function(t) t <> Vide)
            Assert.Equal("0", p.Ctl("lblScore").Text)
            Assert.NotNull(p.Ctl("picSuivant").Tag)
            Assert.NotEqual("Aide", p.Ctl("lblAide").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaPartieSauvegardeeEstRechargee()
        ' The full 41 lines must bring up the "Bienvenue" message and restore every field as it
        ' was written.
        Using p As New Partie(Sauvegarde(41))
            Assert.Equal({"Bienvenue"}, p.Titres)
            Assert.Equal(Enumerable.Range(0, 36).Select(Function(I) If(I Mod 2 = 0, Maison, Vide)), p.Tags())
            Assert.Equal("120", p.Ctl("lblScore").Text)
            Assert.Equal("500", p.Ctl("lblMeilleurScore").Text)
            Assert.Equal(Gazon, CInt(p.Ctl("picSuivant").Tag))
            Assert.Equal(Buisson, CInt(p.Ctl("picStockage").Tag))
        End Using
    End Sub

    <Fact>
    Public Sub UneSauvegardeCourteDonneUneNouvellePartie()
        ' A file cut at 30 lines (four header values and 26 tiles) must be ignored, not partly
        ' loaded, so the score is 0 and storage is empty.
        Using p As New Partie(Sauvegarde(30))
            Assert.Equal({"Nouvelle Partie"}, p.Titres)
            Assert.Equal("0", p.Ctl("lblScore").Text)
            Assert.Equal(Vide, CInt(p.Ctl("picStockage").Tag))
        End Using
    End Sub

    <Fact>
    Public Sub LaFermetureSauvegardeLaPartie()
        ' This is not a Using block, because Titres and the file are checked after Dispose.
        Dim p As New Partie(Sauvegarde(41))
        ' The file the constructor wrote is deleted, so it can only exist afterwards if closing
        ' the form wrote it again, and it must match the 41 lines read at load.
        IO.File.Delete("DernierePartie.txt")
        p.Dispose()
        Assert.Equal("Au revoir!", p.Titres.Last())
        Assert.Equal(Sauvegarde(41), IO.File.ReadAllLines("DernierePartie.txt"))
    End Sub

    <Fact>
    Public Sub TroisGazonsFontUnBuissonEtLaChaineContinue()
        Using p As New Partie
            ' The grid is six tiles wide. Gazon at 0 joins the Gazons at 1 and 2 into a Buisson,
            ' which then meets the Buissons at 6 and 12 below and becomes an Arbre. The score of
            ' 20 covers both merges.
            p.Poser(Gazon, 1, Gazon, 2, Gazon, 6, Buisson, 12, Buisson)
            p.Cliquer(p.Tuile(0))
            Assert.Equal(Arbre, p.Tags()(0))
            Assert.Equal({Vide, Vide, Vide, Vide}, {1, 2, 6, 12}.Select(Function(I) p.Tags()(I)))
            Assert.Equal("20", p.Ctl("lblScore").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeCrystalRejointLaMeilleureFusionOuDevientRoche()
        Using p As New Partie
            ' A Crystal at 0 touches the Maison pair at 1 and 2 and the Gazon pair at 6 and 7. It
            ' must take the Maison merge into a Bloc (10 points) and leave the Gazons alone.
            p.Poser(Crystal, 1, Maison, 2, Maison, 6, Gazon, 7, Gazon)
            p.Cliquer(p.Tuile(0))
            Assert.Equal({Bloc, Vide, Vide, Gazon, Gazon}, {0, 1, 2, 6, 7}.Select(Function(I) p.Tags()(I)))
            Assert.Equal("10", p.Ctl("lblScore").Text)
            ' Poser empties the grid, so this Crystal has nothing to join and must become a Roche.
            p.Poser(Crystal)
            p.Cliquer(p.Tuile(35))
            Assert.Equal(Roche, p.Tags()(35))
            p.Poser(Crystal, 1, GrosChateau, 2, GrosChateau)
            p.Cliquer(p.Tuile(0))
            ' Poser resets only the tiles, yet three GrosChateaux give GrosChateau + 2 here. The
            ' GrosChateau made with the Crystal counted as the first level, so the result depends
            ' on earlier GrosChateau merges, not only on the tags.
            p.Poser(GrosChateau, 1, GrosChateau, 2, GrosChateau)
            p.Cliquer(p.Tuile(0))
            Assert.Equal(GrosChateau + 2, p.Tags()(0))
        End Using
    End Sub

    <Fact>
    Public Sub LesOursBougentEtLesOursEmmuresDeviennentDesTombes()
        Using p As New Partie
            ' The Arbre at 6 closes in the corner bear at 0 against the Buisson at 1, so it
            ' becomes a Tombe. The free bear at 14 steps right to 15.
            p.Poser(Arbre, 0, Ours, 1, Buisson, 14, Ours)
            p.Cliquer(p.Tuile(6))
            Assert.Equal(Tombe, p.Tags()(0))
            Assert.Equal({Vide, Ours}, {14, 15}.Select(Function(I) p.Tags()(I)))
            ' The Maison at 1 and the three Blocs leave bears 0 and 2 with no empty neighbour, so
            ' both become Tombes.
            p.Poser(Maison, 0, Ours, 2, Ours, 3, Bloc, 6, Bloc, 8, Bloc)
            p.Cliquer(p.Tuile(1))
            Assert.Equal({Tombe, Tombe}, {0, 2}.Select(Function(I) p.Tags()(I)))
        End Using
    End Sub

    <Fact>
    Public Sub LeBalaisEfface()
        Using p As New Partie
            ' The broom on the bear at 20 makes a Tombe. The score of 5 checked afterwards is the
            ' total after both broom clicks.
            p.Poser(Balais, 3, Maison, 20, Ours)
            p.Cliquer(p.Tuile(20))
            Assert.Equal(Tombe, p.Tags()(20))
            ' Setting the tag directly instead of calling Poser keeps the grid, so the Maison at 3
            ' is still there to erase.
            p.Ctl("picSuivant").Tag = Balais
            p.Cliquer(p.Tuile(3))
            Assert.Equal(Vide, p.Tags()(3))
            Assert.Equal("5", p.Ctl("lblScore").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaPieceDonneCentPoints()
        Using p As New Partie
            ' Clicking a Piece tile empties it and adds 100 while Gazon stays in hand, so taking a
            ' coin does not use up the piece.
            p.Poser(Gazon, 5, Piece)
            p.Cliquer(p.Tuile(5))
            Assert.Equal(Vide, p.Tags()(5))
            Assert.Equal("100", p.Ctl("lblScore").Text)
            Assert.Equal(Gazon, CInt(p.Ctl("picSuivant").Tag))
        End Using
    End Sub

    <Fact>
    Public Sub LeStockageGardeEtEchange()
        Using p As New Partie
            Dim stockage = p.Ctl("picStockage")
            ' With storage empty, the first click moves Arbre into it. The hand then gets some
            ' other piece, which is overwritten before the swap is checked.
            p.Ctl("picSuivant").Tag = Arbre
            p.Cliquer(stockage)
            Assert.Equal(Arbre, CInt(stockage.Tag))
            p.Ctl("picSuivant").Tag = Gazon
            p.Cliquer(stockage)
            Assert.Equal(Gazon, CInt(stockage.Tag))
            Assert.Equal(Arbre, CInt(p.Ctl("picSuivant").Tag))
        End Using
    End Sub

    ''' <summary>Un damier de maisons et de blocs, où paires pose d'autres pièces, plein sauf la tuile 35, où va un gazon.</summary>
    Private Shared Sub FinirLaPartie(ByVal p As Partie, ByVal ParamArray paires() As Integer)
        ' Poser writes the pairs in order, so pairs from the caller come after the checkerboard
        ' and replace those tiles. An even (row + column) gives a Maison and an odd one a Bloc, so
        ' no two equal pieces touch and the Gazon at 35, between Blocs 29 and 34, merges nothing.
        ' Tiles 0 to 34 hold 17 Maisons and 18 Blocs.
        p.Poser(Gazon, Enumerable.Range(0, 35).SelectMany(Function(I) {I, If((I \ 6 + I Mod 6) Mod 2 = 0, Maison, Bloc)}).Concat(paires).ToArray())
        p.Cliquer(p.Tuile(35))
    End Sub

    <Fact>
    Public Sub LaGrillePleineMontreLaFeuilleDePointage()
        Using p As New Partie
            ' The coin first sets the score to 100, which the sheet must show as the initial
            ' score.
            p.Poser(Gazon, 5, Piece)
            p.Cliquer(p.Tuile(5))
            ' Ours at 0 and Roche at 1 replace one Maison and one Bloc, so the total is 16 × 5 +
            ' 17 × 10 − 10 − 1 = 239, plus the initial 100, giving 339.
            FinirLaPartie(p, 0, Ours, 1, Roche)
            Assert.NotNull(p.Feuille)
            ' With Imprimer false the cancel button is clicked, so the print preview must never
            ' open and its title must not be recorded.
            Assert.DoesNotContain(CType(p.Composant("dlgApercue"), Form).Text, p.Titres)
            Assert.Equal("100", p.Ctl("lblInitial").Text)
            Assert.Equal("16 * 5 = 80", p.Ctl("lblMaison").Text)
            Assert.Equal("17 * 10 = 170", p.Ctl("lblBloc").Text)
            Assert.Equal("1 * -10 = -10", p.Ctl("lblOurs").Text)
            Assert.Equal("1 * -1 = -1", p.Ctl("lblRoche").Text)
            Assert.Equal("339", p.Ctl("lblFinal").Text)
            Assert.Equal("339", p.Ctl("lblMeilleurScore").Text)
            ' After the sheet a new game must start, with the score back to 0 and empty tiles
            ' again.
            Assert.Equal("0", p.Ctl("lblScore").Text)
            Assert.Contains(p.Tags(), Function(t) t = Vide)
        End Using
    End Sub

    <Fact>
    Public Sub UneDeuxiemeFeuilleNeGardeRienDeLaPremiere()
        Using p As New Partie
            p.Cliquer(p.Ctl("ModeTriche1"))
            FinirLaPartie(p, 0, Ours, 1, Roche)
            Assert.Equal("1 * -10 = -10", p.Ctl("lblOurs").Text)
            Assert.Equal("Tricheur", p.Ctl("lblFinDePartie").Text)
            ' The second game ends with no extra pairs and without ModeTriche1 being clicked
            ' again. The sheet must show 18 Blocs (180), no Ours or Roche, and "GameOver". The 265
            ' is 180 plus 17 Maisons at 5, from a starting score of 0.
            FinirLaPartie(p)
            Assert.Equal("18 * 10 = 180", p.Ctl("lblBloc").Text)
            Assert.Equal("0", p.Ctl("lblOurs").Text)
            Assert.Equal("0", p.Ctl("lblRoche").Text)
            Assert.Equal("265", p.Ctl("lblFinal").Text)
            Assert.Equal("GameOver", p.Ctl("lblFinDePartie").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaFeuilleSImprimeEnApercu()
        ' Imprimer true clicks the sheet's accept button, which must open dlgApercue modally. The
        ' timer then records its title and closes it.
        Using p As New Partie With {.Imprimer = True}
            FinirLaPartie(p, 0, Ours, 1, Roche)
            Dim apercu As PrintPreviewDialog = p.Composant("dlgApercue")
            Assert.Contains(apercu.Text, p.Titres)
            Assert.Same(p.Composant("prtDocument"), apercu.Document)
            Dim controleur As New Printing.PreviewPrintController
            ' PreviewPrintController renders pages to images in memory, so the document is drawn
            ' without a real printer.
            apercu.Document.PrintController = controleur
            apercu.Document.Print()
            Dim pages = controleur.GetPreviewPageInfo()
            Assert.Single(pages)
            ' Copying the page into a Bitmap allows GetPixel. Colours are compared by ToArgb
            ' because Color equality also compares whether a colour is named.
            Dim page As New Bitmap(pages(0).Image)
            Dim bleus = From x In Enumerable.Range(0, page.Width) From y In Enumerable.Range(0, page.Height) Where page.GetPixel(x, y).ToArgb() = Color.Blue.ToArgb() Select 1
            Assert.NotEmpty(bleus)
        End Using
    End Sub

    <Fact>
    Public Sub LeModeTricheDonneDesChateauxEtUnTricheur()
        Using p As New Partie
            ' Two clicks toggle Actif back off, so the piece dealt after placing a Gazon must not
            ' be forced to a Chateau.
            p.Cliquer(p.Ctl("ModeTriche1"))
            p.Cliquer(p.Ctl("ModeTriche1"))
            p.Poser(Gazon)
            p.Cliquer(p.Tuile(0))
            Assert.NotEqual(Chateau, CInt(p.Ctl("picSuivant").Tag))
            ' With the mode on, the next piece dealt must be a Chateau.
            p.Cliquer(p.Ctl("ModeTriche1"))
            p.Ctl("picSuivant").Tag = Gazon
            p.Cliquer(p.Tuile(1))
            Assert.Equal(Chateau, CInt(p.Ctl("picSuivant").Tag))
            ' A game played in cheat mode must end as "Tricheur", and its score must not become
            ' the best score, which stays 0.
            FinirLaPartie(p, 0, Ours, 1, Roche)
            Assert.Equal("Tricheur", p.Ctl("lblFinDePartie").Text)
            Assert.Equal("0", p.Ctl("lblMeilleurScore").Text)
        End Using
    End Sub

End Class
