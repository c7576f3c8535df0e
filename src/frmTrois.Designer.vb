<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTrois
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTrois))
        Me.tmrPouf = New System.Windows.Forms.Timer(Me.components)
        Me.lblScore = New System.Windows.Forms.Label
        Me.lblAide = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dlgApercue = New System.Windows.Forms.PrintPreviewDialog
        Me.prtDocument = New System.Drawing.Printing.PrintDocument
        Me.dlgImprimer = New System.Windows.Forms.PrintDialog
        Me.picTuile0 = New System.Windows.Forms.PictureBox
        Me.picSuivant = New System.Windows.Forms.PictureBox
        Me.picTuile35 = New System.Windows.Forms.PictureBox
        Me.picTuile34 = New System.Windows.Forms.PictureBox
        Me.picTuile33 = New System.Windows.Forms.PictureBox
        Me.picTuile32 = New System.Windows.Forms.PictureBox
        Me.picTuile31 = New System.Windows.Forms.PictureBox
        Me.picTuile30 = New System.Windows.Forms.PictureBox
        Me.picTuile29 = New System.Windows.Forms.PictureBox
        Me.picTuile28 = New System.Windows.Forms.PictureBox
        Me.picTuile27 = New System.Windows.Forms.PictureBox
        Me.picTuile26 = New System.Windows.Forms.PictureBox
        Me.picTuile25 = New System.Windows.Forms.PictureBox
        Me.picTuile24 = New System.Windows.Forms.PictureBox
        Me.picTuile23 = New System.Windows.Forms.PictureBox
        Me.picTuile22 = New System.Windows.Forms.PictureBox
        Me.picTuile21 = New System.Windows.Forms.PictureBox
        Me.picTuile20 = New System.Windows.Forms.PictureBox
        Me.picTuile19 = New System.Windows.Forms.PictureBox
        Me.picTuile18 = New System.Windows.Forms.PictureBox
        Me.picTuile17 = New System.Windows.Forms.PictureBox
        Me.picTuile16 = New System.Windows.Forms.PictureBox
        Me.picTuile15 = New System.Windows.Forms.PictureBox
        Me.picTuile14 = New System.Windows.Forms.PictureBox
        Me.picTuile13 = New System.Windows.Forms.PictureBox
        Me.picTuile12 = New System.Windows.Forms.PictureBox
        Me.picTuile11 = New System.Windows.Forms.PictureBox
        Me.picTuile10 = New System.Windows.Forms.PictureBox
        Me.picTuile9 = New System.Windows.Forms.PictureBox
        Me.picTuile8 = New System.Windows.Forms.PictureBox
        Me.picTuile7 = New System.Windows.Forms.PictureBox
        Me.picTuile6 = New System.Windows.Forms.PictureBox
        Me.picTuile5 = New System.Windows.Forms.PictureBox
        Me.picTuile4 = New System.Windows.Forms.PictureBox
        Me.picTuile3 = New System.Windows.Forms.PictureBox
        Me.picTuile2 = New System.Windows.Forms.PictureBox
        Me.picTuile1 = New System.Windows.Forms.PictureBox
        Me.picStockage = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ModeTriche1 = New ModeTriche
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblMeilleurScore = New System.Windows.Forms.Label
        CType(Me.picTuile0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSuivant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTuile1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStockage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrPouf
        '
        Me.tmrPouf.Enabled = True
        Me.tmrPouf.Interval = 400
        '
        'lblScore
        '
        Me.lblScore.AutoSize = True
        Me.lblScore.Font = New System.Drawing.Font("Comic Sans MS", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScore.ForeColor = System.Drawing.Color.Blue
        Me.lblScore.Location = New System.Drawing.Point(12, 9)
        Me.lblScore.Name = "lblScore"
        Me.lblScore.Size = New System.Drawing.Size(40, 45)
        Me.lblScore.TabIndex = 40
        Me.lblScore.Text = "0"
        Me.lblScore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAide
        '
        Me.lblAide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAide.Location = New System.Drawing.Point(410, 153)
        Me.lblAide.Name = "lblAide"
        Me.lblAide.Size = New System.Drawing.Size(128, 125)
        Me.lblAide.TabIndex = 41
        Me.lblAide.Text = "Aide"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(391, 380)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 57)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "N'hésitez pas à conserver une tuile ici, il suffit de cliquer"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dlgApercue
        '
        Me.dlgApercue.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.dlgApercue.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.dlgApercue.ClientSize = New System.Drawing.Size(400, 300)
        Me.dlgApercue.Enabled = True
        Me.dlgApercue.Icon = CType(resources.GetObject("dlgApercue.Icon"), System.Drawing.Icon)
        Me.dlgApercue.Name = "PrintPreviewDialog1"
        Me.dlgApercue.Visible = False
        '
        'dlgImprimer
        '
        Me.dlgImprimer.UseEXDialog = True
        '
        'picTuile0
        '
        Me.picTuile0.BackColor = System.Drawing.Color.Transparent
        Me.picTuile0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile0.Location = New System.Drawing.Point(1, 57)
        Me.picTuile0.Name = "picTuile0"
        Me.picTuile0.Size = New System.Drawing.Size(64, 64)
        Me.picTuile0.TabIndex = 38
        Me.picTuile0.TabStop = False
        Me.picTuile0.Tag = "0"
        '
        'picSuivant
        '
        Me.picSuivant.BackColor = System.Drawing.Color.White
        Me.picSuivant.Location = New System.Drawing.Point(410, 22)
        Me.picSuivant.Name = "picSuivant"
        Me.picSuivant.Size = New System.Drawing.Size(128, 128)
        Me.picSuivant.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSuivant.TabIndex = 36
        Me.picSuivant.TabStop = False
        Me.picSuivant.Tag = "1"
        '
        'picTuile35
        '
        Me.picTuile35.BackColor = System.Drawing.Color.Transparent
        Me.picTuile35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile35.Location = New System.Drawing.Point(321, 377)
        Me.picTuile35.Name = "picTuile35"
        Me.picTuile35.Size = New System.Drawing.Size(64, 64)
        Me.picTuile35.TabIndex = 35
        Me.picTuile35.TabStop = False
        Me.picTuile35.Tag = "0"
        '
        'picTuile34
        '
        Me.picTuile34.BackColor = System.Drawing.Color.Transparent
        Me.picTuile34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile34.Location = New System.Drawing.Point(257, 377)
        Me.picTuile34.Name = "picTuile34"
        Me.picTuile34.Size = New System.Drawing.Size(64, 64)
        Me.picTuile34.TabIndex = 34
        Me.picTuile34.TabStop = False
        Me.picTuile34.Tag = "0"
        '
        'picTuile33
        '
        Me.picTuile33.BackColor = System.Drawing.Color.Transparent
        Me.picTuile33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile33.Location = New System.Drawing.Point(193, 377)
        Me.picTuile33.Name = "picTuile33"
        Me.picTuile33.Size = New System.Drawing.Size(64, 64)
        Me.picTuile33.TabIndex = 33
        Me.picTuile33.TabStop = False
        Me.picTuile33.Tag = "0"
        '
        'picTuile32
        '
        Me.picTuile32.BackColor = System.Drawing.Color.Transparent
        Me.picTuile32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile32.Location = New System.Drawing.Point(129, 377)
        Me.picTuile32.Name = "picTuile32"
        Me.picTuile32.Size = New System.Drawing.Size(64, 64)
        Me.picTuile32.TabIndex = 32
        Me.picTuile32.TabStop = False
        Me.picTuile32.Tag = "0"
        '
        'picTuile31
        '
        Me.picTuile31.BackColor = System.Drawing.Color.Transparent
        Me.picTuile31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile31.Location = New System.Drawing.Point(65, 377)
        Me.picTuile31.Name = "picTuile31"
        Me.picTuile31.Size = New System.Drawing.Size(64, 64)
        Me.picTuile31.TabIndex = 31
        Me.picTuile31.TabStop = False
        Me.picTuile31.Tag = "0"
        '
        'picTuile30
        '
        Me.picTuile30.BackColor = System.Drawing.Color.Transparent
        Me.picTuile30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile30.Location = New System.Drawing.Point(1, 377)
        Me.picTuile30.Name = "picTuile30"
        Me.picTuile30.Size = New System.Drawing.Size(64, 64)
        Me.picTuile30.TabIndex = 30
        Me.picTuile30.TabStop = False
        Me.picTuile30.Tag = "0"
        '
        'picTuile29
        '
        Me.picTuile29.BackColor = System.Drawing.Color.Transparent
        Me.picTuile29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile29.Location = New System.Drawing.Point(321, 313)
        Me.picTuile29.Name = "picTuile29"
        Me.picTuile29.Size = New System.Drawing.Size(64, 64)
        Me.picTuile29.TabIndex = 29
        Me.picTuile29.TabStop = False
        Me.picTuile29.Tag = "0"
        '
        'picTuile28
        '
        Me.picTuile28.BackColor = System.Drawing.Color.Transparent
        Me.picTuile28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile28.Location = New System.Drawing.Point(257, 313)
        Me.picTuile28.Name = "picTuile28"
        Me.picTuile28.Size = New System.Drawing.Size(64, 64)
        Me.picTuile28.TabIndex = 28
        Me.picTuile28.TabStop = False
        Me.picTuile28.Tag = "0"
        '
        'picTuile27
        '
        Me.picTuile27.BackColor = System.Drawing.Color.Transparent
        Me.picTuile27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile27.Location = New System.Drawing.Point(193, 313)
        Me.picTuile27.Name = "picTuile27"
        Me.picTuile27.Size = New System.Drawing.Size(64, 64)
        Me.picTuile27.TabIndex = 27
        Me.picTuile27.TabStop = False
        Me.picTuile27.Tag = "0"
        '
        'picTuile26
        '
        Me.picTuile26.BackColor = System.Drawing.Color.Transparent
        Me.picTuile26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile26.Location = New System.Drawing.Point(129, 313)
        Me.picTuile26.Name = "picTuile26"
        Me.picTuile26.Size = New System.Drawing.Size(64, 64)
        Me.picTuile26.TabIndex = 26
        Me.picTuile26.TabStop = False
        Me.picTuile26.Tag = "0"
        '
        'picTuile25
        '
        Me.picTuile25.BackColor = System.Drawing.Color.Transparent
        Me.picTuile25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile25.Location = New System.Drawing.Point(65, 313)
        Me.picTuile25.Name = "picTuile25"
        Me.picTuile25.Size = New System.Drawing.Size(64, 64)
        Me.picTuile25.TabIndex = 25
        Me.picTuile25.TabStop = False
        Me.picTuile25.Tag = "0"
        '
        'picTuile24
        '
        Me.picTuile24.BackColor = System.Drawing.Color.Transparent
        Me.picTuile24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile24.Location = New System.Drawing.Point(1, 313)
        Me.picTuile24.Name = "picTuile24"
        Me.picTuile24.Size = New System.Drawing.Size(64, 64)
        Me.picTuile24.TabIndex = 24
        Me.picTuile24.TabStop = False
        Me.picTuile24.Tag = "0"
        '
        'picTuile23
        '
        Me.picTuile23.BackColor = System.Drawing.Color.Transparent
        Me.picTuile23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile23.Location = New System.Drawing.Point(321, 249)
        Me.picTuile23.Name = "picTuile23"
        Me.picTuile23.Size = New System.Drawing.Size(64, 64)
        Me.picTuile23.TabIndex = 23
        Me.picTuile23.TabStop = False
        Me.picTuile23.Tag = "0"
        '
        'picTuile22
        '
        Me.picTuile22.BackColor = System.Drawing.Color.Transparent
        Me.picTuile22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile22.Location = New System.Drawing.Point(257, 249)
        Me.picTuile22.Name = "picTuile22"
        Me.picTuile22.Size = New System.Drawing.Size(64, 64)
        Me.picTuile22.TabIndex = 22
        Me.picTuile22.TabStop = False
        Me.picTuile22.Tag = "0"
        '
        'picTuile21
        '
        Me.picTuile21.BackColor = System.Drawing.Color.Transparent
        Me.picTuile21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile21.Location = New System.Drawing.Point(193, 249)
        Me.picTuile21.Name = "picTuile21"
        Me.picTuile21.Size = New System.Drawing.Size(64, 64)
        Me.picTuile21.TabIndex = 21
        Me.picTuile21.TabStop = False
        Me.picTuile21.Tag = "0"
        '
        'picTuile20
        '
        Me.picTuile20.BackColor = System.Drawing.Color.Transparent
        Me.picTuile20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile20.Location = New System.Drawing.Point(129, 249)
        Me.picTuile20.Name = "picTuile20"
        Me.picTuile20.Size = New System.Drawing.Size(64, 64)
        Me.picTuile20.TabIndex = 20
        Me.picTuile20.TabStop = False
        Me.picTuile20.Tag = "0"
        '
        'picTuile19
        '
        Me.picTuile19.BackColor = System.Drawing.Color.Transparent
        Me.picTuile19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile19.Location = New System.Drawing.Point(65, 249)
        Me.picTuile19.Name = "picTuile19"
        Me.picTuile19.Size = New System.Drawing.Size(64, 64)
        Me.picTuile19.TabIndex = 19
        Me.picTuile19.TabStop = False
        Me.picTuile19.Tag = "0"
        '
        'picTuile18
        '
        Me.picTuile18.BackColor = System.Drawing.Color.Transparent
        Me.picTuile18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile18.Location = New System.Drawing.Point(1, 249)
        Me.picTuile18.Name = "picTuile18"
        Me.picTuile18.Size = New System.Drawing.Size(64, 64)
        Me.picTuile18.TabIndex = 18
        Me.picTuile18.TabStop = False
        Me.picTuile18.Tag = "0"
        '
        'picTuile17
        '
        Me.picTuile17.BackColor = System.Drawing.Color.Transparent
        Me.picTuile17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile17.Location = New System.Drawing.Point(321, 185)
        Me.picTuile17.Name = "picTuile17"
        Me.picTuile17.Size = New System.Drawing.Size(64, 64)
        Me.picTuile17.TabIndex = 17
        Me.picTuile17.TabStop = False
        Me.picTuile17.Tag = "0"
        '
        'picTuile16
        '
        Me.picTuile16.BackColor = System.Drawing.Color.Transparent
        Me.picTuile16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile16.Location = New System.Drawing.Point(257, 185)
        Me.picTuile16.Name = "picTuile16"
        Me.picTuile16.Size = New System.Drawing.Size(64, 64)
        Me.picTuile16.TabIndex = 16
        Me.picTuile16.TabStop = False
        Me.picTuile16.Tag = "0"
        '
        'picTuile15
        '
        Me.picTuile15.BackColor = System.Drawing.Color.Transparent
        Me.picTuile15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile15.Location = New System.Drawing.Point(193, 185)
        Me.picTuile15.Name = "picTuile15"
        Me.picTuile15.Size = New System.Drawing.Size(64, 64)
        Me.picTuile15.TabIndex = 15
        Me.picTuile15.TabStop = False
        Me.picTuile15.Tag = "0"
        '
        'picTuile14
        '
        Me.picTuile14.BackColor = System.Drawing.Color.Transparent
        Me.picTuile14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile14.Location = New System.Drawing.Point(129, 185)
        Me.picTuile14.Name = "picTuile14"
        Me.picTuile14.Size = New System.Drawing.Size(64, 64)
        Me.picTuile14.TabIndex = 14
        Me.picTuile14.TabStop = False
        Me.picTuile14.Tag = "0"
        '
        'picTuile13
        '
        Me.picTuile13.BackColor = System.Drawing.Color.Transparent
        Me.picTuile13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile13.Location = New System.Drawing.Point(65, 185)
        Me.picTuile13.Name = "picTuile13"
        Me.picTuile13.Size = New System.Drawing.Size(64, 64)
        Me.picTuile13.TabIndex = 13
        Me.picTuile13.TabStop = False
        Me.picTuile13.Tag = "0"
        '
        'picTuile12
        '
        Me.picTuile12.BackColor = System.Drawing.Color.Transparent
        Me.picTuile12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile12.Location = New System.Drawing.Point(1, 185)
        Me.picTuile12.Name = "picTuile12"
        Me.picTuile12.Size = New System.Drawing.Size(64, 64)
        Me.picTuile12.TabIndex = 12
        Me.picTuile12.TabStop = False
        Me.picTuile12.Tag = "0"
        '
        'picTuile11
        '
        Me.picTuile11.BackColor = System.Drawing.Color.Transparent
        Me.picTuile11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile11.Location = New System.Drawing.Point(321, 121)
        Me.picTuile11.Name = "picTuile11"
        Me.picTuile11.Size = New System.Drawing.Size(64, 64)
        Me.picTuile11.TabIndex = 11
        Me.picTuile11.TabStop = False
        Me.picTuile11.Tag = "0"
        '
        'picTuile10
        '
        Me.picTuile10.BackColor = System.Drawing.Color.Transparent
        Me.picTuile10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile10.Location = New System.Drawing.Point(257, 121)
        Me.picTuile10.Name = "picTuile10"
        Me.picTuile10.Size = New System.Drawing.Size(64, 64)
        Me.picTuile10.TabIndex = 10
        Me.picTuile10.TabStop = False
        Me.picTuile10.Tag = "0"
        '
        'picTuile9
        '
        Me.picTuile9.BackColor = System.Drawing.Color.Transparent
        Me.picTuile9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile9.Location = New System.Drawing.Point(193, 121)
        Me.picTuile9.Name = "picTuile9"
        Me.picTuile9.Size = New System.Drawing.Size(64, 64)
        Me.picTuile9.TabIndex = 9
        Me.picTuile9.TabStop = False
        Me.picTuile9.Tag = "0"
        '
        'picTuile8
        '
        Me.picTuile8.BackColor = System.Drawing.Color.Transparent
        Me.picTuile8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile8.Location = New System.Drawing.Point(129, 121)
        Me.picTuile8.Name = "picTuile8"
        Me.picTuile8.Size = New System.Drawing.Size(64, 64)
        Me.picTuile8.TabIndex = 8
        Me.picTuile8.TabStop = False
        Me.picTuile8.Tag = "0"
        '
        'picTuile7
        '
        Me.picTuile7.BackColor = System.Drawing.Color.Transparent
        Me.picTuile7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile7.Location = New System.Drawing.Point(65, 121)
        Me.picTuile7.Name = "picTuile7"
        Me.picTuile7.Size = New System.Drawing.Size(64, 64)
        Me.picTuile7.TabIndex = 7
        Me.picTuile7.TabStop = False
        Me.picTuile7.Tag = "0"
        '
        'picTuile6
        '
        Me.picTuile6.BackColor = System.Drawing.Color.Transparent
        Me.picTuile6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile6.Location = New System.Drawing.Point(1, 121)
        Me.picTuile6.Name = "picTuile6"
        Me.picTuile6.Size = New System.Drawing.Size(64, 64)
        Me.picTuile6.TabIndex = 6
        Me.picTuile6.TabStop = False
        Me.picTuile6.Tag = "0"
        '
        'picTuile5
        '
        Me.picTuile5.BackColor = System.Drawing.Color.Transparent
        Me.picTuile5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile5.Location = New System.Drawing.Point(321, 57)
        Me.picTuile5.Name = "picTuile5"
        Me.picTuile5.Size = New System.Drawing.Size(64, 64)
        Me.picTuile5.TabIndex = 5
        Me.picTuile5.TabStop = False
        Me.picTuile5.Tag = "0"
        '
        'picTuile4
        '
        Me.picTuile4.BackColor = System.Drawing.Color.Transparent
        Me.picTuile4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile4.Location = New System.Drawing.Point(257, 57)
        Me.picTuile4.Name = "picTuile4"
        Me.picTuile4.Size = New System.Drawing.Size(64, 64)
        Me.picTuile4.TabIndex = 4
        Me.picTuile4.TabStop = False
        Me.picTuile4.Tag = "0"
        '
        'picTuile3
        '
        Me.picTuile3.BackColor = System.Drawing.Color.Transparent
        Me.picTuile3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile3.Location = New System.Drawing.Point(193, 57)
        Me.picTuile3.Name = "picTuile3"
        Me.picTuile3.Size = New System.Drawing.Size(64, 64)
        Me.picTuile3.TabIndex = 3
        Me.picTuile3.TabStop = False
        Me.picTuile3.Tag = "0"
        '
        'picTuile2
        '
        Me.picTuile2.BackColor = System.Drawing.Color.Transparent
        Me.picTuile2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile2.Location = New System.Drawing.Point(129, 57)
        Me.picTuile2.Name = "picTuile2"
        Me.picTuile2.Size = New System.Drawing.Size(64, 64)
        Me.picTuile2.TabIndex = 2
        Me.picTuile2.TabStop = False
        Me.picTuile2.Tag = "0"
        '
        'picTuile1
        '
        Me.picTuile1.BackColor = System.Drawing.Color.Transparent
        Me.picTuile1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTuile1.Location = New System.Drawing.Point(65, 57)
        Me.picTuile1.Name = "picTuile1"
        Me.picTuile1.Size = New System.Drawing.Size(64, 64)
        Me.picTuile1.TabIndex = 1
        Me.picTuile1.TabStop = False
        Me.picTuile1.Tag = "0"
        '
        'picStockage
        '
        Me.picStockage.BackColor = System.Drawing.Color.White
        Me.picStockage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStockage.Location = New System.Drawing.Point(391, 281)
        Me.picStockage.Name = "picStockage"
        Me.picStockage.Size = New System.Drawing.Size(96, 96)
        Me.picStockage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picStockage.TabIndex = 0
        Me.picStockage.TabStop = False
        Me.picStockage.Tag = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(422, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Pièce suivante à placer"
        '
        'ModeTriche1
        '
        Me.ModeTriche1.BackColor = System.Drawing.Color.DarkOrange
        Me.ModeTriche1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ModeTriche1.Actif = True
        Me.ModeTriche1.Location = New System.Drawing.Point(497, 429)
        Me.ModeTriche1.Name = "ModeTriche1"
        Me.ModeTriche1.Size = New System.Drawing.Size(43, 21)
        Me.ModeTriche1.TabIndex = 43
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(205, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Meilleur Score"
        '
        'lblMeilleurScore
        '
        Me.lblMeilleurScore.AutoSize = True
        Me.lblMeilleurScore.Location = New System.Drawing.Point(285, 4)
        Me.lblMeilleurScore.Name = "lblMeilleurScore"
        Me.lblMeilleurScore.Size = New System.Drawing.Size(13, 13)
        Me.lblMeilleurScore.TabIndex = 46
        Me.lblMeilleurScore.Text = "0"
        '
        'frmTrois
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.YellowGreen
        Me.ClientSize = New System.Drawing.Size(542, 453)
        Me.Controls.Add(Me.lblMeilleurScore)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ModeTriche1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAide)
        Me.Controls.Add(Me.lblScore)
        Me.Controls.Add(Me.picTuile0)
        Me.Controls.Add(Me.picSuivant)
        Me.Controls.Add(Me.picTuile35)
        Me.Controls.Add(Me.picTuile34)
        Me.Controls.Add(Me.picTuile33)
        Me.Controls.Add(Me.picTuile32)
        Me.Controls.Add(Me.picTuile31)
        Me.Controls.Add(Me.picTuile30)
        Me.Controls.Add(Me.picTuile29)
        Me.Controls.Add(Me.picTuile28)
        Me.Controls.Add(Me.picTuile27)
        Me.Controls.Add(Me.picTuile26)
        Me.Controls.Add(Me.picTuile25)
        Me.Controls.Add(Me.picTuile24)
        Me.Controls.Add(Me.picTuile23)
        Me.Controls.Add(Me.picTuile22)
        Me.Controls.Add(Me.picTuile21)
        Me.Controls.Add(Me.picTuile20)
        Me.Controls.Add(Me.picTuile19)
        Me.Controls.Add(Me.picTuile18)
        Me.Controls.Add(Me.picTuile17)
        Me.Controls.Add(Me.picTuile16)
        Me.Controls.Add(Me.picTuile15)
        Me.Controls.Add(Me.picTuile14)
        Me.Controls.Add(Me.picTuile13)
        Me.Controls.Add(Me.picTuile12)
        Me.Controls.Add(Me.picTuile11)
        Me.Controls.Add(Me.picTuile10)
        Me.Controls.Add(Me.picTuile9)
        Me.Controls.Add(Me.picTuile8)
        Me.Controls.Add(Me.picTuile7)
        Me.Controls.Add(Me.picTuile6)
        Me.Controls.Add(Me.picTuile5)
        Me.Controls.Add(Me.picTuile4)
        Me.Controls.Add(Me.picTuile3)
        Me.Controls.Add(Me.picTuile2)
        Me.Controls.Add(Me.picTuile1)
        Me.Controls.Add(Me.picStockage)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTrois"
        Me.Text = "TroisPtitsOurs"
        CType(Me.picTuile0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSuivant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTuile1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStockage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picStockage As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile1 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile2 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile3 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile4 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile5 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile11 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile10 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile9 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile8 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile7 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile6 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile17 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile16 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile15 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile14 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile13 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile12 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile23 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile22 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile21 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile20 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile19 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile18 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile29 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile28 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile27 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile26 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile25 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile24 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile35 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile34 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile33 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile32 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile31 As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile30 As System.Windows.Forms.PictureBox
    Friend WithEvents picSuivant As System.Windows.Forms.PictureBox
    Friend WithEvents picTuile0 As System.Windows.Forms.PictureBox
    Friend WithEvents tmrPouf As System.Windows.Forms.Timer
    Friend WithEvents lblScore As System.Windows.Forms.Label
    Friend WithEvents lblAide As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Friend WithEvents dlgApercue As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents prtDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents dlgImprimer As System.Windows.Forms.PrintDialog
    Friend WithEvents ModeTriche1 As ModeTriche
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMeilleurScore As System.Windows.Forms.Label

End Class
