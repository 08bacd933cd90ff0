''' <summary>
''' Checks the situation page and the tray text on either side of the quit date. After the date, it
''' checks the time since quitting, the amounts saved and the goals reached on this start. Before
''' the date, it checks a countdown, the amounts saved per day and goal counts taken straight from
''' the settings.
''' </summary>
Public Class SituationTests

    <Fact>
    Public Sub Situation_ApresLaDate_CompteurEconomiesVieEtObjectifsAtteints()
        Dim maintenant As Date = Date.Now
        ' Now is cut to the minute, then 3 days and 150 minutes are taken off, giving 74 h 30 min
        ' ago.
        Dim arret As Date = maintenant.Date.AddHours(maintenant.Hour).AddMinutes(maintenant.Minute - (3 * 1440 + 150))
        Preparer(Reglages(arret))
        Session(Sub(f)
                    Assert.Same(f.TP_situation, f.TC_main.SelectedTab)
                    Assert.Equal("J'ai arrêté de fumer le", f.L_decision.Text)
                    Assert.Equal(arret.ToShortDateString() & " à " & arret.Hour & "H" & arret.Minute, f.L_dateArret.Text)
                    ' The pattern 3[01] allows for the clock turning a minute during the test.
                    Assert.Matches("^c'est à dire il y a 74 heures et 3[01] minutes \(3 jours\)\.$", f.L_compteur.Text)
                    ' 3 whole days at 20 a day make 60 cigarettes: 15€ at 0.25€ each, and 660
                    ' minutes (11 h 0 min) at 11 minutes each.
                    Assert.Equal("J'ai déjà économisé 15€ et épargné 11 heures 0 minutes (0 jours) de ma vie !", f.L_eco.Text)
                    Assert.StartsWith("J'ai arrêté de fumer depuis 74 heures", f.NotifyIconEx1.Text)
                    ' Reached on this start: 1 h, 8 h, 24 h, 2 days; 20 and 50 cigarettes not smoked.
                    Assert.Equal("4/12", f.L_nbEtapes.Text)
                    Assert.Equal("2/10", f.L_nbEco.Text)
                    Assert.Equal("0/17", f.L_nbDuree.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Situation_AvantLaDate_CompteARebours_MontantsParJour_EtComptesDObjectifs()
        Preparer(Reglages(Date.Now.AddDays(2).AddHours(5), "[objectifs]", "nb_et=2", "nb_ec=1", "nb_d=3"))
        Session(Sub(f)
                    Assert.Equal("J'ai décidé d'arrêter de fumer le", f.L_decision.Text)
                    Assert.Matches("^c'est à dire dans 5[23] heures et \d+ minutes \(2 jours\)\.$", f.L_compteur.Text)
                    ' Per day, 20 cigarettes give 5€ and 220 minutes, which is 3 h 40 min.
                    Assert.Equal("Je vais économiser environ 5€ et épargner 3 heures 40 minutes de ma vie chaque jour !", f.L_eco.Text)
                    Assert.StartsWith("Je vais arrêter de fumer dans 5", f.NotifyIconEx1.Text)
                    Assert.Equal("2/12", f.L_nbEtapes.Text)
                    Assert.Equal("1/10", f.L_nbEco.Text)
                    Assert.Equal("3/17", f.L_nbDuree.Text)
                End Sub)
    End Sub

End Class
