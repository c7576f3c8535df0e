<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPointage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMaison = New System.Windows.Forms.Label
        Me.lblBloc = New System.Windows.Forms.Label
        Me.lblCondo = New System.Windows.Forms.Label
        Me.lblChateau = New System.Windows.Forms.Label
        Me.lblGrosChateau = New System.Windows.Forms.Label
        Me.lblOurs = New System.Windows.Forms.Label
        Me.lblTombe = New System.Windows.Forms.Label
        Me.lblRoche = New System.Windows.Forms.Label
        Me.lblPierre = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblInitial = New System.Windows.Forms.Label
        Me.lblFinal = New System.Windows.Forms.Label
        Me.lblFinDePartie = New System.Windows.Forms.Label
        Me.btnImprimer = New System.Windows.Forms.Button
        Me.btnNePasImprimer = New System.Windows.Forms.Button
        Me.picMaison = New System.Windows.Forms.PictureBox
        Me.picBloc = New System.Windows.Forms.PictureBox
        Me.picCondo = New System.Windows.Forms.PictureBox
        Me.picChateau = New System.Windows.Forms.PictureBox
        Me.picGrosChateau = New System.Windows.Forms.PictureBox
        Me.picPierre = New System.Windows.Forms.PictureBox
        Me.picRoche = New System.Windows.Forms.PictureBox
        Me.picTombe = New System.Windows.Forms.PictureBox
        Me.picOurs = New System.Windows.Forms.PictureBox
        Me.picBot1 = New System.Windows.Forms.PictureBox
        Me.picBot2 = New System.Windows.Forms.PictureBox
        Me.picBot3 = New System.Windows.Forms.PictureBox
        Me.lblBot1 = New System.Windows.Forms.Label
        Me.lblBot2 = New System.Windows.Forms.Label
        Me.lblBot3 = New System.Windows.Forms.Label
        CType(Me.picMaison, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBloc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCondo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picChateau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGrosChateau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPierre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRoche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTombe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBot3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMaison
        '
        Me.lblMaison.AutoSize = True
        Me.lblMaison.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaison.Location = New System.Drawing.Point(49, 34)
        Me.lblMaison.Name = "lblMaison"
        Me.lblMaison.Size = New System.Drawing.Size(20, 23)
        Me.lblMaison.TabIndex = 1
        Me.lblMaison.Text = "0"
        '
        'lblBloc
        '
        Me.lblBloc.AutoSize = True
        Me.lblBloc.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBloc.Location = New System.Drawing.Point(51, 72)
        Me.lblBloc.Name = "lblBloc"
        Me.lblBloc.Size = New System.Drawing.Size(20, 23)
        Me.lblBloc.TabIndex = 2
        Me.lblBloc.Text = "0"
        '
        'lblCondo
        '
        Me.lblCondo.AutoSize = True
        Me.lblCondo.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCondo.Location = New System.Drawing.Point(50, 111)
        Me.lblCondo.Name = "lblCondo"
        Me.lblCondo.Size = New System.Drawing.Size(20, 23)
        Me.lblCondo.TabIndex = 3
        Me.lblCondo.Text = "0"
        '
        'lblChateau
        '
        Me.lblChateau.AutoSize = True
        Me.lblChateau.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblChateau.Location = New System.Drawing.Point(49, 149)
        Me.lblChateau.Name = "lblChateau"
        Me.lblChateau.Size = New System.Drawing.Size(20, 23)
        Me.lblChateau.TabIndex = 4
        Me.lblChateau.Text = "0"
        '
        'lblGrosChateau
        '
        Me.lblGrosChateau.AutoSize = True
        Me.lblGrosChateau.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblGrosChateau.Location = New System.Drawing.Point(49, 187)
        Me.lblGrosChateau.Name = "lblGrosChateau"
        Me.lblGrosChateau.Size = New System.Drawing.Size(20, 23)
        Me.lblGrosChateau.TabIndex = 5
        Me.lblGrosChateau.Text = "0"
        '
        'lblOurs
        '
        Me.lblOurs.AutoSize = True
        Me.lblOurs.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblOurs.Location = New System.Drawing.Point(50, 225)
        Me.lblOurs.Name = "lblOurs"
        Me.lblOurs.Size = New System.Drawing.Size(20, 23)
        Me.lblOurs.TabIndex = 7
        Me.lblOurs.Text = "0"
        '
        'lblTombe
        '
        Me.lblTombe.AutoSize = True
        Me.lblTombe.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTombe.Location = New System.Drawing.Point(49, 263)
        Me.lblTombe.Name = "lblTombe"
        Me.lblTombe.Size = New System.Drawing.Size(20, 23)
        Me.lblTombe.TabIndex = 8
        Me.lblTombe.Text = "0"
        '
        'lblRoche
        '
        Me.lblRoche.AutoSize = True
        Me.lblRoche.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblRoche.Location = New System.Drawing.Point(49, 301)
        Me.lblRoche.Name = "lblRoche"
        Me.lblRoche.Size = New System.Drawing.Size(20, 23)
        Me.lblRoche.TabIndex = 9
        Me.lblRoche.Text = "0"
        '
        'lblPierre
        '
        Me.lblPierre.AutoSize = True
        Me.lblPierre.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblPierre.Location = New System.Drawing.Point(50, 342)
        Me.lblPierre.Name = "lblPierre"
        Me.lblPierre.Size = New System.Drawing.Size(20, 23)
        Me.lblPierre.TabIndex = 10
        Me.lblPierre.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(212, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Pointage finale"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Pointage initiale"
        '
        'lblInitial
        '
        Me.lblInitial.AutoSize = True
        Me.lblInitial.Location = New System.Drawing.Point(96, 8)
        Me.lblInitial.Name = "lblInitial"
        Me.lblInitial.Size = New System.Drawing.Size(13, 13)
        Me.lblInitial.TabIndex = 13
        Me.lblInitial.Text = "0"
        '
        'lblFinal
        '
        Me.lblFinal.AutoSize = True
        Me.lblFinal.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinal.Location = New System.Drawing.Point(212, 25)
        Me.lblFinal.Name = "lblFinal"
        Me.lblFinal.Size = New System.Drawing.Size(20, 23)
        Me.lblFinal.TabIndex = 14
        Me.lblFinal.Text = "0"
        '
        'lblFinDePartie
        '
        Me.lblFinDePartie.AutoSize = True
        Me.lblFinDePartie.Font = New System.Drawing.Font("Comic Sans MS", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinDePartie.Location = New System.Drawing.Point(33, 364)
        Me.lblFinDePartie.Name = "lblFinDePartie"
        Me.lblFinDePartie.Size = New System.Drawing.Size(205, 51)
        Me.lblFinDePartie.TabIndex = 15
        Me.lblFinDePartie.Text = "GameOver"
        '
        'btnImprimer
        '
        Me.btnImprimer.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnImprimer.Location = New System.Drawing.Point(24, 418)
        Me.btnImprimer.Name = "btnImprimer"
        Me.btnImprimer.Size = New System.Drawing.Size(75, 23)
        Me.btnImprimer.TabIndex = 16
        Me.btnImprimer.Text = "Imprimer"
        Me.btnImprimer.UseVisualStyleBackColor = True
        '
        'btnNePasImprimer
        '
        Me.btnNePasImprimer.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNePasImprimer.Location = New System.Drawing.Point(132, 418)
        Me.btnNePasImprimer.Name = "btnNePasImprimer"
        Me.btnNePasImprimer.Size = New System.Drawing.Size(121, 23)
        Me.btnNePasImprimer.TabIndex = 17
        Me.btnNePasImprimer.Text = "Ne Pas Imprimer"
        Me.btnNePasImprimer.UseVisualStyleBackColor = True
        '
        'picMaison
        '
        Me.picMaison.Image = My.Resources.Resources.house
        Me.picMaison.Location = New System.Drawing.Point(12, 25)
        Me.picMaison.Name = "picMaison"
        Me.picMaison.Size = New System.Drawing.Size(32, 32)
        Me.picMaison.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMaison.TabIndex = 0
        Me.picMaison.TabStop = False
        '
        'picBloc
        '
        Me.picBloc.Image = My.Resources.Resources.bloc
        Me.picBloc.Location = New System.Drawing.Point(12, 63)
        Me.picBloc.Name = "picBloc"
        Me.picBloc.Size = New System.Drawing.Size(32, 32)
        Me.picBloc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBloc.TabIndex = 0
        Me.picBloc.TabStop = False
        '
        'picCondo
        '
        Me.picCondo.Image = My.Resources.Resources.condo
        Me.picCondo.Location = New System.Drawing.Point(12, 102)
        Me.picCondo.Name = "picCondo"
        Me.picCondo.Size = New System.Drawing.Size(32, 32)
        Me.picCondo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCondo.TabIndex = 0
        Me.picCondo.TabStop = False
        '
        'picChateau
        '
        Me.picChateau.Image = My.Resources.Resources.castle
        Me.picChateau.Location = New System.Drawing.Point(11, 140)
        Me.picChateau.Name = "picChateau"
        Me.picChateau.Size = New System.Drawing.Size(32, 32)
        Me.picChateau.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChateau.TabIndex = 0
        Me.picChateau.TabStop = False
        '
        'picGrosChateau
        '
        Me.picGrosChateau.Image = My.Resources.Resources.bigcastle
        Me.picGrosChateau.Location = New System.Drawing.Point(11, 178)
        Me.picGrosChateau.Name = "picGrosChateau"
        Me.picGrosChateau.Size = New System.Drawing.Size(32, 32)
        Me.picGrosChateau.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picGrosChateau.TabIndex = 0
        Me.picGrosChateau.TabStop = False
        '
        'picPierre
        '
        Me.picPierre.Image = My.Resources.Resources.Stone
        Me.picPierre.Location = New System.Drawing.Point(12, 330)
        Me.picPierre.Name = "picPierre"
        Me.picPierre.Size = New System.Drawing.Size(32, 32)
        Me.picPierre.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPierre.TabIndex = 0
        Me.picPierre.TabStop = False
        '
        'picRoche
        '
        Me.picRoche.Image = My.Resources.Resources.Rock
        Me.picRoche.Location = New System.Drawing.Point(12, 292)
        Me.picRoche.Name = "picRoche"
        Me.picRoche.Size = New System.Drawing.Size(32, 32)
        Me.picRoche.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRoche.TabIndex = 0
        Me.picRoche.TabStop = False
        '
        'picTombe
        '
        Me.picTombe.Image = My.Resources.Resources.grave
        Me.picTombe.Location = New System.Drawing.Point(12, 254)
        Me.picTombe.Name = "picTombe"
        Me.picTombe.Size = New System.Drawing.Size(32, 32)
        Me.picTombe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTombe.TabIndex = 0
        Me.picTombe.TabStop = False
        '
        'picOurs
        '
        Me.picOurs.Image = My.Resources.Resources.bear
        Me.picOurs.Location = New System.Drawing.Point(12, 216)
        Me.picOurs.Name = "picOurs"
        Me.picOurs.Size = New System.Drawing.Size(32, 32)
        Me.picOurs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOurs.TabIndex = 0
        Me.picOurs.TabStop = False
        '
        'picBot1
        '
        Me.picBot1.Image = My.Resources.Resources.what
        Me.picBot1.Location = New System.Drawing.Point(176, 216)
        Me.picBot1.Name = "picBot1"
        Me.picBot1.Size = New System.Drawing.Size(32, 32)
        Me.picBot1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBot1.TabIndex = 18
        Me.picBot1.TabStop = False
        '
        'picBot2
        '
        Me.picBot2.Image = My.Resources.Resources.what
        Me.picBot2.Location = New System.Drawing.Point(176, 254)
        Me.picBot2.Name = "picBot2"
        Me.picBot2.Size = New System.Drawing.Size(32, 32)
        Me.picBot2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBot2.TabIndex = 18
        Me.picBot2.TabStop = False
        '
        'picBot3
        '
        Me.picBot3.Image = My.Resources.Resources.what
        Me.picBot3.Location = New System.Drawing.Point(176, 292)
        Me.picBot3.Name = "picBot3"
        Me.picBot3.Size = New System.Drawing.Size(32, 32)
        Me.picBot3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picBot3.TabIndex = 18
        Me.picBot3.TabStop = False
        '
        'lblBot1
        '
        Me.lblBot1.AutoSize = True
        Me.lblBot1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBot1.Location = New System.Drawing.Point(216, 225)
        Me.lblBot1.Name = "lblBot1"
        Me.lblBot1.Size = New System.Drawing.Size(20, 23)
        Me.lblBot1.TabIndex = 19
        Me.lblBot1.Text = "0"
        '
        'lblBot2
        '
        Me.lblBot2.AutoSize = True
        Me.lblBot2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBot2.Location = New System.Drawing.Point(215, 263)
        Me.lblBot2.Name = "lblBot2"
        Me.lblBot2.Size = New System.Drawing.Size(20, 23)
        Me.lblBot2.TabIndex = 20
        Me.lblBot2.Text = "0"
        '
        'lblBot3
        '
        Me.lblBot3.AutoSize = True
        Me.lblBot3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBot3.Location = New System.Drawing.Point(216, 301)
        Me.lblBot3.Name = "lblBot3"
        Me.lblBot3.Size = New System.Drawing.Size(20, 23)
        Me.lblBot3.TabIndex = 21
        Me.lblBot3.Text = "0"
        '
        'frmPointage
        '
        Me.AcceptButton = Me.btnImprimer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnNePasImprimer
        Me.ClientSize = New System.Drawing.Size(292, 453)
        Me.Controls.Add(Me.lblBot3)
        Me.Controls.Add(Me.lblBot2)
        Me.Controls.Add(Me.lblBot1)
        Me.Controls.Add(Me.picBot3)
        Me.Controls.Add(Me.picBot2)
        Me.Controls.Add(Me.picBot1)
        Me.Controls.Add(Me.btnNePasImprimer)
        Me.Controls.Add(Me.btnImprimer)
        Me.Controls.Add(Me.lblFinDePartie)
        Me.Controls.Add(Me.lblFinal)
        Me.Controls.Add(Me.lblInitial)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPierre)
        Me.Controls.Add(Me.lblRoche)
        Me.Controls.Add(Me.lblTombe)
        Me.Controls.Add(Me.lblOurs)
        Me.Controls.Add(Me.lblGrosChateau)
        Me.Controls.Add(Me.lblChateau)
        Me.Controls.Add(Me.lblCondo)
        Me.Controls.Add(Me.lblBloc)
        Me.Controls.Add(Me.lblMaison)
        Me.Controls.Add(Me.picMaison)
        Me.Controls.Add(Me.picBloc)
        Me.Controls.Add(Me.picCondo)
        Me.Controls.Add(Me.picChateau)
        Me.Controls.Add(Me.picGrosChateau)
        Me.Controls.Add(Me.picPierre)
        Me.Controls.Add(Me.picRoche)
        Me.Controls.Add(Me.picTombe)
        Me.Controls.Add(Me.picOurs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPointage"
        Me.Text = "Pointage"
        CType(Me.picMaison, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBloc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCondo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picChateau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGrosChateau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPierre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRoche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTombe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBot3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picOurs As System.Windows.Forms.PictureBox
    Friend WithEvents picGrosChateau As System.Windows.Forms.PictureBox
    Friend WithEvents picChateau As System.Windows.Forms.PictureBox
    Friend WithEvents picCondo As System.Windows.Forms.PictureBox
    Friend WithEvents picBloc As System.Windows.Forms.PictureBox
    Friend WithEvents picMaison As System.Windows.Forms.PictureBox
    Friend WithEvents picTombe As System.Windows.Forms.PictureBox
    Friend WithEvents picRoche As System.Windows.Forms.PictureBox
    Friend WithEvents picPierre As System.Windows.Forms.PictureBox
    Friend WithEvents lblMaison As System.Windows.Forms.Label
    Friend WithEvents lblBloc As System.Windows.Forms.Label
    Friend WithEvents lblCondo As System.Windows.Forms.Label
    Friend WithEvents lblChateau As System.Windows.Forms.Label
    Friend WithEvents lblGrosChateau As System.Windows.Forms.Label
    Friend WithEvents lblOurs As System.Windows.Forms.Label
    Friend WithEvents lblTombe As System.Windows.Forms.Label
    Friend WithEvents lblRoche As System.Windows.Forms.Label
    Friend WithEvents lblPierre As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblInitial As System.Windows.Forms.Label
    Friend WithEvents lblFinal As System.Windows.Forms.Label
    Friend WithEvents lblFinDePartie As System.Windows.Forms.Label
    Friend WithEvents btnImprimer As System.Windows.Forms.Button
    Friend WithEvents btnNePasImprimer As System.Windows.Forms.Button
    Friend WithEvents picBot1 As System.Windows.Forms.PictureBox
    Friend WithEvents picBot2 As System.Windows.Forms.PictureBox
    Friend WithEvents picBot3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBot1 As System.Windows.Forms.Label
    Friend WithEvents lblBot2 As System.Windows.Forms.Label
    Friend WithEvents lblBot3 As System.Windows.Forms.Label
End Class
