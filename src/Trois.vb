Option Explicit On

Public Class Trois

#Region "Mes constantes de nom --> Tags"

    ''' <summary>
    ''' A tile's Tag is its sprite index in mresSprite. Tags 5 to 7 and 12 and up have no constant
    ''' here.
    ''' </summary>
    Private Const mtagMonstre As Integer = 4
    Private Const mtagRock As Integer = 1
    Private Const mtagRobot As Integer = 3
    Private Const mtagDiamond As Integer = 2
    Private Const mtagGrass As Integer = 9
    Private Const mtagBush As Integer = 10
    Private Const mtagTree As Integer = 11
    Private Const mtagCoin As Integer = 8

#End Region

#Region "Mes variables, tableaux, collections et structures"

    Private mresSprite() As Image
    Private mpicGrille() As PictureBox
    ''' <summary>
    ''' Shared index reused by Debut, CliqueTuile and LesMonstresSePromenent, so its value doesn't
    ''' survive a call to them.
    ''' </summary>
    Private I As Byte
    Private GameOver As Boolean = False
    ''' <summary>
    ''' Shared by Combinateur and LesMonstresSePromenent. Each clears it before use.
    ''' </summary>
    Private mcollAccumulateur As New Collection
    Private mintScore As Integer

#End Region

    Private Sub Debut(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

#Region "Tableau de tous mes slides --> mresSprite"

        ' Each tag is the index of its sprite in this array, so the order must match the tag
        ' constants, from 0 (empty) to 16.
        mresSprite = New Image() {My.Resources.Vide, My.Resources.Rock, My.Resources.Diamond, My.Resources.Robot, My.Resources.Monster _
            , My.Resources.Grave, My.Resources.Cross, My.Resources.Church, My.Resources.Coin, My.Resources.Grass, My.Resources.Bush, My.Resources.Tree _
            , My.Resources.House, My.Resources.BigHouse, My.Resources.Tower, My.Resources.Castle, My.Resources.BigCastle}

#End Region

#Region "et le tableau de ma grille --> mpicGrille"

        mpicGrille = New PictureBox() {picTuile0, picTuile1, picTuile2, picTuile3, picTuile4, picTuile5 _
            , picTuile6, picTuile7, picTuile8, picTuile9, picTuile10, picTuile11, picTuile12, picTuile13 _
            , picTuile14, picTuile15, picTuile16, picTuile17, picTuile18, picTuile19, picTuile20, picTuile21 _
            , picTuile22, picTuile23, picTuile24, picTuile25, picTuile26, picTuile27, picTuile28, picTuile29 _
            , picTuile30, picTuile31, picTuile32, picTuile33, picTuile34, picTuile35}

#End Region

        For I = 0 To mpicGrille.Length - 1

            AddHandler mpicGrille(I).Click, AddressOf CliqueTuile

        Next

        ChoisirUnNouvelElement()

        'J'ajoute de l'herbe au hasard sur la grille

        For I = 0 To 20

            Randomize()
            ' Gives an index from 0 to 34.
            Dim aleatoire As Byte = Math.Floor(Rnd() * 35)
            mpicGrille(aleatoire).Tag = mtagGrass
            ' Merging right away lets three touching grass tiles already become a bush before the
            ' first draw.
            Combinateur(aleatoire)

        Next

        For I = 0 To mpicGrille.Length - 1

            mpicGrille(I).Image = mresSprite(mpicGrille(I).Tag)

        Next

    End Sub

    Private Sub ClickStockage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picStockage.Click

        If picStockage.Tag = 0 Then

            'Si je suis à 0 le deuxième est assigné au premier
            'puis je choisi un nouvel elem
            picStockage.Tag = picSuivant.Tag
            ChoisirUnNouvelElement()

        Else

            'Sinon j'echange et je prends le tag dans une variable
            Dim tagTemp As Integer = picStockage.Tag
            picStockage.Tag = picSuivant.Tag
            picSuivant.Tag = tagTemp
        End If

        picStockage.Image = mresSprite(picStockage.Tag)
        picSuivant.Image = mresSprite(picSuivant.Tag)

    End Sub

    'Gestion de mon mécanisme du jeu vidéo en gros
    'Ce qu'il y a sur ma grille
    Private Sub CliqueTuile(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If sender.tag = 0 And picSuivant.Tag <> mtagRobot Then

            ' Only grass, bush, tree and higher merge when placed.
            If picSuivant.Tag >= mtagGrass Then

                sender.tag = picSuivant.Tag
                ' Trimming the letters of "picTuile" from both ends leaves the tile number, e.g.
                ' "picTuile17" gives 17. This relies on the designer names.
                I = sender.name.ToString.Trim("p"c, "i"c, "c"c, "T"c, "u"c, "l"c, "e"c)
                Combinateur(I)

            ElseIf picSuivant.Tag = mtagMonstre Then

                sender.tag = picSuivant.Tag

            ElseIf picSuivant.Tag = mtagDiamond Then

                sender.tag = mtagRock

            End If

            ChoisirUnNouvelElement()

        ElseIf picSuivant.Tag = mtagRobot Then

            If sender.tag = mtagMonstre Then

                sender.tag = 5
                I = sender.name.ToString.Trim("p"c, "i"c, "c"c, "T"c, "u"c, "l"c, "e"c)
                Combinateur(I)
                ChoisirUnNouvelElement()

            ElseIf sender.tag <> 0 Then

                sender.tag = 0
                ' The puff image stays until tmrPouf redraws the tile from its Tag.
                sender.image = My.Resources.Pouf
                ChoisirUnNouvelElement()

            Else
                ' A robot on an empty tile is not used up and the monsters don't move.
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        ' Monsters move once after every click that used up the next item.
        LesMonstresSePromenent()
    End Sub

    Private Sub tmrPouf_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPouf.Tick

        Dim bytTuile As Byte

        For bytTuile = 0 To mpicGrille.Length - 1

            mpicGrille(bytTuile).Image = mresSprite(mpicGrille(bytTuile).Tag)

        Next

    End Sub

    Public Sub ChoisirUnNouvelElement()

        'Choisit un nouvel élément qui sera mis dans notre picture box picSuivant

        Randomize()
        ' Gives 0 to 100. The tests run in order, so the first divisor wins: 0 and 26 give a
        ' diamond, 22 a robot, 21 a tree, 6 a monster, 4 a bush and 1 grass.
        Dim aleatoire As Integer = Rnd() * 100

        If aleatoire Mod 13 = 0 Then

            picSuivant.Tag = mtagDiamond

        ElseIf aleatoire Mod 11 = 0 Then

            picSuivant.Tag = mtagRobot

        ElseIf aleatoire Mod 7 = 0 Then

            picSuivant.Tag = mtagTree

        ElseIf aleatoire Mod 3 = 0 Then

            picSuivant.Tag = mtagMonstre

        ElseIf aleatoire Mod 2 = 0 Then

            picSuivant.Tag = mtagBush
        Else

            picSuivant.Tag = mtagGrass

        End If

        picSuivant.Image = mresSprite(picSuivant.Tag)

    End Sub

    'Partie où je calcule les index en haut, en bas, à gauche, a droite

    Public Function IndexDeHaut(ByVal I As Byte) As Byte

        Return I - 6

    End Function

    Public Function IndexDeBas(ByVal I As Byte) As Byte

        Return I + 6

    End Function

    Public Function IndexDeGauche(ByVal I As Byte) As Byte

        Return I - 1

    End Function

    Public Function IndexDeDroite(ByVal I As Byte) As Byte

        Return I + 1

    End Function

    ''' <summary>
    ''' The Mod 6 test stops a match from wrapping to the end of the row above, e.g. index 6 must
    ''' not match 5.
    ''' </summary>
    Public Function IdentiqueAGauche(ByVal I As Byte) As Boolean

        'Ici je vérifie si je ne suis pas à la première case de chaque ligne
        Return I Mod 6 <> 0 AndAlso mpicGrille(I - 1).Tag = mpicGrille(I).Tag

    End Function

    Public Function IdentiqueADroite(ByVal I As Byte) As Boolean

        'Ici je vérifie si je ne suis pas à la dernière case de chaque ligne

        Return (I + 1) Mod 6 <> 0 AndAlso mpicGrille(I + 1).Tag = mpicGrille(I).Tag

    End Function

    ''' <summary>
    ''' I - 6 is computed as Integer, so it can go below 0. AndAlso keeps the Byte IndexDeHaut from
    ''' being called on the top row.
    ''' </summary>
    Public Function IdentiqueEnHaut(ByVal I As Byte) As Boolean

        'Ici je vérifie si l'index du haut est supérieur ou égal à 0

        Return I - 6 >= 0 AndAlso mpicGrille(I - 6).Tag = mpicGrille(I).Tag

    End Function

    Public Function IdentiqueEnBas(ByVal I As Byte) As Boolean

        'Ici je vérifie si l'index du bas est inférieur à la longueur totale

        Return I + 6 < mpicGrille.Length AndAlso mpicGrille(I + 6).Tag = mpicGrille(I).Tag

    End Function

    Public Function PasDansLaCollection(ByVal I As Byte) As Boolean

        Dim J As Byte
        For Each J In mcollAccumulateur
            If I = J Then
                Return False
            End If
        Next

        Return True

    End Function

    Public Function Combinateur(ByVal J As Byte) As Boolean

        Dim intCourant As Byte
        Dim I As Byte = 1
        mcollAccumulateur.Clear()
        'J'ajoute à ma collection l'index qui m'interesse

        mcollAccumulateur.Add(J)
        ' Breadth-first fill over alike neighbours. The Collection is 1-based and the loop stops
        ' when a pass adds nothing. PasDansLaCollection keeps each index from being added twice.
        While intCourant <> mcollAccumulateur.Count
            intCourant = mcollAccumulateur.Count
            For I1 As Byte = I To intCourant
                Dim I2 As Byte = mcollAccumulateur(I1)

                'Ici, je vais tester si je peux aller en haut ou pas
                If IdentiqueEnHaut(I2) AndAlso PasDansLaCollection(IndexDeHaut(I2)) Then

                    mcollAccumulateur.Add(IndexDeHaut(I2))

                End If

                'Ici, je vais tester si je peux aller en bas ou pas
                If IdentiqueEnBas(I2) AndAlso PasDansLaCollection(IndexDeBas(I2)) Then

                    mcollAccumulateur.Add(IndexDeBas(I2))

                End If

                'Ici, je vais tester si je peux aller à droite ou pas
                If IdentiqueADroite(I2) AndAlso PasDansLaCollection(IndexDeDroite(I2)) Then

                    mcollAccumulateur.Add(IndexDeDroite(I2))

                End If

                'Ici, je vais tester si je peux aller à gauche ou pas
                If IdentiqueAGauche(I2) AndAlso PasDansLaCollection(IndexDeGauche(I2)) Then

                    mcollAccumulateur.Add(IndexDeGauche(I2))

                End If

            Next
            I = intCourant

        End While

        ' Three or more alike tiles. Item 1 is J itself, so removing it keeps J, which is upgraded
        ' while the others are emptied.
        If mcollAccumulateur.Count > 2 Then

            'Efface les occurences semblables si dans la collection il y a 3 --> remove
            mcollAccumulateur.Remove(1)
            Dim aBuster As Byte
            For Each aBuster In mcollAccumulateur
                mpicGrille(aBuster).Tag = 0
                mpicGrille(aBuster).Image = My.Resources.Pouf
            Next

            If mpicGrille(J).Tag < mtagCoin Or (mpicGrille(J).Tag >= mtagGrass And mpicGrille(J).Tag < mresSprite.Length - 1) Then

                mpicGrille(J).Tag += 1
                tmrPouf.Enabled = True
                ' Calling again on the upgraded tile lets merges chain, e.g. three graves give a
                ' cross, then three crosses give a church.
                Combinateur(J)
                Return True

            End If

        End If

        Return False

    End Function

    Public Sub LesMonstresSePromenent()
        mcollAccumulateur.Clear()

        'Je parcours ma grille à la recherche de mes monstres
        For I = 0 To mpicGrille.Length - 1

            If mpicGrille(I).Tag = mtagMonstre Then

                'J'ajoute à ma collection l'index du monstre
                mcollAccumulateur.Add(I)

            End If

        Next

        'Ici j'ai ajouté tous les monstres dans ma collection

        'Je parcours ma collection
        For Each I In New ArrayList(mcollAccumulateur)

            'Tous mes monstres se font pouf, pour commencer
            mpicGrille(I).Tag = 0

            'Je choisi où je veux aller et je vais aller
            If IdentiqueADroite(I) Then

                'Je vais faire un monstre à droite de I puisque je me suis déplacé

                mpicGrille(IndexDeDroite(I)).Tag = mtagMonstre

            ElseIf IdentiqueEnHaut(I) Then

                'Je vais faire un monstre en haut de I puisque je me suis déplacé
                mpicGrille(IndexDeHaut(I)).Tag = mtagMonstre

            ElseIf IdentiqueAGauche(I) Then

                'Je vais faire un monstre à gauche de I puisque je me suis déplacé
                mpicGrille(IndexDeGauche(I)).Tag = mtagMonstre

            ElseIf IdentiqueEnBas(I) Then

                'Je vais faire un monstre en bas de I puisque je me suis déplacé
                mpicGrille(IndexDeBas(I)).Tag = mtagMonstre

            Else

                'Le monstre est bloqué, il devient une tombe
                mpicGrille(I).Tag = 5
                Combinateur(I)

            End If

            ' The paw image shows until the next tmrPouf tick redraws the tile from its Tag.
            mpicGrille(I).Image = My.Resources.Paw
        Next

    End Sub

End Class
