' Partial class of the main form that checks quit-smoking milestones and drives the Fagerström and
' Horn questionnaire tabs. The two objective routines read the quit date and smoking habits from
' the ficIni settings and turn them into cigarettes not smoked. Each milestone reached gets a new
' image index and a green label. The first time a milestone is reached, an F_alerte dialog is
' shown, then a flag is written and a counter in the "objectifs" section is incremented, so later
' calls only refresh the visuals. Link clicks and buttons switch TC_main tabs, and each tab's
' Enter handler either preselects default answers or computes the score, so the work runs whenever
' the tab is entered.
Partial Public Class Main
	Inherits System.Windows.Forms.Form

#Region " objectifs "


	Public Function testObjEconomies()
		' If the key is missing, the default is the current time, so zero hours elapse and no
		' milestone is reached. The stored string is parsed with the current culture's date
		' format.
		Dim dateArret As Date = Convert.ToDateTime(ficIni.ReadString("config", "dateArret", Date.Now))
		Dim prix As Decimal = CDec(ficIni.ReadString("config", "prix", 0))
		Dim cigParHeure As Decimal, cigParJour As Integer
		cigParJour = ficIni.ReadInteger("config", "cigParJour", 0)
		' Integer / Integer with "/" is floating division in VB, so for 20 a day, cigParHeure =
		' 0.8333 and not 0.
		cigParHeure = cigParJour / 24
		' DateDiff with DateInterval.Hour counts whole hour boundaries crossed. nbHeures is
		' therefore an integer, and it is negative if the quit date lies in the future.
		Dim nbHeures As Decimal = DateDiff(DateInterval.Hour, dateArret, Date.Now)
		Dim contenu As Integer = ficIni.ReadInteger("config", "contenu", 0)
		Dim somme_economies As Decimal = (((nbHeures * cigParHeure) / contenu) * prix)
		Dim devise As String = ficIni.ReadString("config", "devise", "€")

		' Nothing is displayed or alerted until config/premier is 0. The default of 1 means a
		' missing key also skips everything.
		If ficIni.ReadInteger("config", "premier", 1) = 0 Then
			'--------> config des object economisés
			L_somme_1.Text = "Soit " + Math.Round(prix, 2).ToString + devise + " économisés"
			' Each label shows the value of its milestone, whether reached or not: cigarettes /
			' contenu * prix. For example, with contenu 20 and prix 10, 50 cigarettes give 50 / 20
			' * 10 = 25.00.
			L_somme_2.Text = "Soit " + Math.Round(50 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_3.Text = "Soit " + Math.Round(100 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_4.Text = "Soit " + Math.Round(500 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_5.Text = "Soit " + Math.Round(1000 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_6.Text = "Soit " + Math.Round(2000 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_7.Text = "Soit " + Math.Round(3000 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_8.Text = "Soit " + Math.Round(4000 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_9.Text = "Soit " + Math.Round(5000 / contenu * CDbl(prix), 2).ToString + devise + " économisés"
			L_somme_10.Text = "Soit " + Math.Round(10000 / contenu * CDbl(prix), 2).ToString + devise + " économisés"

			'--------> si valeur atteinte !!!
			If ((nbHeures * cigParHeure) >= contenu) Then
				' Each milestone block compares cigarettes not smoked, nbHeures * cigParHeure,
				' with its threshold. For example, at 20 a day after 48 hours, 48 * 0.8333 = 40,
				' which reaches one pack of 20 but not 50. The blocks are independent, so every
				' threshold already passed is marked on each call.
				PB_eco_1.ImageIndex = 3
				L_eco_1.ForeColor = Color.Green
				' The alert fires only while the per-milestone flag is 0. Writing 1 afterwards
				' keeps it from repeating on later calls, while the icon and colour are still
				' reapplied.
				If ficIni.ReadInteger("objectifs", "ec_1", 0) = 0 Then
					F_alerte.message = Math.Round(prix, 2).ToString + devise + " d'économisés (1 paquet non fumé) !"
					' ShowDialog is modal and blocks until the alert is closed. Several milestones
					' first reached in the same call therefore show their dialogs one after
					' another, in ascending order.
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_1", 1)
					' nb_ec is a read-then-write count of economy milestones reached, incremented
					' once per newly set flag.
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			' From here on, the thresholds are fixed cigarette counts, independent of pack size.
			If ((nbHeures * cigParHeure) >= 50) Then
				PB_eco_2.ImageIndex = 3
				L_eco_2.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_2", 0) = 0 Then
					F_alerte.message = Math.Round(50 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (50 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_2", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 100) Then
				PB_eco_3.ImageIndex = 3
				L_eco_3.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_3", 0) = 0 Then
					F_alerte.message = Math.Round(100 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (100 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_3", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 500) Then
				PB_eco_4.ImageIndex = 3
				L_eco_4.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_4", 0) = 0 Then
					F_alerte.message = Math.Round(500 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (500 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_4", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 1000) Then
				PB_eco_5.ImageIndex = 3
				L_eco_5.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_5", 0) = 0 Then
					F_alerte.message = Math.Round(1000 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (1000 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_5", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 2000) Then
				PB_eco_6.ImageIndex = 3
				L_eco_6.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_6", 0) = 0 Then
					F_alerte.message = Math.Round(2000 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (2000 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_6", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 3000) Then
				PB_eco_7.ImageIndex = 3
				L_eco_7.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_7", 0) = 0 Then
					F_alerte.message = Math.Round(3000 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (3000 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_7", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 4000) Then
				PB_eco_8.ImageIndex = 3
				L_eco_8.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_8", 0) = 0 Then
					F_alerte.message = Math.Round(4000 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (4000 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_8", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 5000) Then
				PB_eco_9.ImageIndex = 3
				L_eco_9.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_9", 0) = 0 Then
					F_alerte.message = Math.Round(5000 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (5000 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_9", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
			If ((nbHeures * cigParHeure) >= 10000) Then
				PB_eco_10.ImageIndex = 3
				L_eco_10.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "ec_10", 0) = 0 Then
					F_alerte.message = Math.Round(10000 / contenu * CDbl(prix), 2).ToString + devise + " d'économisés (10000 cigarettes non fumées) !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "ec_10", 1)
					ficIni.Write("objectifs", "nb_ec", ficIni.ReadInteger("objectifs", "nb_ec", 0) + 1)
				End If
			End If
		End If
	End Function

	''' <summary>
	''' Estimates days of life gained at 11 minutes per cigarette not smoked. It then applies the
	''' same mark, alert once, and count pattern with flags d_1 to d_17, counter nb_d and image
	''' index 5.
	''' </summary>
	Public Function testObjDureeVie()
		Dim nbCigNonFumees, minutesEpargnees As Decimal
		Dim dureeEpargnee
		Dim minutesParCig As Integer = 11
		Dim dateArret As Date = Convert.ToDateTime(ficIni.ReadString("config", "dateArret", Date.Now))
		Dim cigParJour As Integer = ficIni.ReadInteger("config", "cigParJour", 0)
		' Day granularity: DateDiff counts day boundaries crossed, so savings grow in whole-day
		' steps of cigParJour cigarettes.
		Dim nbJours As Decimal = DateDiff(DateInterval.Day, dateArret, Date.Now)
		nbCigNonFumees = nbJours * cigParJour
		minutesEpargnees = nbCigNonFumees * minutesParCig
		' Minutes converted to days. For example, 20 a day for 30 days gives 600 cigarettes, 6600
		' minutes, and 6600 / 1440 = 4.58 days, which reaches milestones d_1 to d_4.
		dureeEpargnee = minutesEpargnees / 60 / 24
		' Same gate as the economy checks: no visuals or alerts until config/premier is 0.
		If ficIni.ReadInteger("config", "premier", 1) = 0 Then
			' The thresholds are in days: 1 to 6 days, then weeks as multiples of 7, months as
			' multiples of 30.5, and one year as 365.5.
			If dureeEpargnee >= 1 Then
				PB_duree_1.ImageIndex = 5
				L_duree_1.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_1", 0) = 0 Then
					F_alerte.message = "1 jour de vie épargné !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_1", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 2 Then
				PB_duree_2.ImageIndex = 5
				L_duree_2.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_2", 0) = 0 Then
					F_alerte.message = "2 jours de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_2", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 3 Then
				PB_duree_3.ImageIndex = 5
				L_duree_3.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_3", 0) = 0 Then
					F_alerte.message = "3 jours de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_3", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 4 Then
				PB_duree_4.ImageIndex = 5
				L_duree_4.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_4", 0) = 0 Then
					F_alerte.message = "4 jours de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_4", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 5 Then
				PB_duree_5.ImageIndex = 5
				L_duree_5.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_5", 0) = 0 Then
					F_alerte.message = "5 jours de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_5", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 6 Then
				PB_duree_6.ImageIndex = 5
				L_duree_6.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_6", 0) = 0 Then
					F_alerte.message = "6 jours de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_6", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			' Week milestones begin here, at 7, 14, 21 and 28 days.
			If dureeEpargnee >= 7 Then
				PB_duree_7.ImageIndex = 5
				L_duree_7.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_7", 0) = 0 Then
					F_alerte.message = "1 semaine de vie épargnée !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_7", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 14 Then
				PB_duree_8.ImageIndex = 5
				L_duree_8.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_8", 0) = 0 Then
					F_alerte.message = "2 semaines de vie épargnées !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_8", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 21 Then
				PB_duree_9.ImageIndex = 5
				L_duree_9.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_9", 0) = 0 Then
					F_alerte.message = "3 semaines de vie épargnées !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_9", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 28 Then
				PB_duree_10.ImageIndex = 5
				L_duree_10.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_10", 0) = 0 Then
					F_alerte.message = "4 semaines de vie épargnées !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_10", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			' Month milestones use 30.5 days per month, so 61, 91.5, 122, 152.5 and 183 follow.
			If dureeEpargnee >= 30.5 Then
				PB_duree_11.ImageIndex = 5
				L_duree_11.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_11", 0) = 0 Then
					F_alerte.message = "1 mois de vie épargné !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_11", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 61 Then
				PB_duree_12.ImageIndex = 5
				L_duree_12.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_12", 0) = 0 Then
					F_alerte.message = "2 mois de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_12", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 91.5 Then
				PB_duree_13.ImageIndex = 5
				L_duree_13.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_13", 0) = 0 Then
					F_alerte.message = "3 mois de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_13", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 122 Then
				PB_duree_14.ImageIndex = 5
				L_duree_14.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_14", 0) = 0 Then
					F_alerte.message = "4 mois de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_14", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 152.5 Then
				PB_duree_15.ImageIndex = 5
				L_duree_15.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_15", 0) = 0 Then
					F_alerte.message = "5 mois de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_15", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			If dureeEpargnee >= 183 Then
				PB_duree_16.ImageIndex = 5
				L_duree_16.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_16", 0) = 0 Then
					F_alerte.message = "6 mois de vie épargnés !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_16", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
			' The year milestone is the last one and uses 365.5 days.
			If dureeEpargnee >= 365.5 Then
				PB_duree_17.ImageIndex = 5
				L_duree_17.ForeColor = Color.Green
				If ficIni.ReadInteger("objectifs", "d_17", 0) = 0 Then
					F_alerte.message = "1 an de vie épargné !"
					F_alerte.ShowDialog(Me)
					ficIni.Write("objectifs", "d_17", 1)
					ficIni.Write("objectifs", "nb_d", ficIni.ReadInteger("objectifs", "nb_d", 0) + 1)
				End If
			End If
		End If


	End Function

#End Region

#Region " test fagerstrom "

	''' <summary>
	''' The label clicks only switch tabs. Entering the target tab is what resets its answers.
	''' </summary>
	Private Sub L_fagerstrom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_fagerstrom.Click
		TC_main.SelectedTab = TP_testFagerstrom
	End Sub

	Private Sub L_horn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_horn.Click
		TC_main.SelectedTab = TP_testHorn
	End Sub

	Private Sub L_demaria_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_demaria.Click
		TC_main.SelectedTab = TP_testDemaria
	End Sub

	Private Sub L_raisons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_raisons.Click
		TC_main.SelectedTab = TP_raisons
	End Sub

	''' <summary>
	''' Runs every time the tab is entered, so returning to the tab discards earlier choices. The
	''' defaults score 1 in total: F_Q1_4 counts 1 and the other defaults count 0.
	''' </summary>
	Private Sub TP_testFagerstrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP_testFagerstrom.Enter
		F_Q1_4.Checked = True
		F_Q2_2.Checked = True
		F_Q3_2.Checked = True
		F_Q4_1.Checked = True
		F_Q5_2.Checked = True
		F_Q6_2.Checked = True
	End Sub

	''' <summary>
	''' The score is not computed here. Selecting TP_resFagerstrom raises its Enter event, and the
	''' computation happens there, so reaching that tab by any route recomputes it.
	''' </summary>
	Private Sub B_calcFagerstrom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_calcFagerstrom.Click
		TC_main.SelectedTab = TP_resFagerstrom
	End Sub


	Private Sub TP_resFagerstrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP_resFagerstrom.Enter
		' The score sums the weight of each checked option. The six questions give a range of 0 to
		' 10, since the maximum is 3+1+1+3+1+1.
		Dim score As Integer = 0

		'--------> question 1
		If F_Q1_1.Checked = True Then score += 3
		' F_Q1_2 and F_Q1_3 carry the same weight of 2.
		If F_Q1_2.Checked = True Then score += 2
		If F_Q1_3.Checked = True Then score += 2
		If F_Q1_4.Checked = True Then score += 1

		'--------> question 2
		If F_Q2_1.Checked = True Then score += 1
		' Zero-weight options are still listed, so every option of each question appears in the
		' sum.
		If F_Q2_2.Checked = True Then score += 0

		'--------> question 3
		If F_Q3_1.Checked = True Then score += 1
		If F_Q3_2.Checked = True Then score += 0

		'--------> question 4
		If F_Q4_1.Checked = True Then score += 0
		If F_Q4_2.Checked = True Then score += 1
		If F_Q4_3.Checked = True Then score += 2
		If F_Q4_4.Checked = True Then score += 3

		'--------> question 5
		If F_Q5_1.Checked = True Then score += 1
		If F_Q5_2.Checked = True Then score += 0

		'--------> question 6
		If F_Q6_1.Checked = True Then score += 1
		If F_Q6_2.Checked = True Then score += 0

		'--------> fin des test
		GI_fagerstrom.Value = score
		' The score shown in scoreFagerstrom is the same integer given to the gauge.
		scoreFagerstrom.Text = CStr(score)
		' The bands are 0–2, 3–4, 5–6, 7–8 and 9 or more. Because the score is an integer, each
		' value falls in exactly one branch.
		If score <= 2 Then
			resFagerstrom.Text = "pas de dépendance"
		ElseIf score >= 3 And score <= 4 Then
			resFagerstrom.Text = "une dépendance faible"
		ElseIf score >= 5 And score <= 6 Then
			resFagerstrom.Text = "une dépendance moyenne"
		ElseIf score >= 7 And score <= 8 Then
			resFagerstrom.Text = "une dépendance forte"
		ElseIf score >= 9 Then
			resFagerstrom.Text = "une dépendance très forte"
		End If
		' The colour split is separate from the text bands. A score of 5 reads "moyenne" but is
		' drawn green, while 6 is also "moyenne" and drawn red.
		If score <= 5 Then
			GI_fagerstrom.BarColor = Color.Green
			GI_fagerstrom.GradientBottom = Color.DarkGreen
			GI_fagerstrom.GradientTop = Color.LimeGreen
		Else
			GI_fagerstrom.BarColor = Color.Red
			GI_fagerstrom.GradientBottom = Color.DarkRed
			GI_fagerstrom.GradientTop = Color.OrangeRed
		End If

	End Sub

#End Region

#Region "teste de Horn"

	''' <summary>
	''' Every time the tab is entered, the fifth option of each of the 18 questions is preselected,
	''' replacing any answers given before.
	''' </summary>
	Private Sub TP_testHorn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TP_testHorn.Enter
		H_Q1_5.Checked = True
		H_Q2_5.Checked = True
		H_Q3_5.Checked = True
		H_Q4_5.Checked = True
		H_Q5_5.Checked = True
		H_Q6_5.Checked = True
		H_Q7_5.Checked = True
		H_Q8_5.Checked = True
		H_Q9_5.Checked = True
		H_Q10_5.Checked = True
		H_Q11_5.Checked = True
		H_Q12_5.Checked = True
		H_Q13_5.Checked = True
		H_Q14_5.Checked = True
		H_Q15_5.Checked = True
		H_Q16_5.Checked = True
		H_Q17_5.Checked = True
		H_Q18_5.Checked = True
	End Sub

	''' <summary>
	''' Switches to the Horn result tab, in the same way as the Fagerström button.
	''' </summary>
	Private Sub B_calcHorn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_calcHorn.Click
		TC_main.SelectedTab = TP_resHorn
	End Sub



#End Region

End Class
