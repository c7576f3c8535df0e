Public Class frmTrois

    Private Const mtagVide As Integer = 0
    Private Const mtagBalais As Integer = 1
    Private Const mtagOursPolaire As Integer = 2
    Private Const mtagPandaKungfu As Integer = 3
    Private Const mtagOurs As Integer = 4
    Private Const mtagGrave As Integer = 5
    Private Const mtagEglise As Integer = 6
    Private Const mtagCathedral As Integer = 7
    Private Const mtagCoin As Integer = 8
    Private Const mtagGrass As Integer = 9
    Private Const mtagBush As Integer = 10
    Private Const mtagTree As Integer = 11
    Private Const mtagMaison As Integer = 12
    Private Const mtagBloc As Integer = 13
    Private Const mtagCondo As Integer = 14
    Private Const mtagChateau As Integer = 15
    Private Const mtagGrosChateau As Integer = 16

    Private Const mtagBot1 As Integer = 17
    Private Const mtagBot2 As Integer = 18
    Private Const mtagBot3 As Integer = 19

    Private Const mtagRock As Integer = 21
    Private Const mtagDiamond As Integer = 20
    Private Const mtagStone As Integer = 22

    Private Const mtxtGazon As String = "Trois touffes de gazon font un buisson"
    Private Const mtxtBuisson As String = "Trois buissons font un arbre"
    Private Const mtxtArbre As String = "Trois arbres font une maison"
    Private Const mtxtDiamand As String = "Le crystal se conbine avec tout, mais s'il n'y a rien qui marche, elle se transforme en roche, trois roche font une plus grosse roche"
    Private Const mtxtBalais As String = "Le balais fait disparaitre n'importe quoi, sauf les ours qui laisse une pierre tombale"
    Private Const mtxtOurs As String = "L'ours, si mignon soit il, est très nuisible, il se déplace tout seul"
    Private Const mtxtCoin As String = "La piece de monaie se clique peut import quoi vous avez en main et donne 100 points"

    Private mresSprite() As Image
    Private mpicGrille() As PictureBox
    Private mcollAccumulateur As New Collection
    Private mintScore As Integer
    Private mintHighScore As Integer
    Private mbytTableauScore(8) As Byte
    Private mlblTableauScore(8) As Label
    Private mbytLevel As Byte
    Private mboolReset As Boolean

    Private Sub Debut(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Création des ressources
        ReDim mresSprite(22)
        mresSprite(mtagVide) = My.Resources.Vide
        mresSprite(mtagBalais) = My.Resources.broom
        mresSprite(mtagOursPolaire) = My.Resources.polarbear
        mresSprite(mtagPandaKungfu) = My.Resources.panda
        mresSprite(mtagOurs) = My.Resources.bear
        mresSprite(mtagGrave) = My.Resources.grave
        mresSprite(mtagEglise) = My.Resources.church
        mresSprite(mtagCathedral) = My.Resources.cathedral
        mresSprite(mtagCoin) = My.Resources.coin
        mresSprite(mtagGrass) = My.Resources.grass
        mresSprite(mtagBush) = My.Resources.bush
        mresSprite(mtagTree) = My.Resources.tree
        mresSprite(mtagMaison) = My.Resources.house
        mresSprite(mtagBloc) = My.Resources.bloc
        mresSprite(mtagCondo) = My.Resources.condo
        mresSprite(mtagChateau) = My.Resources.castle
        mresSprite(mtagGrosChateau) = My.Resources.bigcastle
        mresSprite(mtagBot1) = My.Resources.bot1
        mresSprite(mtagBot2) = My.Resources.bot2
        mresSprite(mtagBot3) = My.Resources.bot3
        mresSprite(mtagDiamond) = My.Resources.diamond
        mresSprite(mtagRock) = My.Resources.Rock
        mresSprite(mtagStone) = My.Resources.Stone

        'Création des contrôles
        ReDim mpicGrille(35)
        mpicGrille(0) = picTuile0
        mpicGrille(1) = picTuile1
        mpicGrille(2) = picTuile2
        mpicGrille(3) = picTuile3
        mpicGrille(4) = picTuile4
        mpicGrille(5) = picTuile5
        mpicGrille(6) = picTuile6
        mpicGrille(7) = picTuile7
        mpicGrille(8) = picTuile8
        mpicGrille(9) = picTuile9
        mpicGrille(10) = picTuile10
        mpicGrille(11) = picTuile11
        mpicGrille(12) = picTuile12
        mpicGrille(13) = picTuile13
        mpicGrille(14) = picTuile14
        mpicGrille(15) = picTuile15
        mpicGrille(16) = picTuile16
        mpicGrille(17) = picTuile17
        mpicGrille(18) = picTuile18
        mpicGrille(19) = picTuile19
        mpicGrille(20) = picTuile20
        mpicGrille(21) = picTuile21
        mpicGrille(22) = picTuile22
        mpicGrille(23) = picTuile23
        mpicGrille(24) = picTuile24
        mpicGrille(25) = picTuile25
        mpicGrille(26) = picTuile26
        mpicGrille(27) = picTuile27
        mpicGrille(28) = picTuile28
        mpicGrille(29) = picTuile29
        mpicGrille(30) = picTuile30
        mpicGrille(31) = picTuile31
        mpicGrille(32) = picTuile32
        mpicGrille(33) = picTuile33
        mpicGrille(34) = picTuile34
        mpicGrille(35) = picTuile35

        ' Nine labels in a fixed order: house, bloc, condo, castle, big castle, then bear, grave,
        ' rock, stone. ConstruireLeScoreFinale and the print page both index by this order.
        ReDim mlblTableauScore(8)
        mlblTableauScore(0) = frmPointage.lblMaison
        mlblTableauScore(1) = frmPointage.lblBloc
        mlblTableauScore(2) = frmPointage.lblCondo
        mlblTableauScore(3) = frmPointage.lblChateau
        mlblTableauScore(4) = frmPointage.lblGrosChateau
        mlblTableauScore(5) = frmPointage.lblOurs
        mlblTableauScore(6) = frmPointage.lblTombe
        mlblTableauScore(7) = frmPointage.lblRoche
        mlblTableauScore(8) = frmPointage.lblPierre

        ' All 36 tiles share one handler, and CliqueTuile works out the tile index from the
        ' control name.
        For I As Byte = 0 To mpicGrille.Length - 1
            AddHandler mpicGrille(I).Click, AddressOf CliqueTuile
        Next

        Dim srReader As IO.StreamReader = Nothing
        Try
            'Alors, essaie de retrouver la dernière partie si possible
            Dim I As Byte
            ' The path is relative, so the file is looked up in the current working directory. The
            ' read order is high score, score, next piece, storage, 36 tiles, level, and it must
            ' match the writer in frmTrois_FormClosing.
            srReader = My.Computer.FileSystem.OpenTextFileReader("DernierePartie.txt")
            mintHighScore = Integer.Parse(srReader.ReadLine())
            mintScore = Integer.Parse(srReader.ReadLine())
            picSuivant.Tag = Byte.Parse(srReader.ReadLine())
            picStockage.Tag = Byte.Parse(srReader.ReadLine())
            For I = 0 To mpicGrille.Length - 1
                mpicGrille(I).Tag = Byte.Parse(srReader.ReadLine())
            Next
            mbytLevel = Byte.Parse(srReader.ReadLine())
            srReader.Close()
            'Mais pas ses ressources!
            For I = 0 To mpicGrille.Length - 1
                mpicGrille(I).Image = mresSprite(mpicGrille(I).Tag)
            Next
            picSuivant.Image = mresSprite(picSuivant.Tag)
            picStockage.Image = mresSprite(picStockage.Tag)

            lblScore.Text = mintScore
            'Pour le highscore, on n'oserait pas! 
            lblMeilleurScore.Text = mintHighScore
            MessageBox.Show("La derniere partie non completé a été rechargée", "Bienvenue", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            'Si une erreur est provoqué= c'est que fichier est vraiment introuvable
            If srReader IsNot Nothing Then srReader.Close()
            MessageBox.Show("Impossible de charger la derniere partie, commencé à neuf", "Nouvelle Partie", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' A missing file, a short file or an unparsable line all land here. Values read before
            ' the failure stay assigned. NouvellePartie resets the grid, score, storage and level
            ' but keeps mintHighScore.
            NouvellePartie()

        End Try
    End Sub

    Private Sub frmTrois_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Maintenant, essaye de sauvegarder la partie
        Try
            Dim I As Byte
            Dim swWriter As IO.StreamWriter
            ' False overwrites the file. Debut reads these lines back in the same order, so both
            ' lists must change together.
            swWriter = My.Computer.FileSystem.OpenTextFileWriter("DernierePartie.txt", False)

            swWriter.WriteLine(mintHighScore)
            swWriter.WriteLine(mintScore)
            swWriter.WriteLine(picSuivant.Tag)
            swWriter.WriteLine(picStockage.Tag)
            For I = 0 To mpicGrille.Length - 1
                swWriter.WriteLine(mpicGrille(I).Tag)
            Next
            swWriter.WriteLine(mbytLevel)
            swWriter.Close()
            MessageBox.Show("La partie a été sauvegardé pour plus tard!", "Au revoir!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            'Une erreur est survenu lors de la creation _(i.e: accès refusé malgré le success de l'ouverture)
            '(ne devrait pas arriver souvent)
            MessageBox.Show("Il y a eu un problème avec la sauvegarde, cette partie sera perdu à tout jamais, bouhouhou!", "Erreur fichier", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub ClickStockage(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStockage.Click
        'Echange l'élément d'en haut à gauche avec ce qu'on a en main
        If picStockage.Tag = mtagVide Then
            ' Storing into an empty slot uses up the current piece and draws a new one. No turn
            ' passes, so bears do not move.
            picStockage.Tag = picSuivant.Tag
            ChoisirUnNouvelElement()
        Else
            Dim tagTemp As Integer = picStockage.Tag
            picStockage.Tag = picSuivant.Tag
            picSuivant.Tag = tagTemp
        End If

        picStockage.Image = mresSprite(picStockage.Tag)
        picSuivant.Image = mresSprite(picSuivant.Tag)
    End Sub

    Private Sub CliqueTuile(ByVal sender As Object, ByVal e As System.EventArgs)
        'Lie l'index de la tuile avec son numéro
        Dim I As Byte = sender.name.ToString.Trim("p"c, "i"c, "c"c, "T"c, "u"c, "l"c, "e"c)
        If picSuivant.Tag = mtagBalais Then
            'Une balais
            If sender.tag = mtagOurs Then
                'Si c'est un ours
                Placer(I, mtagGrave)
            ElseIf sender.tag <> mtagVide Then
                'Si Ce n'étais pas vide
                sender.tag = mtagVide
                ' The Add5 and Add100 pictures are temporary: the next tmrPouf tick, 400 ms later,
                ' redraws every tile from its tag.
                mpicGrille(I).Image = My.Resources.Add5
                mintScore += 5
            Else
                Exit Sub
            End If
        Else
            'Si ce n'était pas un balais

            If sender.tag = mtagVide Then
                'Si la case était vide
                Placer(I, picSuivant.Tag)
            ElseIf sender.tag = mtagCoin Then
                'Si c'était une piece de monaie
                sender.tag = mtagVide
                mintScore += 100
                ' The coin cell is now empty, so a neighbouring bear may step into it.
                BougerLesOurs(I)
                lblScore.Text = String.Format("{0}", mintScore)
                mpicGrille(I).Image = My.Resources.Add100
                tmrPouf.Enabled = True
                Exit Sub
            Else
                'si la case est occupée, on sort
                Exit Sub
            End If

        End If

        'on continue le code pour chaque choix sans-balais
        ChoisirUnNouvelElement()
        ' The clicked tile is skipped, so a bear placed this turn stays where it was put.
        BougerLesOurs(I)
        lblScore.Text = String.Format("{0}", mintScore)
        tmrPouf.Enabled = True
        If mbytLevel >= 3 OrElse LaGrilleEstPleine() Then
            'Si la grille est pleine, affiche le score
            ConstruireLeScoreFinale()
            ' The sheet is built first because NouvellePartie clears the grid, the score and the
            ' cheat flag that ConstruireLeScoreFinale reads.
            NouvellePartie()
            If frmPointage.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                'Enmême temps, on prépare l'affichage
                dlgApercue.Document = prtDocument
                Try
                    dlgApercue.ShowDialog()
                Catch ex As Exception
                    MessageBox.Show("erreur apercu")
                    Exit Sub
                End Try
            End If

        End If
    End Sub

    Private Sub tmrPouf_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPouf.Tick
        'Après que le score soit aditionné, effacer le message la ou elle prenne de la place
        For I As Byte = 0 To mpicGrille.Length - 1
            mpicGrille(I).Image = mresSprite(mpicGrille(I).Tag)
        Next
        tmrPouf.Enabled = False
        If mboolReset Then
            If Not ModeTriche1.Actif Then
                NouvellePartie()
            Else
                ChoisirUnNouvelElement()
            End If

            mboolReset = False
        End If
    End Sub

    Private Sub prtDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles prtDocument.PrintPage
        ' This order must match mlblTableauScore so each picture sits beside its own count.
        Dim tblDestination() As PictureBox = {frmPointage.picMaison, frmPointage.picBloc, frmPointage.picCondo, frmPointage.picChateau, frmPointage.picGrosChateau, frmPointage.picOurs, frmPointage.picTombe, frmPointage.picRoche, frmPointage.picPierre}

        e.Graphics.DrawImage(My.Resources.TroisPtitsOurs, New Rectangle(100, 100, 233, 300))
        e.Graphics.DrawString("Score initial = " & frmPointage.lblInitial.Text, frmPointage.lblInitial.Font, Brushes.Blue, New Point(100, 400))
        Dim i As Integer = 100
        Dim j As Integer = 500
        ' Rows step 33 pixels down from y = 500, so the nine rows end at 764, above the final
        ' score at 800.
        For K As Byte = 0 To tblDestination.Length - 1
            e.Graphics.DrawImage(tblDestination(K).Image, New Rectangle(i, j, 32, 32))
            e.Graphics.DrawString(mlblTableauScore(K).Text, mlblTableauScore(K).Font, Brushes.Blue, New Point(i + 33, j))
            j += 33
        Next


        e.Graphics.DrawString("Score final = " & frmPointage.lblFinal.Text, frmPointage.lblFinal.Font, Brushes.Blue, New Point(100, 800))
        e.Graphics.DrawString(frmPointage.lblFinDePartie.Text, frmPointage.lblFinDePartie.Font, Brushes.Blue, New Point(100, 900))
    End Sub

    ''' <summary>
    ''' The cheat flag is cleared first so the setup pieces are random. Score and level are reset
    ''' after the placements because merges during setup add points and can raise the level.
    ''' </summary>
    Public Sub NouvellePartie()
        '!rondin de code sollement utilisé lorsqu'une partie est perdu ou terminé!
        ModeTriche1.Actif = False
        'Reinitialiser toute la grille
        For I As Byte = 0 To mpicGrille.Length - 1
            mpicGrille(I).Tag = mtagVide
        Next

        For I As Byte = 0 To 25
            Dim RndNewElement As Byte
            'Dessine 26 choses
            Randomize()
            ' Gives 0 to 34. The same index can be drawn twice, and Placer does not check whether
            ' the tile is already filled.
            RndNewElement = Math.Floor(Rnd() * 35)
            ChoisirUnNouvelElement()
            Placer(RndNewElement, picSuivant.Tag)
        Next

        'reinitialiser le score
        mintScore = 0
        lblScore.Text = mintScore
        picStockage.Tag = mtagVide
        mbytLevel = 0
        ' Setup merges leave Add5 pictures, so every tile is redrawn from its tag.
        For I As Byte = 0 To mpicGrille.Length - 1
            mpicGrille(I).Image = mresSprite(mpicGrille(I).Tag)
        Next

        picStockage.Image = Nothing
        'dessine une nouvelle piece
        ChoisirUnNouvelElement()

        lblMeilleurScore.Text = mintHighScore
    End Sub

    ''' <summary>
    ''' Final score is the current score plus a bonus or penalty for each piece left on the grid.
    ''' Example: 200 points with one house and two bears gives 200 + 5 - 20 = 185.
    ''' </summary>
    Public Sub ConstruireLeScoreFinale()

        Dim intScoreFinal As Integer = mintScore
        Dim intResult As Integer
        Dim intModular As Integer


        'reinitialiser l'accumulateur
        For I As Byte = 0 To mbytTableauScore.Length - 1
            'remplissage
            mbytTableauScore(I) = 0
        Next

        'Ajouter les pointage de la grille au tableau d'accumulation
        For I As Byte = 0 To mpicGrille.Length - 1
            Dim tagThing = mpicGrille(I).Tag
            ' Tags 12 to 16 map to slots 0 to 4. Bot tags 17 to 19 fall outside every branch and
            ' count nothing.
            If tagThing >= mtagMaison AndAlso tagThing <= mtagGrosChateau Then
                'Donc, les maisons++
                mbytTableauScore(mpicGrille(I).Tag - mtagMaison) += 1
            ElseIf tagThing = mtagOurs Then
                'Donc les ours++
                mbytTableauScore(5) += 1
            ElseIf tagThing = mtagGrave Then
                mbytTableauScore(6) += 1
            ElseIf tagThing = mtagRock Then
                mbytTableauScore(7) += 1
            ElseIf tagThing = mtagStone Then
                mbytTableauScore(8) += 1
            End If
        Next

        'Transmettre
        For I As Byte = 0 To mlblTableauScore.Length - 1
            mlblTableauScore(I).Text = "0"

            'Si l'element n'est pas à zéro
            If mbytTableauScore(I) > 0 Then

                'Boucle qui vérifie chaque boucle pour le nombre approprié
                Select Case I
                    ' Gives 5, 10, 15, 20 and 25 for house up to big castle.
                    Case 0 To 4
                        intModular = (I * 5) + 5
                    Case 5
                        intModular = -10
                    Case 6
                        intModular = -5
                    Case 7
                        intModular = -1
                    Case 8
                        intModular = -2
                End Select

                'Multiplie le nombre d'elements par la consigne du jeu
                intResult = mbytTableauScore(I) * intModular

                'Transfer au grand chiffre
                intScoreFinal += intResult

                'la première partie, est juste pour afficher sur les étiquettes du forumlaire-finale
                mlblTableauScore(I).Text = mbytTableauScore(I) & " * " & intModular & " = " & intResult
            End If
        Next

        'Mettre le score initiale sur le formulaire
        frmPointage.lblInitial.Text = mintScore

        'Mettre le score final
        frmPointage.lblFinal.Text = intScoreFinal

        frmPointage.lblFinDePartie.Text = "GameOver"
        ' In cheat mode the high score is never updated.
        If ModeTriche1.Actif Then
            frmPointage.lblFinDePartie.Text = "Tricheur"
        Else
            If mbytLevel = 3 Then
                frmPointage.lblFinDePartie.Text = "Félicitation"
            End If

            'Et, 'Garder le vrai-score dans le calcul'
            If intScoreFinal > mintHighScore Then
                mintHighScore = intScoreFinal
            End If
        End If

    End Sub

    Public Sub ChoisirUnNouvelElement()
        'Aléatoirement choisira un élement à être le prochain sur celui qui as la chance de tomber.
        Dim intChance As Integer

        'icone par défaut et indice par défaut
        If ModeTriche1.Actif Then
            ' Cheat mode always gives a castle and leaves lblAide unchanged.
            picSuivant.Tag = mtagChateau
        Else

            Randomize()
            ' CInt rounds, so intChance runs from 0 to 100. The tests below run in order and the
            ' first divisor wins: 0 and 26 give a crystal, 22 a broom, 14 a tree, 9 a bear, 4 a
            ' bush, and 1 gives grass.
            intChance = CInt(Rnd() * 100)

            'Change le visuel
            If intChance Mod 13 = 0 Then
                picSuivant.Tag = mtagDiamond
                lblAide.Text = mtxtDiamand
            ElseIf intChance Mod 11 = 0 Then
                picSuivant.Tag = mtagBalais
                lblAide.Text = mtxtBalais
            ElseIf intChance Mod 7 = 0 Then
                picSuivant.Tag = mtagTree
                lblAide.Text = mtxtArbre
            ElseIf intChance Mod 3 = 0 Then
                picSuivant.Tag = mtagOurs
                lblAide.Text = mtxtOurs
            ElseIf intChance Mod 2 = 0 Then
                picSuivant.Tag = mtagBush
                lblAide.Text = mtxtBuisson
            Else
                picSuivant.Tag = mtagGrass
                lblAide.Text = mtxtGazon
            End If
        End If



        'Modiffier le visuel
        picSuivant.Image = mresSprite(picSuivant.Tag)

    End Sub

    Public Sub Placer(ByVal I As Byte, ByVal bytTag As Byte)
        Select Case bytTag
            Case mtagDiamond
                PlacerUnDiamand(I)
            Case mtagOurs
                PlacerUnOurs(I)
            ' A broom drawn during NouvellePartie setup places nothing.
            Case mtagBalais
                'deja gérer dans le système
            Case Else
                PlacerUnElement(I, bytTag)
        End Select

    End Sub

    ''' <summary>
    ''' mcollAccumulateur is shared scratch space that every search clears, so each loop over it
    ''' must finish before the next search starts. Count &gt; 1 means at least two matching tiles
    ''' are connected to I, which makes three with the new piece.
    ''' </summary>
    Public Sub PlacerUnElement(ByVal I As Byte, ByVal bytTag As Byte)

        'Verifie si il y a des elements identiques en contact, faire des calculs de récursivité si c'est le cas
        If VerificationRecursiveDeToutLesÉlémentIdentiqueEnContact(I, bytTag) Then
            'Si il a plusieurs element identique
            For Each Index As Byte In mcollAccumulateur
                mpicGrille(Index).Tag = mtagVide
                mpicGrille(Index).Image = My.Resources.Add5
                mintScore += 5
            Next

            'Et, en même temps, verifier si l'élement ajouté quand il est seul formera un nouvelle pallier.
            Select Case bytTag
                ' Stone + 1 would be 23, past the last sprite, so the top of the stone and grave
                ' chains becomes a coin directly, with no further merge check.
                Case mtagStone, mtagCathedral
                    'Oh, on est rendue à un element superieur! Verifions
                    mpicGrille(I).Tag = mtagCoin
                    lblAide.Text = mtxtCoin
                Case mtagGrosChateau
                    'Reini le tag et conbiner tout
                    mbytLevel += 1
                    mpicGrille(I).Tag = mtagGrosChateau + mbytLevel

                Case Else
                    'Let's continue its climb to the throne of totem
                    Placer(I, bytTag + 1)
            End Select
        Else
            mpicGrille(I).Tag = bytTag
        End If

        'Par défaut
        'en dernier, verifie le contact des  ours et des tombes
        mcollAccumulateur.Clear()
        ' This runs after the tile has its final tag, so neighbouring bears see it as occupied
        ' when checking whether they are trapped.
        VerificationAdjacenteDesIdentiques(I, mtagOurs)
        For Each Index As Byte In New ArrayList(mcollAccumulateur)
            PlacerUnOurs(Index)
        Next
    End Sub

    Public Sub PlacerUnOurs(ByVal I As Byte)

        mpicGrille(I).Tag = mtagCoin

        'Vérifie si tous ses ennemis sont déraciner avant de déterminer si vous voulé juste répandre une tombe.
        If OursQuiPeutBouger(I) OrElse AuMoinUnOursPeutBouger(I) Then
            mpicGrille(I).Tag = mtagOurs
        Else
            'sinon on assigne le tag à une tombe
            Placer(I, mtagGrave)
        End If

    End Sub

    Public Sub PlacerUnDiamand(ByVal I As Byte)
        'Convertie chaque type d'element
        Dim sgnelem As SByte

        ' Tags are tried from highest down, so the crystal takes the best merge available:
        ' cathedral down to bear, then big castle down to grass. Joining bears gives a grave (4 +
        ' 1). With no match it becomes a rock.
        sgnelem = mtagCathedral 'Complete la grille périodique
        Do
            If EssaieDiamand(I, sgnelem) Then Exit Sub
            sgnelem -= 1
        Loop Until sgnelem < mtagOurs

        'agricole
        sgnelem = mtagGrosChateau
        Do

            If EssaieDiamand(I, sgnelem) Then Exit Sub
            sgnelem -= 1
        Loop Until sgnelem < mtagGrass

        'Grosse ELSE
        Placer(I, mtagRock)
    End Sub

    Public Sub BougerLesOurs(ByVal J As Byte)

        mcollAccumulateur.Clear()
        For x As Byte = 0 To mpicGrille.Length - 1
            If mpicGrille(x).Tag = mtagOurs And x <> J Then
                'add the item in the accumulator
                mcollAccumulateur.Add(x)
            End If
        Next

        ' All bears are listed before any move, so a bear shifted right or down is not moved again
        ' in the same pass.
        For Each I As Byte In mcollAccumulateur

            'verifie dans quelle sens il devrait partir
            'Select l'ours et prend l'extention 
            Select Case True
                ' Select Case True takes the first test that holds: right, then up, left, down. A
                ' bear with no empty neighbour stays put.
                Case VerificationDeDroite(I, mtagVide)
                    mpicGrille(I + 1).Tag = mtagOurs
                    mpicGrille(I).Tag = mtagVide
                Case VerificationDeHaut(I, mtagVide)
                    mpicGrille(I - 6).Tag = mtagOurs
                    mpicGrille(I).Tag = mtagVide
                Case VerificationDeGauche(I, mtagVide)
                    mpicGrille(I - 1).Tag = mtagOurs
                    mpicGrille(I).Tag = mtagVide
                Case VerificationDeBas(I, mtagVide)
                    mpicGrille(I + 6).Tag = mtagOurs
                    mpicGrille(I).Tag = mtagVide
            End Select

            'Changer les photos pour la place que l'ours a laissé
            mpicGrille(I).Image = My.Resources.WasABear

        Next

    End Sub

    Public Function LaGrilleEstPleine() As Boolean
        LaGrilleEstPleine = True
        For I As Byte = 0 To mpicGrille.Length - 1
            If mpicGrille(I).Tag = mtagVide Then LaGrilleEstPleine = False
        Next
    End Function

    Public Function PasDansLaCollection(ByVal R As Byte) As Boolean
        For Each Index As Byte In mcollAccumulateur
            If R = Index Then Return False
        Next
        Return True
    End Function

    Public Function VerificationDeHaut(ByVal I As Byte, ByVal bytTag As Byte) As Boolean
        ' I - 6 is computed as Integer, so tile 3 gives -3 instead of wrapping, and AndAlso skips
        ' the array read.
        Return I - 6 > -1 AndAlso mpicGrille(I - 6).Tag = bytTag
    End Function

    Public Function VerificationDeBas(ByVal I As Byte, ByVal bytTag As Byte) As Boolean
        Return I + 6 < mpicGrille.Length AndAlso mpicGrille(I + 6).Tag = bytTag
    End Function

    Public Function VerificationDeGauche(ByVal L As Byte, ByVal bytTag As Byte) As Boolean
        ' Tile 6 has no left neighbour because 6 Mod 6 = 0. This keeps rows from wrapping.
        Return L Mod 6 <> 0 AndAlso mpicGrille(L - 1).Tag = bytTag
    End Function

    Public Function VerificationDeDroite(ByVal I As Byte, ByVal bytTag As Byte) As Boolean
        ' Tile 5 has no right neighbour because (5 + 1) Mod 6 = 0.
        Return (I + 1) Mod 6 <> 0 AndAlso mpicGrille(I + 1).Tag = bytTag
    End Function

    ''' <summary>
    ''' Adds each matching neighbour of L that is not already collected. L itself is added only if
    ''' it is later reached from a neighbour.
    ''' </summary>
    Public Sub VerificationAdjacenteDesIdentiques(ByVal L As Byte, ByVal bytTag As Byte)
        Dim fnHaut = Function(I As Byte) I - 6
        Dim fnBas = Function(I As Byte) I + 6
        Dim fnGauche = Function(I As Byte) I - 1
        Dim fnDroite = Function(I As Byte) I + 1

        'Vérification du haut
        If VerificationDeHaut(L, bytTag) AndAlso PasDansLaCollection(fnHaut(L)) Then mcollAccumulateur.Add(fnHaut(L))

        'Vérification du bas
        If VerificationDeBas(L, bytTag) AndAlso PasDansLaCollection(fnBas(L)) Then mcollAccumulateur.Add(fnBas(L))

        'Vérification du droite
        If VerificationDeDroite(L, bytTag) AndAlso PasDansLaCollection(fnDroite(L)) Then
            mcollAccumulateur.Add(fnDroite(L))

        End If

        'Vérificaion du gauche
        If VerificationDeGauche(L, bytTag) AndAlso PasDansLaCollection(fnGauche(L)) Then mcollAccumulateur.Add(fnGauche(L))
    End Sub

    ''' <summary>
    ''' Grows mcollAccumulateur until a pass adds nothing. Collection indices start at 1, which is
    ''' why the first pass starts at 1. With no matching neighbour the loop never runs and the
    ''' result is False.
    ''' </summary>
    Public Function VerificationRecursiveDeToutLesÉlémentIdentiqueEnContact(ByVal P As Byte, ByVal bytTag As Byte) As Boolean
        'Nouvelle façon de faire par recurtion
        Dim intLastCompteInLoop As Byte
        Dim intLoopFirstCompte As Byte = 1


        'reinitialises les-variable dynamique
        mcollAccumulateur.Clear()
        VerificationAdjacenteDesIdentiques(P, bytTag)

        Do Until intLastCompteInLoop = mcollAccumulateur.Count

            'Prend le dernier conte
            intLastCompteInLoop = mcollAccumulateur.Count
            Dim II As Byte
            Dim K As Byte
            For K = intLoopFirstCompte To intLastCompteInLoop
                'Essai à chaque indexe que où elle est, qui devrait commencé au deuxieme nombre

                II = mcollAccumulateur(K) ' Convertie en byte
                VerificationAdjacenteDesIdentiques(II, bytTag)
            Next
            intLoopFirstCompte = intLastCompteInLoop
        Loop

        'Nouveau mode de retour
        VerificationRecursiveDeToutLesÉlémentIdentiqueEnContact = (mcollAccumulateur.Count > 1)
    End Function

    Public Function OursQuiPeutBouger(ByVal L As Byte) As Boolean
        Return VerificationDeHaut(L, mtagVide) Or VerificationDeBas(L, mtagVide) _
        Or VerificationDeDroite(L, mtagVide) Or VerificationDeGauche(L, mtagVide)
    End Function

    ''' <summary>
    ''' Side effect: when no bear in the group can move, every bear in it becomes a grave. The
    ''' collection is left holding the group.
    ''' </summary>
    Public Function AuMoinUnOursPeutBouger(ByVal I As Byte) As Boolean
        'Première boucle, verifie si les ours ont soit des voisin identique ou des ennemeies
        VerificationRecursiveDeToutLesÉlémentIdentiqueEnContact(I, mtagOurs)

        For Each Index As Byte In mcollAccumulateur
            If OursQuiPeutBouger(Index) Then Return True
        Next

        'No way Joe!
        For Each Index As Byte In mcollAccumulateur
            mpicGrille(Index).Tag = mtagGrave
        Next

        Return False
    End Function

    Public Function EssaieDiamand(ByVal I As Byte, ByVal sbytTag As SByte) As Boolean
        ' The result tag is set directly, with no further merge and no bear check. Example: a
        ' crystal next to two houses (12) leaves a bloc (13).
        If VerificationRecursiveDeToutLesÉlémentIdentiqueEnContact(I, sbytTag) Then
            'Si il a plusieurs element identique
            For Each Index As Byte In mcollAccumulateur
                mpicGrille(Index).Tag = mtagVide
                mpicGrille(Index).Image = My.Resources.Add5
                mintScore += 5
            Next
            If sbytTag = mtagGrosChateau Then
                mbytLevel += 1
                mpicGrille(I).Tag = mtagGrosChateau + mbytLevel
            Else
                mpicGrille(I).Tag = sbytTag + 1
            End If
            Return True
        End If

        Return False
    End Function

End Class
