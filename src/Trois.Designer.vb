<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Trois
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
        Me.tmrPouf = New System.Windows.Forms.Timer(Me.components)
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
        Me.tmrPouf.Interval = 250
        '
        'picTuile0
        '
        Me.picTuile0.BackColor = System.Drawing.Color.Transparent
        Me.picTuile0.Location = New System.Drawing.Point(0, 0)
        Me.picTuile0.Name = "picTuile0"
        Me.picTuile0.Size = New System.Drawing.Size(64, 64)
        Me.picTuile0.TabIndex = 38
        Me.picTuile0.TabStop = False
        Me.picTuile0.Tag = "0"
        '
        'picSuivant
        '
        Me.picSuivant.BackColor = System.Drawing.Color.White
        Me.picSuivant.Location = New System.Drawing.Point(434, 12)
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
        Me.picTuile35.Location = New System.Drawing.Point(320, 320)
        Me.picTuile35.Name = "picTuile35"
        Me.picTuile35.Size = New System.Drawing.Size(64, 64)
        Me.picTuile35.TabIndex = 35
        Me.picTuile35.TabStop = False
        Me.picTuile35.Tag = "0"
        '
        'picTuile34
        '
        Me.picTuile34.BackColor = System.Drawing.Color.Transparent
        Me.picTuile34.Location = New System.Drawing.Point(256, 320)
        Me.picTuile34.Name = "picTuile34"
        Me.picTuile34.Size = New System.Drawing.Size(64, 64)
        Me.picTuile34.TabIndex = 34
        Me.picTuile34.TabStop = False
        Me.picTuile34.Tag = "0"
        '
        'picTuile33
        '
        Me.picTuile33.BackColor = System.Drawing.Color.Transparent
        Me.picTuile33.Location = New System.Drawing.Point(192, 320)
        Me.picTuile33.Name = "picTuile33"
        Me.picTuile33.Size = New System.Drawing.Size(64, 64)
        Me.picTuile33.TabIndex = 33
        Me.picTuile33.TabStop = False
        Me.picTuile33.Tag = "0"
        '
        'picTuile32
        '
        Me.picTuile32.BackColor = System.Drawing.Color.Transparent
        Me.picTuile32.Location = New System.Drawing.Point(128, 320)
        Me.picTuile32.Name = "picTuile32"
        Me.picTuile32.Size = New System.Drawing.Size(64, 64)
        Me.picTuile32.TabIndex = 32
        Me.picTuile32.TabStop = False
        Me.picTuile32.Tag = "0"
        '
        'picTuile31
        '
        Me.picTuile31.BackColor = System.Drawing.Color.Transparent
        Me.picTuile31.Location = New System.Drawing.Point(64, 320)
        Me.picTuile31.Name = "picTuile31"
        Me.picTuile31.Size = New System.Drawing.Size(64, 64)
        Me.picTuile31.TabIndex = 31
        Me.picTuile31.TabStop = False
        Me.picTuile31.Tag = "0"
        '
        'picTuile30
        '
        Me.picTuile30.BackColor = System.Drawing.Color.Transparent
        Me.picTuile30.Location = New System.Drawing.Point(0, 320)
        Me.picTuile30.Name = "picTuile30"
        Me.picTuile30.Size = New System.Drawing.Size(64, 64)
        Me.picTuile30.TabIndex = 30
        Me.picTuile30.TabStop = False
        Me.picTuile30.Tag = "0"
        '
        'picTuile29
        '
        Me.picTuile29.BackColor = System.Drawing.Color.Transparent
        Me.picTuile29.Location = New System.Drawing.Point(320, 256)
        Me.picTuile29.Name = "picTuile29"
        Me.picTuile29.Size = New System.Drawing.Size(64, 64)
        Me.picTuile29.TabIndex = 29
        Me.picTuile29.TabStop = False
        Me.picTuile29.Tag = "0"
        '
        'picTuile28
        '
        Me.picTuile28.BackColor = System.Drawing.Color.Transparent
        Me.picTuile28.Location = New System.Drawing.Point(256, 256)
        Me.picTuile28.Name = "picTuile28"
        Me.picTuile28.Size = New System.Drawing.Size(64, 64)
        Me.picTuile28.TabIndex = 28
        Me.picTuile28.TabStop = False
        Me.picTuile28.Tag = "0"
        '
        'picTuile27
        '
        Me.picTuile27.BackColor = System.Drawing.Color.Transparent
        Me.picTuile27.Location = New System.Drawing.Point(192, 256)
        Me.picTuile27.Name = "picTuile27"
        Me.picTuile27.Size = New System.Drawing.Size(64, 64)
        Me.picTuile27.TabIndex = 27
        Me.picTuile27.TabStop = False
        Me.picTuile27.Tag = "0"
        '
        'picTuile26
        '
        Me.picTuile26.BackColor = System.Drawing.Color.Transparent
        Me.picTuile26.Location = New System.Drawing.Point(128, 256)
        Me.picTuile26.Name = "picTuile26"
        Me.picTuile26.Size = New System.Drawing.Size(64, 64)
        Me.picTuile26.TabIndex = 26
        Me.picTuile26.TabStop = False
        Me.picTuile26.Tag = "0"
        '
        'picTuile25
        '
        Me.picTuile25.BackColor = System.Drawing.Color.Transparent
        Me.picTuile25.Location = New System.Drawing.Point(64, 256)
        Me.picTuile25.Name = "picTuile25"
        Me.picTuile25.Size = New System.Drawing.Size(64, 64)
        Me.picTuile25.TabIndex = 25
        Me.picTuile25.TabStop = False
        Me.picTuile25.Tag = "0"
        '
        'picTuile24
        '
        Me.picTuile24.BackColor = System.Drawing.Color.Transparent
        Me.picTuile24.Location = New System.Drawing.Point(0, 256)
        Me.picTuile24.Name = "picTuile24"
        Me.picTuile24.Size = New System.Drawing.Size(64, 64)
        Me.picTuile24.TabIndex = 24
        Me.picTuile24.TabStop = False
        Me.picTuile24.Tag = "0"
        '
        'picTuile23
        '
        Me.picTuile23.BackColor = System.Drawing.Color.Transparent
        Me.picTuile23.Location = New System.Drawing.Point(320, 192)
        Me.picTuile23.Name = "picTuile23"
        Me.picTuile23.Size = New System.Drawing.Size(64, 64)
        Me.picTuile23.TabIndex = 23
        Me.picTuile23.TabStop = False
        Me.picTuile23.Tag = "0"
        '
        'picTuile22
        '
        Me.picTuile22.BackColor = System.Drawing.Color.Transparent
        Me.picTuile22.Location = New System.Drawing.Point(256, 192)
        Me.picTuile22.Name = "picTuile22"
        Me.picTuile22.Size = New System.Drawing.Size(64, 64)
        Me.picTuile22.TabIndex = 22
        Me.picTuile22.TabStop = False
        Me.picTuile22.Tag = "0"
        '
        'picTuile21
        '
        Me.picTuile21.BackColor = System.Drawing.Color.Transparent
        Me.picTuile21.Location = New System.Drawing.Point(192, 192)
        Me.picTuile21.Name = "picTuile21"
        Me.picTuile21.Size = New System.Drawing.Size(64, 64)
        Me.picTuile21.TabIndex = 21
        Me.picTuile21.TabStop = False
        Me.picTuile21.Tag = "0"
        '
        'picTuile20
        '
        Me.picTuile20.BackColor = System.Drawing.Color.Transparent
        Me.picTuile20.Location = New System.Drawing.Point(128, 192)
        Me.picTuile20.Name = "picTuile20"
        Me.picTuile20.Size = New System.Drawing.Size(64, 64)
        Me.picTuile20.TabIndex = 20
        Me.picTuile20.TabStop = False
        Me.picTuile20.Tag = "0"
        '
        'picTuile19
        '
        Me.picTuile19.BackColor = System.Drawing.Color.Transparent
        Me.picTuile19.Location = New System.Drawing.Point(64, 192)
        Me.picTuile19.Name = "picTuile19"
        Me.picTuile19.Size = New System.Drawing.Size(64, 64)
        Me.picTuile19.TabIndex = 19
        Me.picTuile19.TabStop = False
        Me.picTuile19.Tag = "0"
        '
        'picTuile18
        '
        Me.picTuile18.BackColor = System.Drawing.Color.Transparent
        Me.picTuile18.Location = New System.Drawing.Point(0, 192)
        Me.picTuile18.Name = "picTuile18"
        Me.picTuile18.Size = New System.Drawing.Size(64, 64)
        Me.picTuile18.TabIndex = 18
        Me.picTuile18.TabStop = False
        Me.picTuile18.Tag = "0"
        '
        'picTuile17
        '
        Me.picTuile17.BackColor = System.Drawing.Color.Transparent
        Me.picTuile17.Location = New System.Drawing.Point(320, 128)
        Me.picTuile17.Name = "picTuile17"
        Me.picTuile17.Size = New System.Drawing.Size(64, 64)
        Me.picTuile17.TabIndex = 17
        Me.picTuile17.TabStop = False
        Me.picTuile17.Tag = "0"
        '
        'picTuile16
        '
        Me.picTuile16.BackColor = System.Drawing.Color.Transparent
        Me.picTuile16.Location = New System.Drawing.Point(256, 128)
        Me.picTuile16.Name = "picTuile16"
        Me.picTuile16.Size = New System.Drawing.Size(64, 64)
        Me.picTuile16.TabIndex = 16
        Me.picTuile16.TabStop = False
        Me.picTuile16.Tag = "0"
        '
        'picTuile15
        '
        Me.picTuile15.BackColor = System.Drawing.Color.Transparent
        Me.picTuile15.Location = New System.Drawing.Point(192, 128)
        Me.picTuile15.Name = "picTuile15"
        Me.picTuile15.Size = New System.Drawing.Size(64, 64)
        Me.picTuile15.TabIndex = 15
        Me.picTuile15.TabStop = False
        Me.picTuile15.Tag = "0"
        '
        'picTuile14
        '
        Me.picTuile14.BackColor = System.Drawing.Color.Transparent
        Me.picTuile14.Location = New System.Drawing.Point(128, 128)
        Me.picTuile14.Name = "picTuile14"
        Me.picTuile14.Size = New System.Drawing.Size(64, 64)
        Me.picTuile14.TabIndex = 14
        Me.picTuile14.TabStop = False
        Me.picTuile14.Tag = "0"
        '
        'picTuile13
        '
        Me.picTuile13.BackColor = System.Drawing.Color.Transparent
        Me.picTuile13.Location = New System.Drawing.Point(64, 128)
        Me.picTuile13.Name = "picTuile13"
        Me.picTuile13.Size = New System.Drawing.Size(64, 64)
        Me.picTuile13.TabIndex = 13
        Me.picTuile13.TabStop = False
        Me.picTuile13.Tag = "0"
        '
        'picTuile12
        '
        Me.picTuile12.BackColor = System.Drawing.Color.Transparent
        Me.picTuile12.Location = New System.Drawing.Point(0, 128)
        Me.picTuile12.Name = "picTuile12"
        Me.picTuile12.Size = New System.Drawing.Size(64, 64)
        Me.picTuile12.TabIndex = 12
        Me.picTuile12.TabStop = False
        Me.picTuile12.Tag = "0"
        '
        'picTuile11
        '
        Me.picTuile11.BackColor = System.Drawing.Color.Transparent
        Me.picTuile11.Location = New System.Drawing.Point(320, 64)
        Me.picTuile11.Name = "picTuile11"
        Me.picTuile11.Size = New System.Drawing.Size(64, 64)
        Me.picTuile11.TabIndex = 11
        Me.picTuile11.TabStop = False
        Me.picTuile11.Tag = "0"
        '
        'picTuile10
        '
        Me.picTuile10.BackColor = System.Drawing.Color.Transparent
        Me.picTuile10.Location = New System.Drawing.Point(256, 64)
        Me.picTuile10.Name = "picTuile10"
        Me.picTuile10.Size = New System.Drawing.Size(64, 64)
        Me.picTuile10.TabIndex = 10
        Me.picTuile10.TabStop = False
        Me.picTuile10.Tag = "0"
        '
        'picTuile9
        '
        Me.picTuile9.BackColor = System.Drawing.Color.Transparent
        Me.picTuile9.Location = New System.Drawing.Point(192, 64)
        Me.picTuile9.Name = "picTuile9"
        Me.picTuile9.Size = New System.Drawing.Size(64, 64)
        Me.picTuile9.TabIndex = 9
        Me.picTuile9.TabStop = False
        Me.picTuile9.Tag = "0"
        '
        'picTuile8
        '
        Me.picTuile8.BackColor = System.Drawing.Color.Transparent
        Me.picTuile8.Location = New System.Drawing.Point(128, 64)
        Me.picTuile8.Name = "picTuile8"
        Me.picTuile8.Size = New System.Drawing.Size(64, 64)
        Me.picTuile8.TabIndex = 8
        Me.picTuile8.TabStop = False
        Me.picTuile8.Tag = "0"
        '
        'picTuile7
        '
        Me.picTuile7.BackColor = System.Drawing.Color.Transparent
        Me.picTuile7.Location = New System.Drawing.Point(64, 64)
        Me.picTuile7.Name = "picTuile7"
        Me.picTuile7.Size = New System.Drawing.Size(64, 64)
        Me.picTuile7.TabIndex = 7
        Me.picTuile7.TabStop = False
        Me.picTuile7.Tag = "0"
        '
        'picTuile6
        '
        Me.picTuile6.BackColor = System.Drawing.Color.Transparent
        Me.picTuile6.Location = New System.Drawing.Point(0, 64)
        Me.picTuile6.Name = "picTuile6"
        Me.picTuile6.Size = New System.Drawing.Size(64, 64)
        Me.picTuile6.TabIndex = 6
        Me.picTuile6.TabStop = False
        Me.picTuile6.Tag = "0"
        '
        'picTuile5
        '
        Me.picTuile5.BackColor = System.Drawing.Color.Transparent
        Me.picTuile5.Location = New System.Drawing.Point(320, 0)
        Me.picTuile5.Name = "picTuile5"
        Me.picTuile5.Size = New System.Drawing.Size(64, 64)
        Me.picTuile5.TabIndex = 5
        Me.picTuile5.TabStop = False
        Me.picTuile5.Tag = "0"
        '
        'picTuile4
        '
        Me.picTuile4.BackColor = System.Drawing.Color.Transparent
        Me.picTuile4.Location = New System.Drawing.Point(256, 0)
        Me.picTuile4.Name = "picTuile4"
        Me.picTuile4.Size = New System.Drawing.Size(64, 64)
        Me.picTuile4.TabIndex = 4
        Me.picTuile4.TabStop = False
        Me.picTuile4.Tag = "0"
        '
        'picTuile3
        '
        Me.picTuile3.BackColor = System.Drawing.Color.Transparent
        Me.picTuile3.Location = New System.Drawing.Point(192, 0)
        Me.picTuile3.Name = "picTuile3"
        Me.picTuile3.Size = New System.Drawing.Size(64, 64)
        Me.picTuile3.TabIndex = 3
        Me.picTuile3.TabStop = False
        Me.picTuile3.Tag = "0"
        '
        'picTuile2
        '
        Me.picTuile2.BackColor = System.Drawing.Color.Transparent
        Me.picTuile2.Location = New System.Drawing.Point(128, 0)
        Me.picTuile2.Name = "picTuile2"
        Me.picTuile2.Size = New System.Drawing.Size(64, 64)
        Me.picTuile2.TabIndex = 2
        Me.picTuile2.TabStop = False
        Me.picTuile2.Tag = "0"
        '
        'picTuile1
        '
        Me.picTuile1.BackColor = System.Drawing.Color.Transparent
        Me.picTuile1.Location = New System.Drawing.Point(64, 0)
        Me.picTuile1.Name = "picTuile1"
        Me.picTuile1.Size = New System.Drawing.Size(64, 64)
        Me.picTuile1.TabIndex = 1
        Me.picTuile1.TabStop = False
        Me.picTuile1.Tag = "0"
        '
        'picStockage
        '
        Me.picStockage.BackColor = System.Drawing.Color.White
        Me.picStockage.BackgroundImage = Global.Trois.My.Resources.Resources.Plateau
        Me.picStockage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picStockage.Location = New System.Drawing.Point(491, 307)
        Me.picStockage.Name = "picStockage"
        Me.picStockage.Size = New System.Drawing.Size(96, 96)
        Me.picStockage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picStockage.TabIndex = 0
        Me.picStockage.TabStop = False
        Me.picStockage.Tag = "0"
        '
        'Trois
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.YellowGreen
        Me.ClientSize = New System.Drawing.Size(632, 453)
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
        Me.MaximizeBox = False
        Me.Name = "Trois"
        Me.Text = "Trois ..."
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

End Class
