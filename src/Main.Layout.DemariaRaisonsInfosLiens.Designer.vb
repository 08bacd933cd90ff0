Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " ### Code généré par le Concepteur Windows Form ### "

    '### NOTE : Le code du Concepteur Windows Form
    'doit être placé à l'intérieur de cette région, sinon il pourra ne pas être
    'modifiable par le Concepteur. Ne supprimez pas et ne modifiez pas manuellement
    'les lignes comprises dans cette région - C'est le Concepteur qui s'en charge.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Main))
        Me.Label51.Location = New System.Drawing.Point(8, -255)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(304, 79)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "Je choisis d'arrêter "
        Me.Panel28.Location = New System.Drawing.Point(8, -239)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(304, 111)
        Me.Panel28.TabIndex = 36
        Me.B_calcDemaria.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_calcDemaria.Image = CType(resources.GetObject("B_calcDemaria.Image"), System.Drawing.Image)
        Me.B_calcDemaria.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B_calcDemaria.Location = New System.Drawing.Point(80, 1064)
        Me.B_calcDemaria.Name = "B_calcDemaria"
        Me.B_calcDemaria.Size = New System.Drawing.Size(176, 24)
        Me.B_calcDemaria.TabIndex = 67
        Me.B_calcDemaria.Text = "Déterminer votre motivation"
        Me.TP_resDemaria.Controls.Add(Me.resDemaria)
        Me.TP_resDemaria.Controls.Add(Me.Label74)
        Me.TP_resDemaria.Controls.Add(Me.scoreDemaria)
        Me.TP_resDemaria.Controls.Add(Me.Label76)
        Me.TP_resDemaria.Controls.Add(Me.Graph2)
        Me.TP_resDemaria.Location = New System.Drawing.Point(0, 0)
        Me.TP_resDemaria.Name = "TP_resDemaria"
        Me.TP_resDemaria.Size = New System.Drawing.Size(336, 376)
        Me.TP_resDemaria.TabIndex = 8
        Me.TP_resDemaria.Title = "resDemaria"
        Me.TP_resDemaria.ToolTipText = "resDemaria"
        Me.resDemaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.resDemaria.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.resDemaria.Location = New System.Drawing.Point(243, 336)
        Me.resDemaria.Name = "resDemaria"
        Me.resDemaria.Size = New System.Drawing.Size(72, 16)
        Me.resDemaria.TabIndex = 8
        Me.resDemaria.Text = "Label13"
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(104, 336)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(152, 16)
        Me.Label74.TabIndex = 7
        Me.Label74.Text = "correspond à une motivation"
        Me.scoreDemaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.scoreDemaria.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.scoreDemaria.Location = New System.Drawing.Point(80, 336)
        Me.scoreDemaria.Name = "scoreDemaria"
        Me.scoreDemaria.Size = New System.Drawing.Size(24, 16)
        Me.scoreDemaria.TabIndex = 6
        Me.scoreDemaria.Text = "XX"
        Me.scoreDemaria.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(16, 336)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(72, 16)
        Me.Label76.TabIndex = 5
        Me.Label76.Text = "Un score de"
        Me.Graph2.AxisLabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Graph2.fMaxX = 1
        Me.Graph2.fMaxY = 1
        Me.Graph2.fMinX = 0
        Me.Graph2.fMinY = 0
        Me.Graph2.GraphItems.Add(Me.GI_demaria)
        Me.Graph2.HeaderColor = System.Drawing.SystemColors.ActiveCaption
        Me.Graph2.HeaderFont = New System.Drawing.Font("Arial", 16.0!)
        Me.Graph2.Is3D = True
        Me.Graph2.LineColor = System.Drawing.Color.Empty
        Me.Graph2.LOBF = False
        Me.Graph2.LOBFColor = System.Drawing.Color.Empty
        Me.Graph2.Location = New System.Drawing.Point(0, 0)
        Me.Graph2.Name = "Graph2"
        Me.Graph2.Size = New System.Drawing.Size(336, 376)
        Me.Graph2.TabIndex = 1
        Me.Graph2.Text = "Votre motivation :"
        Me.Graph2.XAxisColor = System.Drawing.SystemColors.ControlText
        Me.Graph2.XAxisLabel = ""
        Me.Graph2.YAxisColor = System.Drawing.SystemColors.ControlText
        Me.Graph2.YAxisLabel = "Score :"
        Me.GI_demaria.AxisLabel = ""
        Me.GI_demaria.BarColor = System.Drawing.Color.Orange
        Me.GI_demaria.GradientBottom = System.Drawing.Color.DarkOrange
        Me.GI_demaria.GradientTop = System.Drawing.Color.Gold
        Me.GI_demaria.ShowValueOnTop = True
        Me.GI_demaria.Value = 0
        Me.GI_demaria.X = 0
        Me.GI_demaria.Y = 0
        Me.TP_raisons.Controls.Add(Me.B_raisonBas)
        Me.TP_raisons.Controls.Add(Me.B_raisonHaut)
        Me.TP_raisons.Controls.Add(Me.Label73)
        Me.TP_raisons.Controls.Add(Me.B_supRaison)
        Me.TP_raisons.Controls.Add(Me.B_ajoutRaison)
        Me.TP_raisons.Controls.Add(Me.TB_raisons)
        Me.TP_raisons.Controls.Add(Me.LB_raisons)
        Me.TP_raisons.Location = New System.Drawing.Point(0, 0)
        Me.TP_raisons.Name = "TP_raisons"
        Me.TP_raisons.Size = New System.Drawing.Size(336, 376)
        Me.TP_raisons.TabIndex = 9
        Me.TP_raisons.Title = "raisons"
        Me.TP_raisons.ToolTipText = "raisons"
        Me.B_raisonBas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_raisonBas.Image = CType(resources.GetObject("B_raisonBas.Image"), System.Drawing.Image)
        Me.B_raisonBas.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B_raisonBas.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B_raisonBas.Location = New System.Drawing.Point(312, 320)
        Me.B_raisonBas.Name = "B_raisonBas"
        Me.B_raisonBas.Size = New System.Drawing.Size(16, 16)
        Me.B_raisonBas.TabIndex = 6
        Me.B_raisonHaut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_raisonHaut.Image = CType(resources.GetObject("B_raisonHaut.Image"), System.Drawing.Image)
        Me.B_raisonHaut.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B_raisonHaut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B_raisonHaut.Location = New System.Drawing.Point(288, 320)
        Me.B_raisonHaut.Name = "B_raisonHaut"
        Me.B_raisonHaut.Size = New System.Drawing.Size(16, 16)
        Me.B_raisonHaut.TabIndex = 5
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(8, 8)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(320, 48)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "Voici une liste des raisons qui vous ont poussé à arrêter de fumer. A regarder si" & _
            " vous êtes tentés de laisser tomber : "
        Me.B_supRaison.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_supRaison.Image = CType(resources.GetObject("B_supRaison.Image"), System.Drawing.Image)
        Me.B_supRaison.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B_supRaison.Location = New System.Drawing.Point(8, 320)
        Me.B_supRaison.Name = "B_supRaison"
        Me.B_supRaison.Size = New System.Drawing.Size(88, 24)
        Me.B_supRaison.TabIndex = 3
        Me.B_supRaison.Text = "&Supprimer"
        Me.B_ajoutRaison.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_ajoutRaison.Image = CType(resources.GetObject("B_ajoutRaison.Image"), System.Drawing.Image)
        Me.B_ajoutRaison.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B_ajoutRaison.Location = New System.Drawing.Point(256, 344)
        Me.B_ajoutRaison.Name = "B_ajoutRaison"
        Me.B_ajoutRaison.Size = New System.Drawing.Size(72, 20)
        Me.B_ajoutRaison.TabIndex = 2
        Me.B_ajoutRaison.Text = "&Ajouter"
        Me.TB_raisons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_raisons.Location = New System.Drawing.Point(8, 344)
        Me.TB_raisons.MaxLength = 32156
        Me.TB_raisons.Name = "TB_raisons"
        Me.TB_raisons.Size = New System.Drawing.Size(248, 20)
        Me.TB_raisons.TabIndex = 1
        Me.TB_raisons.Text = ""
        Me.LB_raisons.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB_raisons.HorizontalScrollbar = True
        Me.LB_raisons.Location = New System.Drawing.Point(8, 64)
        Me.LB_raisons.Name = "LB_raisons"
        Me.LB_raisons.Size = New System.Drawing.Size(320, 249)
        Me.LB_raisons.TabIndex = 0
        Me.TP_infos.Controls.Add(Me.Label117)
        Me.TP_infos.Controls.Add(Me.Label116)
        Me.TP_infos.Controls.Add(Me.CB_devise)
        Me.TP_infos.Controls.Add(Me.CB_langue)
        Me.TP_infos.Controls.Add(Me.CB_lancerAuto)
        Me.TP_infos.Controls.Add(Me.DTP_heure)
        Me.TP_infos.Controls.Add(Me.NUD_prix)
        Me.TP_infos.Controls.Add(Me.NUD_nbCigParPaquet)
        Me.TP_infos.Controls.Add(Me.NUD_nbCigParJour)
        Me.TP_infos.Controls.Add(Me.DTP_date)
        Me.TP_infos.Controls.Add(Me.TB_prenom)
        Me.TP_infos.Controls.Add(Me.B_validerInfos)
        Me.TP_infos.Controls.Add(Me.Label106)
        Me.TP_infos.Controls.Add(Me.Label98)
        Me.TP_infos.Controls.Add(Me.Label105)
        Me.TP_infos.Controls.Add(Me.Label104)
        Me.TP_infos.Controls.Add(Me.Label103)
        Me.TP_infos.Controls.Add(Me.Label102)
        Me.TP_infos.Controls.Add(Me.Label101)
        Me.TP_infos.Controls.Add(Me.Label100)
        Me.TP_infos.Controls.Add(Me.Label92)
        Me.TP_infos.Controls.Add(Me.Label96)
        Me.TP_infos.Controls.Add(Me.Label94)
        Me.TP_infos.Controls.Add(Me.Label91)
        Me.TP_infos.Location = New System.Drawing.Point(0, 0)
        Me.TP_infos.Name = "TP_infos"
        Me.TP_infos.Size = New System.Drawing.Size(336, 376)
        Me.TP_infos.TabIndex = 13
        Me.TP_infos.Title = "infos"
        Me.TP_infos.ToolTipText = "infos"
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(168, 184)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(144, 16)
        Me.Label117.TabIndex = 23
        Me.Label117.Text = "Devise :"
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(16, 184)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(144, 16)
        Me.Label116.TabIndex = 22
        Me.Label116.Text = "Langue :"
        Me.CB_devise.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_devise.ItemHeight = 13
        Me.CB_devise.Items.AddRange(New Object() {"Euro (€)", "Franc Suisse (CHF)", "Dollar Canadien (CAD)"})
        Me.CB_devise.Location = New System.Drawing.Point(168, 200)
        Me.CB_devise.Name = "CB_devise"
        Me.CB_devise.Size = New System.Drawing.Size(152, 21)
        Me.CB_devise.TabIndex = 21
        Me.CB_langue.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CB_langue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_langue.EnableMRU = False
        Me.CB_langue.Flags = CType(0, NETXP.Controls.AutoCompleteFlags)
        Me.CB_langue.ImageList = Me.IL_langues
        Me.CB_langue.ItemHeight = 15
        Me.CB_langue.Items.AddRange(New NETXP.Controls.ComboBoxExItem() {New NETXP.Controls.ComboBoxExItem(0, "Français (FR)", 0)})
        Me.CB_langue.Location = New System.Drawing.Point(16, 200)
        Me.CB_langue.MRUHive = NETXP.Controls.MRUKeyHive.CurrentUser
        Me.CB_langue.MRUKey = ""
        Me.CB_langue.Name = "CB_langue"
        Me.CB_langue.Size = New System.Drawing.Size(152, 21)
        Me.CB_langue.TabIndex = 20
        Me.IL_langues.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.IL_langues.ImageSize = New System.Drawing.Size(16, 16)
        Me.IL_langues.ImageStream = CType(resources.GetObject("IL_langues.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IL_langues.TransparentColor = System.Drawing.Color.Transparent
        Me.CB_lancerAuto.Checked = True
        Me.CB_lancerAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_lancerAuto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_lancerAuto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CB_lancerAuto.Location = New System.Drawing.Point(16, 232)
        Me.CB_lancerAuto.Name = "CB_lancerAuto"
        Me.CB_lancerAuto.Size = New System.Drawing.Size(296, 24)
        Me.CB_lancerAuto.TabIndex = 19
        Me.CB_lancerAuto.Text = "Lancer automatiquement au démarrage de Windows"
        Me.DTP_heure.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DTP_heure.Location = New System.Drawing.Point(200, 72)
        Me.DTP_heure.Name = "DTP_heure"
        Me.DTP_heure.ShowUpDown = True
        Me.DTP_heure.Size = New System.Drawing.Size(72, 20)
        Me.DTP_heure.TabIndex = 18
        Me.DTP_heure.Value = New Date(2005, 11, 17, 17, 37, 0, 0)
        Me.NUD_prix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NUD_prix.DecimalPlaces = 2
        Me.NUD_prix.Location = New System.Drawing.Point(248, 152)
        Me.NUD_prix.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_prix.Minimum = New Decimal(New Integer() {10, 0, 0, 131072})
        Me.NUD_prix.Name = "NUD_prix"
        Me.NUD_prix.Size = New System.Drawing.Size(48, 20)
        Me.NUD_prix.TabIndex = 17
        Me.NUD_prix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_prix.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        Me.NUD_nbCigParPaquet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NUD_nbCigParPaquet.Location = New System.Drawing.Point(248, 128)
        Me.NUD_nbCigParPaquet.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_nbCigParPaquet.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_nbCigParPaquet.Name = "NUD_nbCigParPaquet"
        Me.NUD_nbCigParPaquet.Size = New System.Drawing.Size(48, 20)
        Me.NUD_nbCigParPaquet.TabIndex = 16
        Me.NUD_nbCigParPaquet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_nbCigParPaquet.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_nbCigParJour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NUD_nbCigParJour.Location = New System.Drawing.Point(248, 104)
        Me.NUD_nbCigParJour.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_nbCigParJour.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_nbCigParJour.Name = "NUD_nbCigParJour"
        Me.NUD_nbCigParJour.Size = New System.Drawing.Size(48, 20)
        Me.NUD_nbCigParJour.TabIndex = 15
        Me.NUD_nbCigParJour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUD_nbCigParJour.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DTP_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_date.Location = New System.Drawing.Point(104, 72)
        Me.DTP_date.Name = "DTP_date"
        Me.DTP_date.Size = New System.Drawing.Size(88, 20)
        Me.DTP_date.TabIndex = 14
        Me.TB_prenom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_prenom.Location = New System.Drawing.Point(104, 48)
        Me.TB_prenom.Name = "TB_prenom"
        Me.TB_prenom.Size = New System.Drawing.Size(168, 20)
        Me.TB_prenom.TabIndex = 13
        Me.TB_prenom.Text = ""
        Me.B_validerInfos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_validerInfos.Image = CType(resources.GetObject("B_validerInfos.Image"), System.Drawing.Image)
        Me.B_validerInfos.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.B_validerInfos.Location = New System.Drawing.Point(112, 336)
        Me.B_validerInfos.Name = "B_validerInfos"
        Me.B_validerInfos.Size = New System.Drawing.Size(112, 24)
        Me.B_validerInfos.TabIndex = 12
        Me.B_validerInfos.Text = "Valider"
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(8, 272)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(320, 56)
        Me.Label106.TabIndex = 11
        Me.Label106.Text = "Le choix d'une date précise pour arrêter augmente vos chances de réussite. Choisi" & _
            "ssez ce qui vous conviens le mieux : anniversaire, premier de l'an, vacances ou " & _
            "periode de travail intense..."
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(16, 104)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(216, 16)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Nombre de cigarettes fumées par jour"
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(8, 8)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(320, 24)
        Me.Label105.TabIndex = 10
        Me.Label105.Text = "Vos informations personnelles :"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(224, 152)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(24, 16)
        Me.Label104.TabIndex = 9
        Me.Label104.Text = ":"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(224, 128)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(24, 16)
        Me.Label103.TabIndex = 8
        Me.Label103.Text = ":"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(224, 104)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(24, 16)
        Me.Label102.TabIndex = 7
        Me.Label102.Text = ":"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(16, 152)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(216, 16)
        Me.Label101.TabIndex = 6
        Me.Label101.Text = "Prix d'un paquet"
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(16, 128)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(216, 16)
        Me.Label100.TabIndex = 5
        Me.Label100.Text = "Nombre de cigarettes dans un paquet"
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(16, 72)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(72, 16)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "Date d'arrêt "
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(80, 72)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(24, 16)
        Me.Label96.TabIndex = 3
        Me.Label96.Text = ":"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(80, 48)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(24, 16)
        Me.Label94.TabIndex = 2
        Me.Label94.Text = ":"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(16, 48)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(72, 16)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Prénom "
        Me.TP_liens.Controls.Add(Me.PB_lienSoutenir)
        Me.TP_liens.Controls.Add(Me.PB_lienJAR)
        Me.TP_liens.Controls.Add(Me.PB_lienDOC)
        Me.TP_liens.Controls.Add(Me.PB_lienHEU)
        Me.TP_liens.Controls.Add(Me.PB_lienTIS)
        Me.TP_liens.Controls.Add(Me.Label108)
        Me.TP_liens.Location = New System.Drawing.Point(0, 0)
        Me.TP_liens.Name = "TP_liens"
        Me.TP_liens.Size = New System.Drawing.Size(336, 376)
        Me.TP_liens.TabIndex = 14
        Me.TP_liens.Title = "liens"
        Me.TP_liens.ToolTipText = "liens"
        Me.PB_lienSoutenir.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_lienSoutenir.Image = CType(resources.GetObject("PB_lienSoutenir.Image"), System.Drawing.Bitmap)
        Me.PB_lienSoutenir.ImageIndex = 8
        Me.PB_lienSoutenir.ImageList = Me.ImageListLiens
        Me.PB_lienSoutenir.Location = New System.Drawing.Point(88, 288)
        Me.PB_lienSoutenir.Name = "PB_lienSoutenir"
        Me.PB_lienSoutenir.Size = New System.Drawing.Size(168, 80)
        Me.PB_lienSoutenir.TabIndex = 6
        Me.PB_lienSoutenir.Text = "XPictureBox6"
        Me.ImageListLiens.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListLiens.ImageSize = New System.Drawing.Size(168, 88)
        Me.ImageListLiens.ImageStream = CType(resources.GetObject("ImageListLiens.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLiens.TransparentColor = System.Drawing.Color.Transparent
        Me.PB_lienJAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_lienJAR.Image = CType(resources.GetObject("PB_lienJAR.Image"), System.Drawing.Bitmap)
        Me.PB_lienJAR.ImageIndex = 4
        Me.PB_lienJAR.ImageList = Me.ImageListLiens
        Me.PB_lienJAR.Location = New System.Drawing.Point(8, 176)
        Me.PB_lienJAR.Name = "PB_lienJAR"
        Me.PB_lienJAR.Size = New System.Drawing.Size(168, 88)
        Me.PB_lienJAR.TabIndex = 4
        Me.PB_lienJAR.Text = "XPictureBox7"
        Me.PB_lienDOC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_lienDOC.Image = CType(resources.GetObject("PB_lienDOC.Image"), System.Drawing.Bitmap)
        Me.PB_lienDOC.ImageIndex = 6
        Me.PB_lienDOC.ImageList = Me.ImageListLiens
        Me.PB_lienDOC.Location = New System.Drawing.Point(184, 216)
        Me.PB_lienDOC.Name = "PB_lienDOC"
        Me.PB_lienDOC.Size = New System.Drawing.Size(144, 48)
        Me.PB_lienDOC.TabIndex = 3
        Me.PB_lienDOC.Text = "XPictureBox6"
        Me.PB_lienHEU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_lienHEU.Image = CType(resources.GetObject("PB_lienHEU.Image"), System.Drawing.Bitmap)
        Me.PB_lienHEU.ImageIndex = 2
        Me.PB_lienHEU.ImageList = Me.ImageListLiens
        Me.PB_lienHEU.Location = New System.Drawing.Point(192, 128)
        Me.PB_lienHEU.Name = "PB_lienHEU"
        Me.PB_lienHEU.Size = New System.Drawing.Size(136, 80)
        Me.PB_lienHEU.TabIndex = 2
        Me.PB_lienHEU.Text = "XPictureBox5"
        Me.PB_lienTIS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB_lienTIS.Image = CType(resources.GetObject("PB_lienTIS.Image"), System.Drawing.Bitmap)
        Me.PB_lienTIS.ImageIndex = 0
        Me.PB_lienTIS.ImageList = Me.ImageListLiens
        Me.PB_lienTIS.Location = New System.Drawing.Point(8, 128)
        Me.PB_lienTIS.Name = "PB_lienTIS"
        Me.PB_lienTIS.Size = New System.Drawing.Size(176, 40)
        Me.PB_lienTIS.TabIndex = 1
        Me.PB_lienTIS.Text = "XPictureBox4"
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(8, 16)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(320, 104)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Voici quelques liens vers des sites web que je vous conseille d'aller visiter afi" & _
            "n d'obtenir des informations et des astuces pour arrêter de fumer, et ainsi augm" & _
            "enter vos chances de réussite :"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.TP_aPropos.Controls.Add(Me.LinkLabel)
        Me.TP_aPropos.Controls.Add(Me.Label110)
        Me.TP_aPropos.Controls.Add(Me.Label111)
        Me.TP_aPropos.Controls.Add(Me.Label112)
        Me.TP_aPropos.Controls.Add(Me.Label114)
        Me.TP_aPropos.Controls.Add(Me.Label115)
        Me.TP_aPropos.Controls.Add(Me.Panel48)
        Me.TP_aPropos.Controls.Add(Me.Panel47)
        Me.TP_aPropos.Location = New System.Drawing.Point(0, 0)
        Me.TP_aPropos.Name = "TP_aPropos"
        Me.TP_aPropos.Size = New System.Drawing.Size(336, 376)
        Me.TP_aPropos.TabIndex = 15
        Me.TP_aPropos.Title = "aPropos"
        Me.TP_aPropos.ToolTipText = "aPropos"
        Me.LinkLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LinkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel.LinkArea = New System.Windows.Forms.LinkArea(0, 39)
        Me.LinkLabel.Location = New System.Drawing.Point(120, 72)
        Me.LinkLabel.Name = "LinkLabel"
        Me.LinkLabel.Size = New System.Drawing.Size(208, 16)
        Me.LinkLabel.TabIndex = 16
        Me.LinkLabel.TabStop = True
        Me.LinkLabel.Text = "http://www.arret-tabac.example"
        Me.Label110.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(8, 256)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(320, 72)
        Me.Label110.TabIndex = 15
        Me.Label110.Text = "StopClope  est  un  Freeware. Son utilisation est gratuite et ne soumet pas l'uti" & _
            "lisateur au paiement d'une license. Ce logiciel peut être diffusé librement tant" & _
            " que sa distribution reste gratuite, mais vous ne pouvez pas le désassembler ni " & _
            "le modifier.  L'auteur garde néanmoins la propriété (copyright) de sa création."
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label111.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(8, 120)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(328, 112)
        Me.Label111.TabIndex = 14
        Me.Label111.Text = "             StopClope  a  été  concu  pour  vous aider  dans  votre   dé" & _
            "marche   de    sevrage tabagique. Il vous permet de vous situer par rapport " & _
            " à vos habitudes  de fumeur et vous soutient  afin  d'augmenter  vos chances de " & _
            "réussite."
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)

    End Sub

#End Region

End Class
