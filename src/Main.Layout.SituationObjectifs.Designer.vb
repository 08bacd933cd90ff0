Imports System.Net.Sockets
Imports NETXP.Win32
Imports NETXP.Library.Functions
Imports Microsoft.Win32

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Code généré par le Concepteur Windows Form "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Main))
        '
        'L_compteur
        '
        Me.L_compteur.Location = New System.Drawing.Point(8, 104)
        Me.L_compteur.Name = "L_compteur"
        Me.L_compteur.Size = New System.Drawing.Size(320, 40)
        Me.L_compteur.TabIndex = 4
        Me.L_compteur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_dateArret
        '
        Me.L_dateArret.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.L_dateArret.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_dateArret.Location = New System.Drawing.Point(0, 56)
        Me.L_dateArret.Name = "L_dateArret"
        Me.L_dateArret.Size = New System.Drawing.Size(336, 24)
        Me.L_dateArret.TabIndex = 0
        Me.L_dateArret.Text = "XXXXX"
        Me.L_dateArret.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TP_intro
        '
        Me.TP_intro.Controls.Add(Me.RAC_mesInfos)
        Me.TP_intro.Controls.Add(Me.Label89)
        Me.TP_intro.Controls.Add(Me.Label87)
        Me.TP_intro.Controls.Add(Me.Label85)
        Me.TP_intro.Controls.Add(Me.Label83)
        Me.TP_intro.Controls.Add(Me.Label77)
        Me.TP_intro.Controls.Add(Me.Label75)
        Me.TP_intro.Controls.Add(Me.Label81)
        Me.TP_intro.Location = New System.Drawing.Point(0, 0)
        Me.TP_intro.Name = "TP_intro"
        Me.TP_intro.Size = New System.Drawing.Size(336, 376)
        Me.TP_intro.TabIndex = 12
        Me.TP_intro.Title = "intro"
        Me.TP_intro.ToolTipText = "intro"
        '
        'RAC_mesInfos
        '
        Me.RAC_mesInfos.BackColor = System.Drawing.Color.Transparent
        Me.RAC_mesInfos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RAC_mesInfos.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.RAC_mesInfos.HotForeColor = System.Drawing.SystemColors.HotTrack
        Me.RAC_mesInfos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RAC_mesInfos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RAC_mesInfos.Location = New System.Drawing.Point(175, 344)
        Me.RAC_mesInfos.Name = "RAC_mesInfos"
        Me.RAC_mesInfos.Size = New System.Drawing.Size(112, 16)
        Me.RAC_mesInfos.TabIndex = 7
        Me.RAC_mesInfos.Text = "Mes informations"
        Me.RAC_mesInfos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(8, 345)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(208, 16)
        Me.Label89.TabIndex = 6
        Me.Label89.Text = "renseignements dans"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(8, 256)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(320, 48)
        Me.Label87.TabIndex = 5
        Me.Label87.Text = "Dans les moments de doute, visitez la section ""Mes raisons d'arrêter"" et considé" & _
        "rez l'atteinte des objectifs comme un défi personnel."
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(8, 200)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(320, 32)
        Me.Label85.TabIndex = 4
        Me.Label85.Text = "Pour faire le point sur votre tabagisme, faites les tests du menu ""Arrêter"""
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(8, 144)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(320, 32)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "StopClope va vous aider dans votre démarche de sevrage tabagique."
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(8, 88)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(320, 32)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "Tout d'abord, bravo. Utiliser ce logiciel prouve bien que vous êtes vraiment décid" & _
        "é à arrêter de fumer !"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(16, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(304, 40)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "C'est la première fois que vous lancez StopClope"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(8, 328)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(320, 16)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Mais tout d'abord, vous devez remplir les "
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TP_objectifs
        '
        Me.TP_objectifs.Controls.Add(Me.TC_objectifs)
        Me.TP_objectifs.Location = New System.Drawing.Point(0, 0)
        Me.TP_objectifs.Name = "TP_objectifs"
        Me.TP_objectifs.Size = New System.Drawing.Size(336, 376)
        Me.TP_objectifs.TabIndex = 10
        Me.TP_objectifs.Title = "objectifs"
        Me.TP_objectifs.ToolTipText = "objectifs"
        '
        'TC_objectifs
        '
        Me.TC_objectifs.BoldSelectedPage = False
        Me.TC_objectifs.Location = New System.Drawing.Point(0, 0)
        Me.TC_objectifs.Name = "TC_objectifs"
        Me.TC_objectifs.PixelArea = True
        Me.TC_objectifs.PixelBorder = False
        Me.TC_objectifs.PositionTop = False
        Me.TC_objectifs.ShowArrows = False
        Me.TC_objectifs.ShowClose = False
        Me.TC_objectifs.ShrinkPagesToFit = True
        Me.TC_objectifs.Size = New System.Drawing.Size(336, 376)
        Me.TC_objectifs.TabIndex = 20
        Me.TC_objectifs.TabPages.AddRange(New NETXP.Controls.Docking.TabPage() {Me.TP_objEtapes, Me.TP_objEconomies, Me.TP_objDureeVie})
        '
        'TP_objEtapes
        '
        Me.TP_objEtapes.AutoScroll = True
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_1)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_12)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_11)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_10)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_9)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_8)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_7)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_6)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_5)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_4)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_3)
        Me.TP_objEtapes.Controls.Add(Me.PB_etapes_2)
        Me.TP_objEtapes.Controls.Add(Me.Label99)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_12)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_11)
        Me.TP_objEtapes.Controls.Add(Me.Label97)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_10)
        Me.TP_objEtapes.Controls.Add(Me.Label95)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_9)
        Me.TP_objEtapes.Controls.Add(Me.Label93)
        Me.TP_objEtapes.Controls.Add(Me.Label79)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_1)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_7)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_8)
        Me.TP_objEtapes.Controls.Add(Me.Label90)
        Me.TP_objEtapes.Controls.Add(Me.Label88)
        Me.TP_objEtapes.Controls.Add(Me.Label86)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_6)
        Me.TP_objEtapes.Controls.Add(Me.Label84)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_5)
        Me.TP_objEtapes.Controls.Add(Me.Label82)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_4)
        Me.TP_objEtapes.Controls.Add(Me.Label80)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_3)
        Me.TP_objEtapes.Controls.Add(Me.Label78)
        Me.TP_objEtapes.Controls.Add(Me.L_etape_2)
        Me.TP_objEtapes.Location = New System.Drawing.Point(0, 0)
        Me.TP_objEtapes.Name = "TP_objEtapes"
        Me.TP_objEtapes.Size = New System.Drawing.Size(336, 353)
        Me.TP_objEtapes.TabIndex = 3
        Me.TP_objEtapes.Title = "Etapes"
        Me.TP_objEtapes.ToolTipText = "Etapes"
        '
        'PB_etapes_1
        '
        Me.PB_etapes_1.Image = CType(resources.GetObject("PB_etapes_1.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_1.ImageIndex = 0
        Me.PB_etapes_1.ImageList = Me.ImageList
        Me.PB_etapes_1.Location = New System.Drawing.Point(16, 16)
        Me.PB_etapes_1.Name = "PB_etapes_1"
        Me.PB_etapes_1.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_1.TabIndex = 39
        Me.PB_etapes_1.Text = "XPictureBox1"
        '
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList.ImageSize = New System.Drawing.Size(24, 24)
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'PB_etapes_12
        '
        Me.PB_etapes_12.Image = CType(resources.GetObject("PB_etapes_12.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_12.ImageIndex = 0
        Me.PB_etapes_12.ImageList = Me.ImageList
        Me.PB_etapes_12.Location = New System.Drawing.Point(16, 720)
        Me.PB_etapes_12.Name = "PB_etapes_12"
        Me.PB_etapes_12.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_12.TabIndex = 38
        '
        'PB_etapes_11
        '
        Me.PB_etapes_11.Image = CType(resources.GetObject("PB_etapes_11.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_11.ImageIndex = 0
        Me.PB_etapes_11.ImageList = Me.ImageList
        Me.PB_etapes_11.Location = New System.Drawing.Point(16, 656)
        Me.PB_etapes_11.Name = "PB_etapes_11"
        Me.PB_etapes_11.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_11.TabIndex = 37
        '
        'PB_etapes_10
        '
        Me.PB_etapes_10.Image = CType(resources.GetObject("PB_etapes_10.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_10.ImageIndex = 0
        Me.PB_etapes_10.ImageList = Me.ImageList
        Me.PB_etapes_10.Location = New System.Drawing.Point(16, 584)
        Me.PB_etapes_10.Name = "PB_etapes_10"
        Me.PB_etapes_10.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_10.TabIndex = 36
        '
        'PB_etapes_9
        '
        Me.PB_etapes_9.Image = CType(resources.GetObject("PB_etapes_9.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_9.ImageIndex = 0
        Me.PB_etapes_9.ImageList = Me.ImageList
        Me.PB_etapes_9.Location = New System.Drawing.Point(16, 512)
        Me.PB_etapes_9.Name = "PB_etapes_9"
        Me.PB_etapes_9.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_9.TabIndex = 35
        '
        'PB_etapes_8
        '
        Me.PB_etapes_8.Image = CType(resources.GetObject("PB_etapes_8.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_8.ImageIndex = 0
        Me.PB_etapes_8.ImageList = Me.ImageList
        Me.PB_etapes_8.Location = New System.Drawing.Point(16, 464)
        Me.PB_etapes_8.Name = "PB_etapes_8"
        Me.PB_etapes_8.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_8.TabIndex = 34
        '
        'PB_etapes_7
        '
        Me.PB_etapes_7.Image = CType(resources.GetObject("PB_etapes_7.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_7.ImageIndex = 0
        Me.PB_etapes_7.ImageList = Me.ImageList
        Me.PB_etapes_7.Location = New System.Drawing.Point(16, 400)
        Me.PB_etapes_7.Name = "PB_etapes_7"
        Me.PB_etapes_7.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_7.TabIndex = 33
        '
        'PB_etapes_6
        '
        Me.PB_etapes_6.Image = CType(resources.GetObject("PB_etapes_6.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_6.ImageIndex = 0
        Me.PB_etapes_6.ImageList = Me.ImageList
        Me.PB_etapes_6.Location = New System.Drawing.Point(16, 336)
        Me.PB_etapes_6.Name = "PB_etapes_6"
        Me.PB_etapes_6.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_6.TabIndex = 32
        '
        'PB_etapes_5
        '
        Me.PB_etapes_5.Image = CType(resources.GetObject("PB_etapes_5.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_5.ImageIndex = 0
        Me.PB_etapes_5.ImageList = Me.ImageList
        Me.PB_etapes_5.Location = New System.Drawing.Point(16, 288)
        Me.PB_etapes_5.Name = "PB_etapes_5"
        Me.PB_etapes_5.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_5.TabIndex = 31
        '
        'PB_etapes_4
        '
        Me.PB_etapes_4.Image = CType(resources.GetObject("PB_etapes_4.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_4.ImageIndex = 0
        Me.PB_etapes_4.ImageList = Me.ImageList
        Me.PB_etapes_4.Location = New System.Drawing.Point(16, 232)
        Me.PB_etapes_4.Name = "PB_etapes_4"
        Me.PB_etapes_4.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_4.TabIndex = 30
        '
        'PB_etapes_3
        '
        Me.PB_etapes_3.Image = CType(resources.GetObject("PB_etapes_3.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_3.ImageIndex = 0
        Me.PB_etapes_3.ImageList = Me.ImageList
        Me.PB_etapes_3.Location = New System.Drawing.Point(16, 168)
        Me.PB_etapes_3.Name = "PB_etapes_3"
        Me.PB_etapes_3.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_3.TabIndex = 29
        '
        'PB_etapes_2
        '
        Me.PB_etapes_2.Image = CType(resources.GetObject("PB_etapes_2.Image"), System.Drawing.Bitmap)
        Me.PB_etapes_2.ImageIndex = 0
        Me.PB_etapes_2.ImageList = Me.ImageList
        Me.PB_etapes_2.Location = New System.Drawing.Point(16, 80)
        Me.PB_etapes_2.Name = "PB_etapes_2"
        Me.PB_etapes_2.Size = New System.Drawing.Size(24, 24)
        Me.PB_etapes_2.TabIndex = 28
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(48, 728)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(264, 120)
        Me.Label99.TabIndex = 26
        Me.Label99.Text = "Mon risque de contracter un cancer du poumon a diminué de moitié. D'ici 5 ans, les" & _
        "  cellules précancéreuses seront remplacées. Le risque de cancer de la bouche, de " & _
        "la gorge, de l’œsophage, de la vessie et du pancréas aura alors considérablement " & _
        "diminué. Dans 10 ans, mon risque d’accidents coronariens sera semblable à celui " & _
        "d’un non-fumeur."
        '
        'L_etape_12
        '
        Me.L_etape_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_12.ForeColor = System.Drawing.Color.Black
        Me.L_etape_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_12.Location = New System.Drawing.Point(48, 712)
        Me.L_etape_12.Name = "L_etape_12"
        Me.L_etape_12.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_12.TabIndex = 24
        Me.L_etape_12.Text = "5 ans sans fumer"
        '
        'L_etape_11
        '
        Me.L_etape_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_11.Location = New System.Drawing.Point(48, 648)
        Me.L_etape_11.Name = "L_etape_11"
        Me.L_etape_11.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_11.TabIndex = 22
        Me.L_etape_11.Text = "1 an sans fumer"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(48, 664)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(264, 32)
        Me.Label97.TabIndex = 23
        Me.Label97.Text = "Le risque d’accidents coronariens a diminué de moitié."
        '
        'L_etape_10
        '
        Me.L_etape_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_10.Location = New System.Drawing.Point(48, 576)
        Me.L_etape_10.Name = "L_etape_10"
        Me.L_etape_10.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_10.TabIndex = 20
        Me.L_etape_10.Text = "6 mois sans fumer"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(48, 592)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(264, 40)
        Me.Label95.TabIndex = 21
        Me.Label95.Text = "La toux, la congestion sinusale, la fatigue et l’essoufflement diminuent. Mon cor" & _
        "ps reprend de l’énergie."
        '
        'L_etape_9
        '
        Me.L_etape_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_9.Location = New System.Drawing.Point(48, 504)
        Me.L_etape_9.Name = "L_etape_9"
        Me.L_etape_9.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_9.TabIndex = 18
        Me.L_etape_9.Text = "1 mois sans fumer"
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(48, 520)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(264, 40)
        Me.Label93.TabIndex = 19
        Me.Label93.Text = "Ma circulation sanguine s’améliore. La marche devient plus facile. La fonction pu" & _
        "lmonaire augmente d’environ 30 %."
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(48, 24)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(264, 24)
        Me.Label79.TabIndex = 3
        Me.Label79.Text = "Facile pour l'instant, mais mon pouls et ma tension artérielle sont déjà revenus à" & _
        " la normale !"
        '
        'L_etape_1
        '
        Me.L_etape_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_1.Location = New System.Drawing.Point(48, 8)
        Me.L_etape_1.Name = "L_etape_1"
        Me.L_etape_1.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_1.TabIndex = 0
        Me.L_etape_1.Text = "1 heure sans fumer"
        '
        'L_etape_7
        '
        Me.L_etape_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_7.Location = New System.Drawing.Point(48, 392)
        Me.L_etape_7.Name = "L_etape_7"
        Me.L_etape_7.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_7.TabIndex = 14
        Me.L_etape_7.Text = "2 semaines sans fumer"
        '
        'L_etape_8
        '
        Me.L_etape_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_8.Location = New System.Drawing.Point(48, 456)
        Me.L_etape_8.Name = "L_etape_8"
        Me.L_etape_8.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_8.TabIndex = 16
        Me.L_etape_8.Text = "3 semaines sans fumer"
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(48, 472)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(264, 16)
        Me.Label90.TabIndex = 17
        Me.Label90.Text = "Bravo, c'est dans la poche !"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(48, 408)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(264, 32)
        Me.Label88.TabIndex = 15
        Me.Label88.Text = "Aller, plus qu'une semaine et je ne ressentirais quasiment plus de symptomes de m" & _
        "anque !"
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(48, 344)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(264, 32)
        Me.Label86.TabIndex = 13
        Me.Label86.Text = "C'est difficile mais après tout, une grosse envie de fumer ne dure que 3 à 4 minu" & _
        "tes..."
        '
        'L_etape_6
        '
        Me.L_etape_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_6.Location = New System.Drawing.Point(48, 328)
        Me.L_etape_6.Name = "L_etape_6"
        Me.L_etape_6.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_6.TabIndex = 12
        Me.L_etape_6.Text = "1 semaine sans fumer"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(48, 296)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(264, 16)
        Me.Label84.TabIndex = 11
        Me.Label84.Text = "Ca fait plus d'une demi semaine, on continue !"
        '
        'L_etape_5
        '
        Me.L_etape_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_5.Location = New System.Drawing.Point(48, 280)
        Me.L_etape_5.Name = "L_etape_5"
        Me.L_etape_5.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_5.TabIndex = 10
        Me.L_etape_5.Text = "4 jours sans fumer"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(48, 240)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(264, 32)
        Me.Label82.TabIndex = 9
        Me.Label82.Text = "C'est pas facile mais je remarque déjà que mes sens du goût et de l'odorat s'amél" & _
        "iorent !"
        '
        'L_etape_4
        '
        Me.L_etape_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_4.Location = New System.Drawing.Point(48, 224)
        Me.L_etape_4.Name = "L_etape_4"
        Me.L_etape_4.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_4.TabIndex = 8
        Me.L_etape_4.Text = "2 jour sans fumer"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(48, 176)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(264, 32)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "Et une journée sans cigarette, une !  Mon risque de crise cardiaque commence à di" & _
        "minuer !"
        '
        'L_etape_3
        '
        Me.L_etape_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_3.Location = New System.Drawing.Point(48, 160)
        Me.L_etape_3.Name = "L_etape_3"
        Me.L_etape_3.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_3.TabIndex = 6
        Me.L_etape_3.Text = "24 heures sans fumer"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(48, 88)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(264, 48)
        Me.Label78.TabIndex = 5
        Me.Label78.Text = "Je commence à avoir vraiment envie d'une cigarette mais mon taux sanguin de monox" & _
        "yde de carbone est déjà redescendu à la normale... on continue !"
        '
        'L_etape_2
        '
        Me.L_etape_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_etape_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_etape_2.Location = New System.Drawing.Point(48, 72)
        Me.L_etape_2.Name = "L_etape_2"
        Me.L_etape_2.Size = New System.Drawing.Size(264, 16)
        Me.L_etape_2.TabIndex = 4
        Me.L_etape_2.Text = "8 heures sans fumer"
        '
        'TP_objEconomies
        '
        Me.TP_objEconomies.AutoScroll = True
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_10)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_9)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_8)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_7)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_6)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_5)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_4)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_3)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_2)
        Me.TP_objEconomies.Controls.Add(Me.PB_eco_1)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_10)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_10)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_9)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_9)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_8)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_8)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_7)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_7)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_6)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_6)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_5)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_5)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_4)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_4)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_3)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_3)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_2)
        Me.TP_objEconomies.Controls.Add(Me.L_somme_1)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_2)
        Me.TP_objEconomies.Controls.Add(Me.L_eco_1)
        Me.TP_objEconomies.Location = New System.Drawing.Point(0, 0)
        Me.TP_objEconomies.Name = "TP_objEconomies"
        Me.TP_objEconomies.Size = New System.Drawing.Size(336, 353)
        Me.TP_objEconomies.TabIndex = 4
        Me.TP_objEconomies.Title = "Economies"
        Me.TP_objEconomies.ToolTipText = "Economies"
        Me.TP_objEconomies.Visible = False
        '
        'PB_eco_10
        '
        Me.PB_eco_10.Image = CType(resources.GetObject("PB_eco_10.Image"), System.Drawing.Bitmap)
        Me.PB_eco_10.ImageIndex = 2
        Me.PB_eco_10.ImageList = Me.ImageList
        Me.PB_eco_10.Location = New System.Drawing.Point(16, 448)
        Me.PB_eco_10.Name = "PB_eco_10"
        Me.PB_eco_10.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_10.TabIndex = 53
        '
        'PB_eco_9
        '
        Me.PB_eco_9.Image = CType(resources.GetObject("PB_eco_9.Image"), System.Drawing.Bitmap)
        Me.PB_eco_9.ImageIndex = 2
        Me.PB_eco_9.ImageList = Me.ImageList
        Me.PB_eco_9.Location = New System.Drawing.Point(16, 400)
        Me.PB_eco_9.Name = "PB_eco_9"
        Me.PB_eco_9.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_9.TabIndex = 52
        '
        'PB_eco_8
        '
        Me.PB_eco_8.Image = CType(resources.GetObject("PB_eco_8.Image"), System.Drawing.Bitmap)
        Me.PB_eco_8.ImageIndex = 2
        Me.PB_eco_8.ImageList = Me.ImageList
        Me.PB_eco_8.Location = New System.Drawing.Point(16, 352)
        Me.PB_eco_8.Name = "PB_eco_8"
        Me.PB_eco_8.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_8.TabIndex = 51
        '
        'PB_eco_7
        '
        Me.PB_eco_7.Image = CType(resources.GetObject("PB_eco_7.Image"), System.Drawing.Bitmap)
        Me.PB_eco_7.ImageIndex = 2
        Me.PB_eco_7.ImageList = Me.ImageList
        Me.PB_eco_7.Location = New System.Drawing.Point(16, 304)
        Me.PB_eco_7.Name = "PB_eco_7"
        Me.PB_eco_7.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_7.TabIndex = 50
        '
        'PB_eco_6
        '
        Me.PB_eco_6.Image = CType(resources.GetObject("PB_eco_6.Image"), System.Drawing.Bitmap)
        Me.PB_eco_6.ImageIndex = 2
        Me.PB_eco_6.ImageList = Me.ImageList
        Me.PB_eco_6.Location = New System.Drawing.Point(16, 256)
        Me.PB_eco_6.Name = "PB_eco_6"
        Me.PB_eco_6.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_6.TabIndex = 49
        '
        'PB_eco_5
        '
        Me.PB_eco_5.Image = CType(resources.GetObject("PB_eco_5.Image"), System.Drawing.Bitmap)
        Me.PB_eco_5.ImageIndex = 2
        Me.PB_eco_5.ImageList = Me.ImageList
        Me.PB_eco_5.Location = New System.Drawing.Point(16, 208)
        Me.PB_eco_5.Name = "PB_eco_5"
        Me.PB_eco_5.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_5.TabIndex = 48
        '
        'PB_eco_4
        '
        Me.PB_eco_4.Image = CType(resources.GetObject("PB_eco_4.Image"), System.Drawing.Bitmap)
        Me.PB_eco_4.ImageIndex = 2
        Me.PB_eco_4.ImageList = Me.ImageList
        Me.PB_eco_4.Location = New System.Drawing.Point(16, 160)
        Me.PB_eco_4.Name = "PB_eco_4"
        Me.PB_eco_4.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_4.TabIndex = 47
        '
        'PB_eco_3
        '
        Me.PB_eco_3.Image = CType(resources.GetObject("PB_eco_3.Image"), System.Drawing.Bitmap)
        Me.PB_eco_3.ImageIndex = 2
        Me.PB_eco_3.ImageList = Me.ImageList
        Me.PB_eco_3.Location = New System.Drawing.Point(16, 112)
        Me.PB_eco_3.Name = "PB_eco_3"
        Me.PB_eco_3.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_3.TabIndex = 46
        '
        'PB_eco_2
        '
        Me.PB_eco_2.Image = CType(resources.GetObject("PB_eco_2.Image"), System.Drawing.Bitmap)
        Me.PB_eco_2.ImageIndex = 2
        Me.PB_eco_2.ImageList = Me.ImageList
        Me.PB_eco_2.Location = New System.Drawing.Point(16, 64)
        Me.PB_eco_2.Name = "PB_eco_2"
        Me.PB_eco_2.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_2.TabIndex = 45
        '
        'PB_eco_1
        '
        Me.PB_eco_1.Image = CType(resources.GetObject("PB_eco_1.Image"), System.Drawing.Bitmap)
        Me.PB_eco_1.ImageIndex = 2
        Me.PB_eco_1.ImageList = Me.ImageList
        Me.PB_eco_1.Location = New System.Drawing.Point(16, 16)
        Me.PB_eco_1.Name = "PB_eco_1"
        Me.PB_eco_1.Size = New System.Drawing.Size(24, 24)
        Me.PB_eco_1.TabIndex = 44
        '
        'L_somme_10
        '
        Me.L_somme_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
        Me.L_somme_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_somme_10.Location = New System.Drawing.Point(48, 456)
        Me.L_somme_10.Name = "L_somme_10"
        Me.L_somme_10.Size = New System.Drawing.Size(200, 32)
        Me.L_somme_10.TabIndex = 43
        Me.L_somme_10.Text = "Soit XX€ économisés"
        '
        'L_eco_10
        '
        Me.L_eco_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_eco_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_eco_10.Location = New System.Drawing.Point(48, 440)
        Me.L_eco_10.Name = "L_eco_10"
        Me.L_eco_10.Size = New System.Drawing.Size(208, 16)
        Me.L_eco_10.TabIndex = 41
        Me.L_eco_10.Text = "10000 cigarettes non fumées"
        '
        'L_somme_9
        '
        Me.L_somme_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
        Me.L_somme_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_somme_9.Location = New System.Drawing.Point(48, 408)
        Me.L_somme_9.Name = "L_somme_9"
        Me.L_somme_9.Size = New System.Drawing.Size(200, 16)
        Me.L_somme_9.TabIndex = 40
        Me.L_somme_9.Text = "Soit XX€ économisés"
        '
        'L_eco_9
        '
        Me.L_eco_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_eco_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_eco_9.Location = New System.Drawing.Point(48, 392)
        Me.L_eco_9.Name = "L_eco_9"
        Me.L_eco_9.Size = New System.Drawing.Size(208, 16)
        Me.L_eco_9.TabIndex = 39
        Me.L_eco_9.Text = "5000 cigarettes non fumées"
        '
        'L_somme_8
        '
        Me.L_somme_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
        Me.L_somme_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_somme_8.Location = New System.Drawing.Point(48, 360)
        Me.L_somme_8.Name = "L_somme_8"
        Me.L_somme_8.Size = New System.Drawing.Size(200, 16)
        Me.L_somme_8.TabIndex = 38
        Me.L_somme_8.Text = "Soit XX€ économisés"
        '
        'L_eco_8
        '
        Me.L_eco_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_eco_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_eco_8.Location = New System.Drawing.Point(48, 344)
        Me.L_eco_8.Name = "L_eco_8"
        Me.L_eco_8.Size = New System.Drawing.Size(208, 16)
        Me.L_eco_8.TabIndex = 37
        Me.L_eco_8.Text = "4000 cigarettes non fumées"
        '
        'L_somme_7
        '
        Me.L_somme_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
        Me.L_somme_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_somme_7.Location = New System.Drawing.Point(48, 312)
        Me.L_somme_7.Name = "L_somme_7"
        Me.L_somme_7.Size = New System.Drawing.Size(200, 16)
        Me.L_somme_7.TabIndex = 36
        Me.L_somme_7.Text = "Soit XX€ économisés"
        '
        'L_eco_7
        '
        Me.L_eco_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.L_eco_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_eco_7.Location = New System.Drawing.Point(48, 296)
        Me.L_eco_7.Name = "L_eco_7"
        Me.L_eco_7.Size = New System.Drawing.Size(208, 16)
        Me.L_eco_7.TabIndex = 35
        Me.L_eco_7.Text = "3000 cigarettes non fumées"
        '
        'L_somme_6
        '
        Me.L_somme_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
        Me.L_somme_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.L_somme_6.Location = New System.Drawing.Point(48, 264)
        Me.L_somme_6.Name = "L_somme_6"
    End Sub

#End Region

End Class
