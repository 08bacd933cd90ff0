Imports System.Math
Imports System.Convert
Imports System.Runtime.InteropServices


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Main))
		'
		'L_somme_6
		'
		Me.L_somme_6.Size = New System.Drawing.Size(200, 16)
		Me.L_somme_6.TabIndex = 34
		Me.L_somme_6.Text = "Soit XX€ économisés"
		'
		'L_eco_6
		'
		Me.L_eco_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_eco_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_eco_6.Location = New System.Drawing.Point(48, 248)
		Me.L_eco_6.Name = "L_eco_6"
		Me.L_eco_6.Size = New System.Drawing.Size(208, 16)
		Me.L_eco_6.TabIndex = 33
		Me.L_eco_6.Text = "2000 cigarettes non fumées"
		'
		'L_somme_5
		'
		Me.L_somme_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
		Me.L_somme_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_somme_5.Location = New System.Drawing.Point(48, 216)
		Me.L_somme_5.Name = "L_somme_5"
		Me.L_somme_5.Size = New System.Drawing.Size(200, 16)
		Me.L_somme_5.TabIndex = 32
		Me.L_somme_5.Text = "Soit XX€ économisés"
		'
		'L_eco_5
		'
		Me.L_eco_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_eco_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_eco_5.Location = New System.Drawing.Point(48, 200)
		Me.L_eco_5.Name = "L_eco_5"
		Me.L_eco_5.Size = New System.Drawing.Size(208, 16)
		Me.L_eco_5.TabIndex = 31
		Me.L_eco_5.Text = "1000 cigarettes non fumées"
		'
		'L_somme_4
		'
		Me.L_somme_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
		Me.L_somme_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_somme_4.Location = New System.Drawing.Point(48, 168)
		Me.L_somme_4.Name = "L_somme_4"
		Me.L_somme_4.Size = New System.Drawing.Size(200, 16)
		Me.L_somme_4.TabIndex = 30
		Me.L_somme_4.Text = "Soit XX€ économisés"
		'
		'L_eco_4
		'
		Me.L_eco_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_eco_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_eco_4.Location = New System.Drawing.Point(48, 152)
		Me.L_eco_4.Name = "L_eco_4"
		Me.L_eco_4.Size = New System.Drawing.Size(208, 16)
		Me.L_eco_4.TabIndex = 29
		Me.L_eco_4.Text = "500 cigarettes non fumées"
		'
		'L_somme_3
		'
		Me.L_somme_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
		Me.L_somme_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_somme_3.Location = New System.Drawing.Point(48, 120)
		Me.L_somme_3.Name = "L_somme_3"
		Me.L_somme_3.Size = New System.Drawing.Size(200, 16)
		Me.L_somme_3.TabIndex = 28
		Me.L_somme_3.Text = "Soit XX€ économisés"
		'
		'L_eco_3
		'
		Me.L_eco_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_eco_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_eco_3.Location = New System.Drawing.Point(48, 104)
		Me.L_eco_3.Name = "L_eco_3"
		Me.L_eco_3.Size = New System.Drawing.Size(208, 16)
		Me.L_eco_3.TabIndex = 27
		Me.L_eco_3.Text = "100 cigarettes non fumées"
		'
		'L_somme_2
		'
		Me.L_somme_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
		Me.L_somme_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_somme_2.Location = New System.Drawing.Point(48, 72)
		Me.L_somme_2.Name = "L_somme_2"
		Me.L_somme_2.Size = New System.Drawing.Size(200, 16)
		Me.L_somme_2.TabIndex = 26
		Me.L_somme_2.Text = "Soit XX€ économisés"
		'
		'L_somme_1
		'
		Me.L_somme_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic)
		Me.L_somme_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_somme_1.Location = New System.Drawing.Point(48, 24)
		Me.L_somme_1.Name = "L_somme_1"
		Me.L_somme_1.Size = New System.Drawing.Size(200, 16)
		Me.L_somme_1.TabIndex = 25
		Me.L_somme_1.Text = "Soit XX€ économisés"
		'
		'L_eco_2
		'
		Me.L_eco_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_eco_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_eco_2.Location = New System.Drawing.Point(48, 56)
		Me.L_eco_2.Name = "L_eco_2"
		Me.L_eco_2.Size = New System.Drawing.Size(208, 16)
		Me.L_eco_2.TabIndex = 24
		Me.L_eco_2.Text = "50 cigarettes non fumées"
		'
		'L_eco_1
		'
		Me.L_eco_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_eco_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_eco_1.Location = New System.Drawing.Point(48, 8)
		Me.L_eco_1.Name = "L_eco_1"
		Me.L_eco_1.Size = New System.Drawing.Size(208, 16)
		Me.L_eco_1.TabIndex = 23
		Me.L_eco_1.Text = "Le prix d'un paquet économisé"
		'
		'TP_objDureeVie
		'
		Me.TP_objDureeVie.AutoScroll = True
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_17)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_17)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_16)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_15)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_14)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_13)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_12)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_11)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_10)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_9)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_8)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_7)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_6)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_5)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_4)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_3)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_2)
		Me.TP_objDureeVie.Controls.Add(Me.PB_duree_1)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_16)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_15)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_14)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_13)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_12)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_11)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_10)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_9)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_8)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_7)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_6)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_5)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_4)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_3)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_2)
		Me.TP_objDureeVie.Controls.Add(Me.L_duree_1)
		Me.TP_objDureeVie.Location = New System.Drawing.Point(0, 0)
		Me.TP_objDureeVie.Name = "TP_objDureeVie"
		Me.TP_objDureeVie.Size = New System.Drawing.Size(336, 353)
		Me.TP_objDureeVie.TabIndex = 5
		Me.TP_objDureeVie.Title = "Durée de vie épargnée"
		Me.TP_objDureeVie.ToolTipText = "Durée de vie épargnée"
		Me.TP_objDureeVie.Visible = False
		'
		'PB_duree_17
		'
		Me.PB_duree_17.Image = CType(resources.GetObject("PB_duree_17.Image"), System.Drawing.Bitmap)
		Me.PB_duree_17.ImageIndex = 4
		Me.PB_duree_17.ImageList = Me.ImageList
		Me.PB_duree_17.Location = New System.Drawing.Point(16, 656)
		Me.PB_duree_17.Name = "PB_duree_17"
		Me.PB_duree_17.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_17.TabIndex = 74
		'
		'L_duree_17
		'
		Me.L_duree_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_17.Location = New System.Drawing.Point(48, 656)
		Me.L_duree_17.Name = "L_duree_17"
		Me.L_duree_17.Size = New System.Drawing.Size(208, 32)
		Me.L_duree_17.TabIndex = 73
		Me.L_duree_17.Text = "1 an de vie épargné"
		'
		'PB_duree_16
		'
		Me.PB_duree_16.Image = CType(resources.GetObject("PB_duree_16.Image"), System.Drawing.Bitmap)
		Me.PB_duree_16.ImageIndex = 4
		Me.PB_duree_16.ImageList = Me.ImageList
		Me.PB_duree_16.Location = New System.Drawing.Point(16, 616)
		Me.PB_duree_16.Name = "PB_duree_16"
		Me.PB_duree_16.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_16.TabIndex = 72
		'
		'PB_duree_15
		'
		Me.PB_duree_15.Image = CType(resources.GetObject("PB_duree_15.Image"), System.Drawing.Bitmap)
		Me.PB_duree_15.ImageIndex = 4
		Me.PB_duree_15.ImageList = Me.ImageList
		Me.PB_duree_15.Location = New System.Drawing.Point(16, 576)
		Me.PB_duree_15.Name = "PB_duree_15"
		Me.PB_duree_15.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_15.TabIndex = 71
		'
		'PB_duree_14
		'
		Me.PB_duree_14.Image = CType(resources.GetObject("PB_duree_14.Image"), System.Drawing.Bitmap)
		Me.PB_duree_14.ImageIndex = 4
		Me.PB_duree_14.ImageList = Me.ImageList
		Me.PB_duree_14.Location = New System.Drawing.Point(16, 536)
		Me.PB_duree_14.Name = "PB_duree_14"
		Me.PB_duree_14.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_14.TabIndex = 70
		'
		'PB_duree_13
		'
		Me.PB_duree_13.Image = CType(resources.GetObject("PB_duree_13.Image"), System.Drawing.Bitmap)
		Me.PB_duree_13.ImageIndex = 4
		Me.PB_duree_13.ImageList = Me.ImageList
		Me.PB_duree_13.Location = New System.Drawing.Point(16, 496)
		Me.PB_duree_13.Name = "PB_duree_13"
		Me.PB_duree_13.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_13.TabIndex = 69
		'
		'PB_duree_12
		'
		Me.PB_duree_12.Image = CType(resources.GetObject("PB_duree_12.Image"), System.Drawing.Bitmap)
		Me.PB_duree_12.ImageIndex = 4
		Me.PB_duree_12.ImageList = Me.ImageList
		Me.PB_duree_12.Location = New System.Drawing.Point(16, 456)
		Me.PB_duree_12.Name = "PB_duree_12"
		Me.PB_duree_12.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_12.TabIndex = 68
		'
		'PB_duree_11
		'
		Me.PB_duree_11.Image = CType(resources.GetObject("PB_duree_11.Image"), System.Drawing.Bitmap)
		Me.PB_duree_11.ImageIndex = 4
		Me.PB_duree_11.ImageList = Me.ImageList
		Me.PB_duree_11.Location = New System.Drawing.Point(16, 416)
		Me.PB_duree_11.Name = "PB_duree_11"
		Me.PB_duree_11.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_11.TabIndex = 67
		'
		'PB_duree_10
		'
		Me.PB_duree_10.Image = CType(resources.GetObject("PB_duree_10.Image"), System.Drawing.Bitmap)
		Me.PB_duree_10.ImageIndex = 4
		Me.PB_duree_10.ImageList = Me.ImageList
		Me.PB_duree_10.Location = New System.Drawing.Point(16, 376)
		Me.PB_duree_10.Name = "PB_duree_10"
		Me.PB_duree_10.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_10.TabIndex = 66
		'
		'PB_duree_9
		'
		Me.PB_duree_9.Image = CType(resources.GetObject("PB_duree_9.Image"), System.Drawing.Bitmap)
		Me.PB_duree_9.ImageIndex = 4
		Me.PB_duree_9.ImageList = Me.ImageList
		Me.PB_duree_9.Location = New System.Drawing.Point(16, 336)
		Me.PB_duree_9.Name = "PB_duree_9"
		Me.PB_duree_9.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_9.TabIndex = 65
		'
		'PB_duree_8
		'
		Me.PB_duree_8.Image = CType(resources.GetObject("PB_duree_8.Image"), System.Drawing.Bitmap)
		Me.PB_duree_8.ImageIndex = 4
		Me.PB_duree_8.ImageList = Me.ImageList
		Me.PB_duree_8.Location = New System.Drawing.Point(16, 296)
		Me.PB_duree_8.Name = "PB_duree_8"
		Me.PB_duree_8.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_8.TabIndex = 64
		'
		'PB_duree_7
		'
		Me.PB_duree_7.Image = CType(resources.GetObject("PB_duree_7.Image"), System.Drawing.Bitmap)
		Me.PB_duree_7.ImageIndex = 4
		Me.PB_duree_7.ImageList = Me.ImageList
		Me.PB_duree_7.Location = New System.Drawing.Point(16, 256)
		Me.PB_duree_7.Name = "PB_duree_7"
		Me.PB_duree_7.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_7.TabIndex = 63
		'
		'PB_duree_6
		'
		Me.PB_duree_6.Image = CType(resources.GetObject("PB_duree_6.Image"), System.Drawing.Bitmap)
		Me.PB_duree_6.ImageIndex = 4
		Me.PB_duree_6.ImageList = Me.ImageList
		Me.PB_duree_6.Location = New System.Drawing.Point(16, 216)
		Me.PB_duree_6.Name = "PB_duree_6"
		Me.PB_duree_6.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_6.TabIndex = 62
		'
		'PB_duree_5
		'
		Me.PB_duree_5.Image = CType(resources.GetObject("PB_duree_5.Image"), System.Drawing.Bitmap)
		Me.PB_duree_5.ImageIndex = 4
		Me.PB_duree_5.ImageList = Me.ImageList
		Me.PB_duree_5.Location = New System.Drawing.Point(16, 176)
		Me.PB_duree_5.Name = "PB_duree_5"
		Me.PB_duree_5.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_5.TabIndex = 61
		'
		'PB_duree_4
		'
		Me.PB_duree_4.Image = CType(resources.GetObject("PB_duree_4.Image"), System.Drawing.Bitmap)
		Me.PB_duree_4.ImageIndex = 4
		Me.PB_duree_4.ImageList = Me.ImageList
		Me.PB_duree_4.Location = New System.Drawing.Point(16, 136)
		Me.PB_duree_4.Name = "PB_duree_4"
		Me.PB_duree_4.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_4.TabIndex = 60
		'
		'PB_duree_3
		'
		Me.PB_duree_3.Image = CType(resources.GetObject("PB_duree_3.Image"), System.Drawing.Bitmap)
		Me.PB_duree_3.ImageIndex = 4
		Me.PB_duree_3.ImageList = Me.ImageList
		Me.PB_duree_3.Location = New System.Drawing.Point(16, 96)
		Me.PB_duree_3.Name = "PB_duree_3"
		Me.PB_duree_3.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_3.TabIndex = 59
		'
		'PB_duree_2
		'
		Me.PB_duree_2.Image = CType(resources.GetObject("PB_duree_2.Image"), System.Drawing.Bitmap)
		Me.PB_duree_2.ImageIndex = 4
		Me.PB_duree_2.ImageList = Me.ImageList
		Me.PB_duree_2.Location = New System.Drawing.Point(16, 56)
		Me.PB_duree_2.Name = "PB_duree_2"
		Me.PB_duree_2.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_2.TabIndex = 58
		'
		'PB_duree_1
		'
		Me.PB_duree_1.Image = CType(resources.GetObject("PB_duree_1.Image"), System.Drawing.Bitmap)
		Me.PB_duree_1.ImageIndex = 4
		Me.PB_duree_1.ImageList = Me.ImageList
		Me.PB_duree_1.Location = New System.Drawing.Point(16, 16)
		Me.PB_duree_1.Name = "PB_duree_1"
		Me.PB_duree_1.Size = New System.Drawing.Size(24, 24)
		Me.PB_duree_1.TabIndex = 57
		'
		'L_duree_16
		'
		Me.L_duree_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_16.Location = New System.Drawing.Point(48, 616)
		Me.L_duree_16.Name = "L_duree_16"
		Me.L_duree_16.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_16.TabIndex = 56
		Me.L_duree_16.Text = "6 mois de vie épargnés"
		'
		'L_duree_15
		'
		Me.L_duree_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_15.Location = New System.Drawing.Point(48, 576)
		Me.L_duree_15.Name = "L_duree_15"
		Me.L_duree_15.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_15.TabIndex = 55
		Me.L_duree_15.Text = "5 mois de vie épargnés"
		'
		'L_duree_14
		'
		Me.L_duree_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_14.Location = New System.Drawing.Point(48, 536)
		Me.L_duree_14.Name = "L_duree_14"
		Me.L_duree_14.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_14.TabIndex = 54
		Me.L_duree_14.Text = "4 mois de vie épargnés"
		'
		'L_duree_13
		'
		Me.L_duree_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_13.Location = New System.Drawing.Point(48, 496)
		Me.L_duree_13.Name = "L_duree_13"
		Me.L_duree_13.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_13.TabIndex = 53
		Me.L_duree_13.Text = "3 mois de vie épargnés"
		'
		'L_duree_12
		'
		Me.L_duree_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_12.Location = New System.Drawing.Point(48, 456)
		Me.L_duree_12.Name = "L_duree_12"
		Me.L_duree_12.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_12.TabIndex = 52
		Me.L_duree_12.Text = "2 mois de vie épargnés"
		'
		'L_duree_11
		'
		Me.L_duree_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_11.Location = New System.Drawing.Point(48, 416)
		Me.L_duree_11.Name = "L_duree_11"
		Me.L_duree_11.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_11.TabIndex = 51
		Me.L_duree_11.Text = "1 mois de vie épargné"
		'
		'L_duree_10
		'
		Me.L_duree_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_10.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_10.Location = New System.Drawing.Point(48, 376)
		Me.L_duree_10.Name = "L_duree_10"
		Me.L_duree_10.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_10.TabIndex = 50
		Me.L_duree_10.Text = "4 semaines de vie épargnées"
		'
		'L_duree_9
		'
		Me.L_duree_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_9.Location = New System.Drawing.Point(48, 336)
		Me.L_duree_9.Name = "L_duree_9"
		Me.L_duree_9.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_9.TabIndex = 49
		Me.L_duree_9.Text = "3 semaines de vie épargnées"
		'
		'L_duree_8
		'
		Me.L_duree_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_8.Location = New System.Drawing.Point(48, 296)
		Me.L_duree_8.Name = "L_duree_8"
		Me.L_duree_8.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_8.TabIndex = 48
		Me.L_duree_8.Text = "2 semaines de vie épargnées"
		'
		'L_duree_7
		'
		Me.L_duree_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_7.Location = New System.Drawing.Point(48, 256)
		Me.L_duree_7.Name = "L_duree_7"
		Me.L_duree_7.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_7.TabIndex = 47
		Me.L_duree_7.Text = "1 semaine de vie épargnée"
		'
		'L_duree_6
		'
		Me.L_duree_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_6.Location = New System.Drawing.Point(48, 216)
		Me.L_duree_6.Name = "L_duree_6"
		Me.L_duree_6.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_6.TabIndex = 46
		Me.L_duree_6.Text = "6 jours de vie épargnés"
		'
		'L_duree_5
		'
		Me.L_duree_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_5.Location = New System.Drawing.Point(48, 176)
		Me.L_duree_5.Name = "L_duree_5"
		Me.L_duree_5.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_5.TabIndex = 45
		Me.L_duree_5.Text = "5 jours de vie épargnés"
		'
		'L_duree_4
		'
		Me.L_duree_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_4.Location = New System.Drawing.Point(48, 136)
		Me.L_duree_4.Name = "L_duree_4"
		Me.L_duree_4.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_4.TabIndex = 44
		Me.L_duree_4.Text = "4 jours de vie épargnés"
		'
		'L_duree_3
		'
		Me.L_duree_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_3.Location = New System.Drawing.Point(48, 96)
		Me.L_duree_3.Name = "L_duree_3"
		Me.L_duree_3.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_3.TabIndex = 43
		Me.L_duree_3.Text = "3 jours de vie épargnés"
		'
		'L_duree_2
		'
		Me.L_duree_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_2.Location = New System.Drawing.Point(48, 56)
		Me.L_duree_2.Name = "L_duree_2"
		Me.L_duree_2.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_2.TabIndex = 42
		Me.L_duree_2.Text = "2 jours de vie épargnés"
		'
		'L_duree_1
		'
		Me.L_duree_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.L_duree_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.L_duree_1.Location = New System.Drawing.Point(48, 16)
		Me.L_duree_1.Name = "L_duree_1"
		Me.L_duree_1.Size = New System.Drawing.Size(208, 16)
		Me.L_duree_1.TabIndex = 41
		Me.L_duree_1.Text = "1 jour de vie épargné"
		'
		'TP_testFagerstrom
		'
		Me.TP_testFagerstrom.AutoScroll = True
		Me.TP_testFagerstrom.Controls.Add(Me.Label48)
		Me.TP_testFagerstrom.Controls.Add(Me.B_calcFagerstrom)
		Me.TP_testFagerstrom.Controls.Add(Me.Panel6)
		Me.TP_testFagerstrom.Controls.Add(Me.Label7)
		Me.TP_testFagerstrom.Controls.Add(Me.Panel5)
		Me.TP_testFagerstrom.Controls.Add(Me.Label6)
		Me.TP_testFagerstrom.Controls.Add(Me.Panel4)
		Me.TP_testFagerstrom.Controls.Add(Me.Label5)
		Me.TP_testFagerstrom.Controls.Add(Me.Panel3)
		Me.TP_testFagerstrom.Controls.Add(Me.Label4)
		Me.TP_testFagerstrom.Controls.Add(Me.Panel2)
		Me.TP_testFagerstrom.Controls.Add(Me.Label3)
		Me.TP_testFagerstrom.Controls.Add(Me.Panel1)
		Me.TP_testFagerstrom.Controls.Add(Me.Label2)
		Me.TP_testFagerstrom.Controls.Add(Me.Label1)
		Me.TP_testFagerstrom.Location = New System.Drawing.Point(0, 0)
		Me.TP_testFagerstrom.Name = "TP_testFagerstrom"
		Me.TP_testFagerstrom.Size = New System.Drawing.Size(336, 376)
		Me.TP_testFagerstrom.TabIndex = 3
		Me.TP_testFagerstrom.Title = "testFagerstrom"
		Me.TP_testFagerstrom.ToolTipText = "testFagerstrom"
		'
		'Label48
		'
		Me.Label48.ForeColor = System.Drawing.Color.White
		Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label48.Location = New System.Drawing.Point(152, 632)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(24, 16)
		Me.Label48.TabIndex = 16
		Me.Label48.Text = "_"
		'
		'B_calcFagerstrom
		'
		Me.B_calcFagerstrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.B_calcFagerstrom.Image = CType(resources.GetObject("B_calcFagerstrom.Image"), System.Drawing.Image)
		Me.B_calcFagerstrom.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.B_calcFagerstrom.Location = New System.Drawing.Point(80, 600)
		Me.B_calcFagerstrom.Name = "B_calcFagerstrom"
		Me.B_calcFagerstrom.Size = New System.Drawing.Size(176, 24)
		Me.B_calcFagerstrom.TabIndex = 15
		Me.B_calcFagerstrom.Text = "Calculer votre dépendance"
		'
		'Panel6
		'
		Me.Panel6.Controls.Add(Me.F_Q6_1)
		Me.Panel6.Controls.Add(Me.F_Q6_2)
		Me.Panel6.Location = New System.Drawing.Point(8, 552)
		Me.Panel6.Name = "Panel6"
		Me.Panel6.Size = New System.Drawing.Size(304, 24)
		Me.Panel6.TabIndex = 14
		'
		'F_Q6_1
		'
		Me.F_Q6_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q6_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q6_1.Location = New System.Drawing.Point(8, 0)
		Me.F_Q6_1.Name = "F_Q6_1"
		Me.F_Q6_1.Size = New System.Drawing.Size(120, 24)
		Me.F_Q6_1.TabIndex = 2
		Me.F_Q6_1.Text = "Oui"
		'
		'F_Q6_2
		'
		Me.F_Q6_2.Checked = True
		Me.F_Q6_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q6_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q6_2.Location = New System.Drawing.Point(168, 0)
		Me.F_Q6_2.Name = "F_Q6_2"
		Me.F_Q6_2.TabIndex = 3
		Me.F_Q6_2.TabStop = True
		Me.F_Q6_2.Text = "Non"
		'
		'Label7
		'
		Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label7.Location = New System.Drawing.Point(8, 520)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(304, 32)
		Me.Label7.TabIndex = 13
		Me.Label7.Text = "Fumez-vous même si une maladie vous oblige à rester au lit ?"
		'
		'Panel5
		'
		Me.Panel5.Controls.Add(Me.F_Q5_1)
		Me.Panel5.Controls.Add(Me.F_Q5_2)
		Me.Panel5.Location = New System.Drawing.Point(8, 464)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(304, 24)
		Me.Panel5.TabIndex = 12
		'
		'F_Q5_1
		'
		Me.F_Q5_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q5_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q5_1.Location = New System.Drawing.Point(8, 0)
		Me.F_Q5_1.Name = "F_Q5_1"
		Me.F_Q5_1.Size = New System.Drawing.Size(120, 24)
		Me.F_Q5_1.TabIndex = 2
		Me.F_Q5_1.Text = "Oui"
		'
		'F_Q5_2
		'
		Me.F_Q5_2.Checked = True
		Me.F_Q5_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q5_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q5_2.Location = New System.Drawing.Point(168, 0)
		Me.F_Q5_2.Name = "F_Q5_2"
		Me.F_Q5_2.TabIndex = 3
		Me.F_Q5_2.TabStop = True
		Me.F_Q5_2.Text = "Non"
		'
		'Label6
		'
		Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label6.Location = New System.Drawing.Point(8, 432)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(304, 32)
		Me.Label6.TabIndex = 11
		Me.Label6.Text = "Fumez-vous de façon plus rapprochée dans la première heure après le réveil que pe" & _
		"ndant le reste de la journée ?"
		'
		'Panel4
		'
		Me.Panel4.Controls.Add(Me.F_Q4_4)
		Me.Panel4.Controls.Add(Me.F_Q4_3)
		Me.Panel4.Controls.Add(Me.F_Q4_1)
		Me.Panel4.Controls.Add(Me.F_Q4_2)
		Me.Panel4.Location = New System.Drawing.Point(8, 352)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(304, 48)
		Me.Panel4.TabIndex = 10
		'
		'F_Q4_4
		'
		Me.F_Q4_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q4_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q4_4.Location = New System.Drawing.Point(168, 24)
		Me.F_Q4_4.Name = "F_Q4_4"
		Me.F_Q4_4.TabIndex = 5
		Me.F_Q4_4.Text = "31 ou plus"
		'
		'F_Q4_3
		'
		Me.F_Q4_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q4_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q4_3.Location = New System.Drawing.Point(8, 24)
		Me.F_Q4_3.Name = "F_Q4_3"
		Me.F_Q4_3.Size = New System.Drawing.Size(120, 24)
		Me.F_Q4_3.TabIndex = 4
		Me.F_Q4_3.Text = "21 à 30"
		'
		'F_Q4_1
		'
		Me.F_Q4_1.Checked = True
		Me.F_Q4_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q4_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q4_1.Location = New System.Drawing.Point(8, 0)
		Me.F_Q4_1.Name = "F_Q4_1"
		Me.F_Q4_1.Size = New System.Drawing.Size(120, 24)
		Me.F_Q4_1.TabIndex = 2
		Me.F_Q4_1.TabStop = True
		Me.F_Q4_1.Text = "10 ou moins"
		'
		'F_Q4_2
		'
		Me.F_Q4_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q4_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q4_2.Location = New System.Drawing.Point(168, 0)
		Me.F_Q4_2.Name = "F_Q4_2"
		Me.F_Q4_2.TabIndex = 3
		Me.F_Q4_2.Text = "11 à 20"
		'
		'Label5
		'
		Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label5.Location = New System.Drawing.Point(8, 336)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(304, 24)
		Me.Label5.TabIndex = 9
		Me.Label5.Text = "Combien de cigarettes fumez-vous par jour en moyenne?"
		'
		'Panel3
		'
		Me.Panel3.Controls.Add(Me.F_Q3_1)
		Me.Panel3.Controls.Add(Me.F_Q3_2)
		Me.Panel3.Location = New System.Drawing.Point(8, 280)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(304, 24)
		Me.Panel3.TabIndex = 8
		'
		'F_Q3_1
		'
		Me.F_Q3_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q3_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q3_1.Location = New System.Drawing.Point(8, 0)
		Me.F_Q3_1.Name = "F_Q3_1"
		Me.F_Q3_1.Size = New System.Drawing.Size(120, 24)
		Me.F_Q3_1.TabIndex = 2
		Me.F_Q3_1.Text = "La première"
		'
		'F_Q3_2
		'
		Me.F_Q3_2.Checked = True
		Me.F_Q3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q3_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q3_2.Location = New System.Drawing.Point(168, 0)
		Me.F_Q3_2.Name = "F_Q3_2"
		Me.F_Q3_2.TabIndex = 3
		Me.F_Q3_2.TabStop = True
		Me.F_Q3_2.Text = "Une autre"
		'
		'Label4
		'
		Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label4.Location = New System.Drawing.Point(8, 264)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(304, 16)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "Quelle cigarette trouvez-vous la plus indispensable ?"
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.F_Q2_1)
		Me.Panel2.Controls.Add(Me.F_Q2_2)
		Me.Panel2.Location = New System.Drawing.Point(8, 208)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(304, 24)
		Me.Panel2.TabIndex = 6
		'
		'F_Q2_1
		'
		Me.F_Q2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q2_1.Location = New System.Drawing.Point(8, 0)
		Me.F_Q2_1.Name = "F_Q2_1"
		Me.F_Q2_1.Size = New System.Drawing.Size(120, 24)
		Me.F_Q2_1.TabIndex = 2
		Me.F_Q2_1.Text = "Oui"
		'
		'F_Q2_2
		'
		Me.F_Q2_2.Checked = True
		Me.F_Q2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q2_2.Location = New System.Drawing.Point(168, 0)
		Me.F_Q2_2.Name = "F_Q2_2"
		Me.F_Q2_2.TabIndex = 3
		Me.F_Q2_2.TabStop = True
		Me.F_Q2_2.Text = "Non"
		'
		'Label3
		'
		Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label3.Location = New System.Drawing.Point(8, 176)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(304, 32)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "Trouvez-vous difficile de ne pas fumer dans les endroits interdits comme les cinéma" & _
		"s ou les  bibliothèques ?"
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.F_Q1_4)
		Me.Panel1.Controls.Add(Me.F_Q1_3)
		Me.Panel1.Controls.Add(Me.F_Q1_1)
		Me.Panel1.Controls.Add(Me.F_Q1_2)
		Me.Panel1.Location = New System.Drawing.Point(8, 96)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(304, 48)
		Me.Panel1.TabIndex = 4
		'
		'F_Q1_4
		'
		Me.F_Q1_4.Checked = True
		Me.F_Q1_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q1_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q1_4.Location = New System.Drawing.Point(168, 24)
		Me.F_Q1_4.Name = "F_Q1_4"
		Me.F_Q1_4.TabIndex = 5
		Me.F_Q1_4.TabStop = True
		Me.F_Q1_4.Text = "Après 1 heure"
		'
		'F_Q1_3
		'
		Me.F_Q1_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q1_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q1_3.Location = New System.Drawing.Point(8, 24)
		Me.F_Q1_3.Name = "F_Q1_3"
		Me.F_Q1_3.Size = New System.Drawing.Size(120, 24)
		Me.F_Q1_3.TabIndex = 4
		Me.F_Q1_3.Text = "31 à 60 minutes"
		'
		'F_Q1_1
		'
		Me.F_Q1_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q1_1.Location = New System.Drawing.Point(8, 0)
		Me.F_Q1_1.Name = "F_Q1_1"
		Me.F_Q1_1.Size = New System.Drawing.Size(120, 24)
		Me.F_Q1_1.TabIndex = 2
		Me.F_Q1_1.Text = "Moins de 5 minutes"
		'
		'F_Q1_2
		'
		Me.F_Q1_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.F_Q1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.F_Q1_2.Location = New System.Drawing.Point(168, 0)
		Me.F_Q1_2.Name = "F_Q1_2"
		Me.F_Q1_2.TabIndex = 3
		Me.F_Q1_2.Text = "6 à 30 minutes"
		'
		'Label2
		'
		Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label2.Location = New System.Drawing.Point(8, 64)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(304, 32)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Combien de temps après vous être réveillé, fumez-vous votre première cigarette ?"
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Regular), System.Drawing.FontStyle))
		Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Label1.Location = New System.Drawing.Point(8, 8)
	End Sub

#End Region

End Class
