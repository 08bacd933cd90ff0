Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.Label38.Size = New System.Drawing.Size(96, 16)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "Plaisir du geste"
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(48, 344)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "B :"
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(64, 328)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(96, 16)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Stimulation"
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(48, 328)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 16)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "A :"
        Me.Graph1.AxisLabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Graph1.fMaxX = 1
        Me.Graph1.fMaxY = 1
        Me.Graph1.fMinX = 0
        Me.Graph1.fMinY = 0
        Me.Graph1.GraphItems.Add(Me.GI_H_stimulation)
        Me.Graph1.GraphItems.Add(Me.GI_H_plaisir)
        Me.Graph1.GraphItems.Add(Me.GI_H_relaxation)
        Me.Graph1.GraphItems.Add(Me.GI_H_anxiete)
        Me.Graph1.GraphItems.Add(Me.GI_H_besoin)
        Me.Graph1.GraphItems.Add(Me.GI_H_habitude)
        Me.Graph1.HeaderColor = System.Drawing.SystemColors.ActiveCaption
        Me.Graph1.HeaderFont = New System.Drawing.Font("Arial", 16.0!)
        Me.Graph1.Is3D = True
        Me.Graph1.LineColor = System.Drawing.Color.Empty
        Me.Graph1.LOBF = False
        Me.Graph1.LOBFColor = System.Drawing.Color.Empty
        Me.Graph1.Location = New System.Drawing.Point(0, 0)
        Me.Graph1.Name = "Graph1"
        Me.Graph1.Size = New System.Drawing.Size(336, 376)
        Me.Graph1.TabIndex = 1
        Me.Graph1.Text = "Catégorie de fumeur :"
        Me.Graph1.XAxisColor = System.Drawing.SystemColors.ControlText
        Me.Graph1.XAxisLabel = ""
        Me.Graph1.YAxisColor = System.Drawing.SystemColors.ControlText
        Me.Graph1.YAxisLabel = "Score :"
        Me.GI_H_stimulation.AxisLabel = "A"
        Me.GI_H_stimulation.BarColor = System.Drawing.Color.ForestGreen
        Me.GI_H_stimulation.GradientBottom = System.Drawing.Color.DarkGreen
        Me.GI_H_stimulation.GradientTop = System.Drawing.Color.LimeGreen
        Me.GI_H_stimulation.ShowValueOnTop = True
        Me.GI_H_stimulation.Tag = ""
        Me.GI_H_stimulation.Value = 0
        Me.GI_H_stimulation.X = 0
        Me.GI_H_stimulation.Y = 0
        Me.GI_H_plaisir.AxisLabel = "B"
        Me.GI_H_plaisir.BarColor = System.Drawing.Color.LimeGreen
        Me.GI_H_plaisir.GradientBottom = System.Drawing.Color.Green
        Me.GI_H_plaisir.GradientTop = System.Drawing.Color.GreenYellow
        Me.GI_H_plaisir.ShowValueOnTop = True
        Me.GI_H_plaisir.Tag = ""
        Me.GI_H_plaisir.Value = 0
        Me.GI_H_plaisir.X = 0
        Me.GI_H_plaisir.Y = 0
        Me.GI_H_relaxation.AxisLabel = "C"
        Me.GI_H_relaxation.BarColor = System.Drawing.Color.YellowGreen
        Me.GI_H_relaxation.GradientBottom = System.Drawing.Color.GreenYellow
        Me.GI_H_relaxation.GradientTop = System.Drawing.Color.Yellow
        Me.GI_H_relaxation.ShowValueOnTop = True
        Me.GI_H_relaxation.Tag = ""
        Me.GI_H_relaxation.Value = 0
        Me.GI_H_relaxation.X = 0
        Me.GI_H_relaxation.Y = 0
        Me.GI_H_anxiete.AxisLabel = "D"
        Me.GI_H_anxiete.BarColor = System.Drawing.Color.Orange
        Me.GI_H_anxiete.GradientBottom = System.Drawing.Color.DarkOrange
        Me.GI_H_anxiete.GradientTop = System.Drawing.Color.Khaki
        Me.GI_H_anxiete.ShowValueOnTop = True
        Me.GI_H_anxiete.Tag = ""
        Me.GI_H_anxiete.Value = 0
        Me.GI_H_anxiete.X = 0
        Me.GI_H_anxiete.Y = 0
        Me.GI_H_besoin.AxisLabel = "E"
        Me.GI_H_besoin.BarColor = System.Drawing.Color.OrangeRed
        Me.GI_H_besoin.GradientBottom = System.Drawing.Color.Red
        Me.GI_H_besoin.GradientTop = System.Drawing.Color.Coral
        Me.GI_H_besoin.ShowValueOnTop = True
        Me.GI_H_besoin.Tag = ""
        Me.GI_H_besoin.Value = 0
        Me.GI_H_besoin.X = 0
        Me.GI_H_besoin.Y = 0
        Me.GI_H_habitude.AxisLabel = "F"
        Me.GI_H_habitude.BarColor = System.Drawing.Color.Red
        Me.GI_H_habitude.GradientBottom = System.Drawing.Color.DarkRed
        Me.GI_H_habitude.GradientTop = System.Drawing.Color.OrangeRed
        Me.GI_H_habitude.ShowValueOnTop = True
        Me.GI_H_habitude.Tag = ""
        Me.GI_H_habitude.Value = 0
        Me.GI_H_habitude.X = 0
        Me.GI_H_habitude.Y = 0
        Me.TP_testDemaria.AutoScroll = True
        Me.TP_testDemaria.Controls.Add(Me.Label72)
        Me.TP_testDemaria.Controls.Add(Me.Label71)
        Me.TP_testDemaria.Controls.Add(Me.Panel46)
        Me.TP_testDemaria.Controls.Add(Me.Label70)
        Me.TP_testDemaria.Controls.Add(Me.Panel45)
        Me.TP_testDemaria.Controls.Add(Me.Label69)
        Me.TP_testDemaria.Controls.Add(Me.Panel44)
        Me.TP_testDemaria.Controls.Add(Me.Label68)
        Me.TP_testDemaria.Controls.Add(Me.Panel43)
        Me.TP_testDemaria.Controls.Add(Me.Label67)
        Me.TP_testDemaria.Controls.Add(Me.Label65)
        Me.TP_testDemaria.Controls.Add(Me.Panel42)
        Me.TP_testDemaria.Controls.Add(Me.Label64)
        Me.TP_testDemaria.Controls.Add(Me.Panel41)
        Me.TP_testDemaria.Controls.Add(Me.Label63)
        Me.TP_testDemaria.Controls.Add(Me.Panel40)
        Me.TP_testDemaria.Controls.Add(Me.Label62)
        Me.TP_testDemaria.Controls.Add(Me.Panel39)
        Me.TP_testDemaria.Controls.Add(Me.Label61)
        Me.TP_testDemaria.Controls.Add(Me.Panel38)
        Me.TP_testDemaria.Controls.Add(Me.Label60)
        Me.TP_testDemaria.Controls.Add(Me.Panel37)
        Me.TP_testDemaria.Controls.Add(Me.Label59)
        Me.TP_testDemaria.Controls.Add(Me.Panel36)
        Me.TP_testDemaria.Controls.Add(Me.Label58)
        Me.TP_testDemaria.Controls.Add(Me.Panel35)
        Me.TP_testDemaria.Controls.Add(Me.Label57)
        Me.TP_testDemaria.Controls.Add(Me.Panel34)
        Me.TP_testDemaria.Controls.Add(Me.Label56)
        Me.TP_testDemaria.Controls.Add(Me.Panel33)
        Me.TP_testDemaria.Controls.Add(Me.Label55)
        Me.TP_testDemaria.Controls.Add(Me.Panel32)
        Me.TP_testDemaria.Controls.Add(Me.Label54)
        Me.TP_testDemaria.Controls.Add(Me.Panel31)
        Me.TP_testDemaria.Controls.Add(Me.Label53)
        Me.TP_testDemaria.Controls.Add(Me.Panel30)
        Me.TP_testDemaria.Controls.Add(Me.Label52)
        Me.TP_testDemaria.Controls.Add(Me.Panel29)
        Me.TP_testDemaria.Controls.Add(Me.Label50)
        Me.TP_testDemaria.Controls.Add(Me.Label51)
        Me.TP_testDemaria.Controls.Add(Me.Panel28)
        Me.TP_testDemaria.Controls.Add(Me.B_calcDemaria)
        Me.TP_testDemaria.Location = New System.Drawing.Point(0, 0)
        Me.TP_testDemaria.Name = "TP_testDemaria"
        Me.TP_testDemaria.Size = New System.Drawing.Size(336, 376)
        Me.TP_testDemaria.TabIndex = 7
        Me.TP_testDemaria.Title = "testDemaria"
        Me.TP_testDemaria.ToolTipText = "testDemaria"
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(8, 8)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(304, 56)
        Me.Label72.TabIndex = 77
        Me.Label72.Text = "Ce test d'autoévaluation  mesure vos chances de réussite du sevrage tabagique et v" & _
        "ous permet de choisir le bon moment : "
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(8, 80)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(304, 16)
        Me.Label71.TabIndex = 76
        Me.Label71.Text = "Je choisis d'arrêter de fumer"
        Me.Panel46.Controls.Add(Me.D_Q1_3)
        Me.Panel46.Controls.Add(Me.D_Q1_2)
        Me.Panel46.Controls.Add(Me.D_Q1_1)
        Me.Panel46.Location = New System.Drawing.Point(8, 96)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(304, 48)
        Me.Panel46.TabIndex = 75
        Me.D_Q1_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q1_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q1_3.Location = New System.Drawing.Point(8, 24)
        Me.D_Q1_3.Name = "D_Q1_3"
        Me.D_Q1_3.Size = New System.Drawing.Size(152, 24)
        Me.D_Q1_3.TabIndex = 4
        Me.D_Q1_3.Text = "Sur avis de ma famille"
        Me.D_Q1_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q1_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q1_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q1_2.Name = "D_Q1_2"
        Me.D_Q1_2.Size = New System.Drawing.Size(128, 24)
        Me.D_Q1_2.TabIndex = 3
        Me.D_Q1_2.Text = "Sur avis du médecin"
        Me.D_Q1_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q1_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q1_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q1_1.Name = "D_Q1_1"
        Me.D_Q1_1.Size = New System.Drawing.Size(152, 24)
        Me.D_Q1_1.TabIndex = 2
        Me.D_Q1_1.Text = "Par décision personnelle"
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(8, 168)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(304, 16)
        Me.Label70.TabIndex = 74
        Me.Label70.Text = "J'ai déjà arrêté de fumer pendant plus d'une semaine"
        Me.Panel45.Controls.Add(Me.D_Q2_2)
        Me.Panel45.Controls.Add(Me.D_Q2_1)
        Me.Panel45.Location = New System.Drawing.Point(8, 184)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(304, 24)
        Me.Panel45.TabIndex = 73
        Me.D_Q2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q2_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q2_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q2_2.Name = "D_Q2_2"
        Me.D_Q2_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q2_2.TabIndex = 3
        Me.D_Q2_2.Text = "Non"
        Me.D_Q2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q2_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q2_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q2_1.Name = "D_Q2_1"
        Me.D_Q2_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q2_1.TabIndex = 2
        Me.D_Q2_1.Text = "Oui"
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(8, 232)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(304, 16)
        Me.Label69.TabIndex = 72
        Me.Label69.Text = "Actuellement, je n'ai pas de problèmes professionnels"
        Me.Panel44.Controls.Add(Me.D_Q3_2)
        Me.Panel44.Controls.Add(Me.D_Q3_1)
        Me.Panel44.Location = New System.Drawing.Point(8, 248)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(304, 24)
        Me.Panel44.TabIndex = 71
        Me.D_Q3_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q3_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q3_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q3_2.Name = "D_Q3_2"
        Me.D_Q3_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q3_2.TabIndex = 3
        Me.D_Q3_2.Text = "Non"
        Me.D_Q3_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q3_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q3_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q3_1.Name = "D_Q3_1"
        Me.D_Q3_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q3_1.TabIndex = 2
        Me.D_Q3_1.Text = "Oui"
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(8, 296)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(304, 16)
        Me.Label68.TabIndex = 70
        Me.Label68.Text = "Actuellement, je n'ai pas de problèmes familiaux"
        Me.Panel43.Controls.Add(Me.D_Q4_2)
        Me.Panel43.Controls.Add(Me.D_Q4_1)
        Me.Panel43.Location = New System.Drawing.Point(8, 312)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(304, 24)
        Me.Panel43.TabIndex = 69
        Me.D_Q4_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q4_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q4_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q4_2.Name = "D_Q4_2"
        Me.D_Q4_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q4_2.TabIndex = 3
        Me.D_Q4_2.Text = "Non"
        Me.D_Q4_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q4_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q4_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q4_1.Name = "D_Q4_1"
        Me.D_Q4_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q4_1.TabIndex = 2
        Me.D_Q4_1.Text = "Oui"
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(152, 1104)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(24, 16)
        Me.Label67.TabIndex = 68
        Me.Label67.Text = "_"
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(8, 1000)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(304, 16)
        Me.Label65.TabIndex = 66
        Me.Label65.Text = "Je veux accéder à une qualité de vie meilleure"
        Me.Panel42.Controls.Add(Me.D_Q15_2)
        Me.Panel42.Controls.Add(Me.D_Q15_1)
        Me.Panel42.Controls.Add(Me.Label66)
        Me.Panel42.Location = New System.Drawing.Point(8, 1016)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(304, 24)
        Me.Panel42.TabIndex = 65
        Me.D_Q15_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q15_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q15_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q15_2.Name = "D_Q15_2"
        Me.D_Q15_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q15_2.TabIndex = 3
        Me.D_Q15_2.Text = "Non"
        Me.D_Q15_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q15_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q15_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q15_1.Name = "D_Q15_1"
        Me.D_Q15_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q15_1.TabIndex = 2
        Me.D_Q15_1.Text = "Oui"
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(160, 48)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(24, 16)
        Me.Label66.TabIndex = 68
        Me.Label66.Text = "_"
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(8, 936)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(304, 16)
        Me.Label64.TabIndex = 64
        Me.Label64.Text = "Mon poids est habituellement stable"
        Me.Panel41.Controls.Add(Me.D_Q14_2)
        Me.Panel41.Controls.Add(Me.D_Q14_1)
        Me.Panel41.Location = New System.Drawing.Point(8, 952)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(304, 24)
        Me.Panel41.TabIndex = 63
        Me.D_Q14_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q14_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q14_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q14_2.Name = "D_Q14_2"
        Me.D_Q14_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q14_2.TabIndex = 3
        Me.D_Q14_2.Text = "Non"
        Me.D_Q14_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q14_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q14_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q14_1.Name = "D_Q14_1"
        Me.D_Q14_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q14_1.TabIndex = 2
        Me.D_Q14_1.Text = "Oui"
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(8, 872)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(304, 16)
        Me.Label63.TabIndex = 62
        Me.Label63.Text = "Je suis plutôt de tempérament calme, détendu"
        Me.Panel40.Controls.Add(Me.D_Q13_2)
        Me.Panel40.Controls.Add(Me.D_Q13_1)
        Me.Panel40.Location = New System.Drawing.Point(8, 888)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(304, 24)
        Me.Panel40.TabIndex = 61
        Me.D_Q13_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q13_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q13_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q13_2.Name = "D_Q13_2"
        Me.D_Q13_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q13_2.TabIndex = 3
        Me.D_Q13_2.Text = "Non"
        Me.D_Q13_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q13_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q13_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q13_1.Name = "D_Q13_1"
        Me.D_Q13_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q13_1.TabIndex = 2
        Me.D_Q13_1.Text = "Oui"
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(8, 808)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(304, 16)
        Me.Label62.TabIndex = 60
        Me.Label62.Text = "J'ai l'habitude de réussir ce que j'entreprends"
        Me.Panel39.Controls.Add(Me.D_Q12_2)
        Me.Panel39.Controls.Add(Me.D_Q12_1)
        Me.Panel39.Location = New System.Drawing.Point(8, 824)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(304, 24)
        Me.Panel39.TabIndex = 59
        Me.D_Q12_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q12_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q12_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q12_2.Name = "D_Q12_2"
        Me.D_Q12_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q12_2.TabIndex = 3
        Me.D_Q12_2.Text = "Non"
        Me.D_Q12_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q12_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q12_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q12_1.Name = "D_Q12_1"
        Me.D_Q12_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q12_1.TabIndex = 2
        Me.D_Q12_1.Text = "Oui"
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(8, 744)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(304, 16)
        Me.Label61.TabIndex = 58
        Me.Label61.Text = "J'ai bon moral actuellement"
        Me.Panel38.Controls.Add(Me.D_Q11_2)
        Me.Panel38.Controls.Add(Me.D_Q11_1)
        Me.Panel38.Location = New System.Drawing.Point(8, 760)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(304, 24)
        Me.Panel38.TabIndex = 57
        Me.D_Q11_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q11_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q11_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q11_2.Name = "D_Q11_2"
        Me.D_Q11_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q11_2.TabIndex = 3
        Me.D_Q11_2.Text = "Non"
        Me.D_Q11_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q11_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q11_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q11_1.Name = "D_Q11_1"
        Me.D_Q11_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q11_1.TabIndex = 2
        Me.D_Q11_1.Text = "Oui"
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(8, 680)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(304, 16)
        Me.Label60.TabIndex = 56
        Me.Label60.Text = "J'ai des enfants en bas âge"
        Me.Panel37.Controls.Add(Me.D_Q10_2)
        Me.Panel37.Controls.Add(Me.D_Q10_1)
        Me.Panel37.Location = New System.Drawing.Point(8, 696)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(304, 24)
        Me.Panel37.TabIndex = 55
        Me.D_Q10_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q10_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q10_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q10_2.Name = "D_Q10_2"
        Me.D_Q10_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q10_2.TabIndex = 3
        Me.D_Q10_2.Text = "Non"
        Me.D_Q10_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q10_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q10_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q10_1.Name = "D_Q10_1"
        Me.D_Q10_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q10_1.TabIndex = 2
        Me.D_Q10_1.Text = "Oui"
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(8, 616)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(304, 16)
        Me.Label59.TabIndex = 54
        Me.Label59.Text = "Je suis enceinte ou ma femme attend un enfant"
        Me.Panel36.Controls.Add(Me.D_Q9_2)
        Me.Panel36.Controls.Add(Me.D_Q9_1)
        Me.Panel36.Location = New System.Drawing.Point(8, 632)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(304, 24)
        Me.Panel36.TabIndex = 53
        Me.D_Q9_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q9_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q9_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q9_2.Name = "D_Q9_2"
        Me.D_Q9_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q9_2.TabIndex = 3
        Me.D_Q9_2.Text = "Non"
        Me.D_Q9_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q9_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q9_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q9_1.Name = "D_Q9_1"
        Me.D_Q9_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q9_1.TabIndex = 2
        Me.D_Q9_1.Text = "Oui"
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(8, 552)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(304, 16)
        Me.Label58.TabIndex = 52
        Me.Label58.Text = "Je veux préserver mon aspect physique"
        Me.Panel35.Controls.Add(Me.D_Q8_2)
        Me.Panel35.Controls.Add(Me.D_Q8_1)
        Me.Panel35.Location = New System.Drawing.Point(8, 568)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(304, 24)
        Me.Panel35.TabIndex = 51
        Me.D_Q8_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q8_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q8_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q8_2.Name = "D_Q8_2"
        Me.D_Q8_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q8_2.TabIndex = 3
        Me.D_Q8_2.Text = "Non"
        Me.D_Q8_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q8_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q8_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q8_1.Name = "D_Q8_1"
        Me.D_Q8_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q8_1.TabIndex = 2
        Me.D_Q8_1.Text = "Oui"
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(8, 488)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(304, 16)
        Me.Label57.TabIndex = 50
        Me.Label57.Text = "Je veux être en meilleure forme physique"
        Me.Panel34.Controls.Add(Me.D_Q7_2)
        Me.Panel34.Controls.Add(Me.D_Q7_1)
        Me.Panel34.Location = New System.Drawing.Point(8, 504)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(304, 24)
        Me.Panel34.TabIndex = 49
        Me.D_Q7_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q7_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q7_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q7_2.Name = "D_Q7_2"
        Me.D_Q7_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q7_2.TabIndex = 3
        Me.D_Q7_2.Text = "Non"
        Me.D_Q7_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q7_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q7_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q7_1.Name = "D_Q7_1"
        Me.D_Q7_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q7_1.TabIndex = 2
        Me.D_Q7_1.Text = "Oui"
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(8, 424)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(304, 16)
        Me.Label56.TabIndex = 48
        Me.Label56.Text = "Je fais du sport ou j'ai l'intention d'en faire"
        Me.Panel33.Controls.Add(Me.D_Q6_2)
        Me.Panel33.Controls.Add(Me.D_Q6_1)
        Me.Panel33.Location = New System.Drawing.Point(8, 440)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(304, 24)
        Me.Panel33.TabIndex = 47
        Me.D_Q6_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q6_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q6_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q6_2.Name = "D_Q6_2"
        Me.D_Q6_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q6_2.TabIndex = 3
        Me.D_Q6_2.Text = "Non"
        Me.D_Q6_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q6_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q6_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q6_1.Name = "D_Q6_1"
        Me.D_Q6_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q6_1.TabIndex = 2
        Me.D_Q6_1.Text = "Oui"
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(8, 360)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(304, 16)
        Me.Label55.TabIndex = 46
        Me.Label55.Text = "Je veux me libérer de cet esclavage"
        Me.Panel32.Controls.Add(Me.D_Q5_2)
        Me.Panel32.Controls.Add(Me.D_Q5_1)
        Me.Panel32.Location = New System.Drawing.Point(8, 376)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(304, 24)
        Me.Panel32.TabIndex = 45
        Me.D_Q5_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q5_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q5_2.Location = New System.Drawing.Point(168, 0)
        Me.D_Q5_2.Name = "D_Q5_2"
        Me.D_Q5_2.Size = New System.Drawing.Size(64, 24)
        Me.D_Q5_2.TabIndex = 3
        Me.D_Q5_2.Text = "Non"
        Me.D_Q5_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.D_Q5_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.D_Q5_1.Location = New System.Drawing.Point(8, 0)
        Me.D_Q5_1.Name = "D_Q5_1"
        Me.D_Q5_1.Size = New System.Drawing.Size(72, 24)
        Me.D_Q5_1.TabIndex = 2
        Me.D_Q5_1.Text = "Oui"
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(8, -39)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(304, 39)
        Me.Label54.TabIndex = 44
        Me.Label54.Text = "Actuellement, je n'ai pas de problèmes familiaux"
        Me.Panel31.Location = New System.Drawing.Point(8, -23)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(304, 24)
        Me.Panel31.TabIndex = 43
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(8, -103)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(304, 79)
        Me.Label53.TabIndex = 42
        Me.Label53.Text = "Actuellement, je n'ai pas de problèmes professionnels"
        Me.Panel30.Location = New System.Drawing.Point(8, -87)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(304, 87)
        Me.Panel30.TabIndex = 41
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(8, -167)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(304, 79)
        Me.Label52.TabIndex = 40
        Me.Label52.Text = "J'ai déjà arrêté de fumer pendant plus d'une semaine"
        Me.Panel29.Location = New System.Drawing.Point(8, -151)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(304, 87)
        Me.Panel29.TabIndex = 39
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(8, -327)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(304, 119)
        Me.Label50.TabIndex = 38
        Me.Label50.Text = "Ce test d'autoévaluation  mesure les chances de réussite du sevrage tabagique et v" & _
        "ous permet de choisir le bon moment : "
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub

#End Region


End Class
