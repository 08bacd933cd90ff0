''' <summary>
''' Tests the three goal families: steps (12 goals, keys et_), savings (10, ec_) and life time (17,
''' d_). A reached goal leaves a flag key and a count (nb_et, nb_ec, nb_d) in [objectifs], turns its
''' label green, changes its picture and raises one alert. The tests preset flags with Drapeaux so
''' unrelated goals stay silent, then move dateArret across a threshold.
''' </summary>
Public Class ObjectifsTests

    ''' <summary>
    ''' Builds flag lines for goals 1 to nombre; for example, ("ec_", 3) gives ec_1=1, ec_2=1 and
    ''' ec_3=1.
    ''' </summary>
    Private Shared Function Drapeaux(ByVal prefixe As String, ByVal nombre As Integer) As String()
        Return Enumerable.Range(1, nombre).Select(Function(i) prefixe & i & "=1").ToArray()
    End Function

    <Fact>
    Public Sub Etapes_UneEtapeAtteinteVerditEtNAlerteQuUneFois_MemeAuLancementSuivant()
        ' The quit time is 2 days and 1 hour ago, which passes the 1 h, 8 h, 24 h and 2 day steps.
        ' Savings flags 1 to 10 are set, so only step alerts come.
        Dim lignes As New List(Of String)(Reglages(Date.Now.AddDays(-2).AddHours(-1), "[objectifs]"))
        lignes.AddRange(Drapeaux("ec_", 10))
        Preparer(lignes.ToArray())
        Session(Sub(f)
                    Assert.Equal(New String() {"1 heure sans fumer !", "8 heures sans fumer !", "24 heures sans fumer !", "2 jours sans fumer !"}, Alertes)
                    ' Alerts raised while the form loads carry the first name too.
                    Assert.Equal(New String() {"Bravo Paul !"}, Titres.Distinct())
                    Assert.Equal(Color.Green, f.L_etape_4.ForeColor)
                    Assert.Equal(1, f.PB_etapes_4.ImageIndex)
                    Assert.NotEqual(Color.Green, f.L_etape_5.ForeColor)
                    Assert.Equal(0, f.PB_etapes_5.ImageIndex)
                    Assert.Equal("1", LireIni("objectifs", "et_4"))
                    ' Step 5 is not reached, so no flag key is written for it.
                    Assert.Null(LireIni("objectifs", "et_5"))
                    Assert.Equal("4", LireIni("objectifs", "nb_et"))

                    ' Running the step check again finds the reached steps already flagged and
                    ' adds no alert.
                    f.testObjEtapes()
                    Assert.Equal(4, Alertes.Count)
                    Assert.Equal("4", LireIni("objectifs", "nb_et"))
                End Sub)
        ' A second start reads the saved flags: there is no alert, and the count is still 4 of 12.
        Session(Sub(f)
                    Assert.Empty(Alertes)
                    Assert.Equal(1, f.PB_etapes_4.ImageIndex)
                    Assert.Equal("4/12", f.L_nbEtapes.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub UnTopPendantUneAlerte_NeLaRouvrePas_EtLObjectifCompteUneFois()
        Preparer(Reglages(Date.Now.AddDays(1)))
        Session(Sub(f)
                    ' Two hours back reaches only the first step.
                    Ini().Write("config", "dateArret", Horodatage(Date.Now.AddHours(-2)))
                    Dim erreur As Exception = Nothing
                    ' The hook runs while the alert is up and fires a second tick. It clears
                    ' itself first, so it fires only once. That tick must raise no error and add
                    ' neither an alert nor a count.
                    PendantAlerte = Sub()
                                        PendantAlerte = Nothing
                                        Try
                                            Declencher(f.Timer, "OnTick")
                                        Catch ex As Exception
                                            erreur = ex
                                        End Try
                                    End Sub
                    Declencher(f.Timer, "OnTick")
                    Assert.Null(erreur)
                    Assert.Equal(New String() {"1 heure sans fumer !"}, Alertes)
                    Assert.Equal("1", LireIni("objectifs", "et_1"))
                    Assert.Equal("1", LireIni("objectifs", "nb_et"))
                End Sub)
    End Sub

    <Fact>
    Public Sub OngletsEconomiesEtDureeDeVie_VerifientLeursObjectifsEnEntrant()
        Preparer(Reglages(Date.Now.AddDays(1)))
        Session(Sub(f)
                    Ini().Write("config", "dateArret", Horodatage(Date.Now.AddDays(-3)))
                    ' At 100 a day for 3 days, 300 cigarettes are not smoked. The asserts fit
                    ' 0.25€ a cigarette, so 50 cigarettes give 12.5€ and 100 give 25€.
                    Ini().Write("config", "cigParJour", 100)
                    Declencher(f.L_objectifs, "OnClick")

                    f.TC_objectifs.SelectedTab = f.TP_objEconomies
                    Assert.Equal(Color.Green, f.L_eco_3.ForeColor)
                    Assert.Equal(3, f.PB_eco_3.ImageIndex)
                    Assert.NotEqual(Color.Green, f.L_eco_4.ForeColor)
                    Assert.Equal("Soit 12.5€ économisés", f.L_somme_2.Text)
                    Assert.Equal("25€ d'économisés (100 cigarettes non fumées) !", Alertes.Last())
                    ' Life-time goals are still unchecked here, because they are only tested when
                    ' their tab is entered.
                    Assert.NotEqual(Color.Green, f.L_duree_1.ForeColor)

                    f.TC_objectifs.SelectedTab = f.TP_objDureeVie
                    ' 300 cigarettes at 11 minutes each make 3300 minutes, about 2.3 days, so goal
                    ' 2 is green and goal 3 is not.
                    Assert.Equal(Color.Green, f.L_duree_2.ForeColor)
                    Assert.Equal(5, f.PB_duree_2.ImageIndex)
                    Assert.NotEqual(Color.Green, f.L_duree_3.ForeColor)
                    Assert.Equal("2 jours de vie épargnés !", Alertes.Last())
                    Assert.Equal("2", LireIni("objectifs", "nb_d"))
                End Sub)
    End Sub

    <Fact>
    Public Sub DureeDeVie_UnAnNEstPasAtteintA357JoursEtLEstA368()
        ' 720 cigarettes a day at 11 minutes each give 5.5 days of life a day.
        Dim lignes As New List(Of String)(Reglages(Date.Now.AddDays(-65), "cigParJour=720", "[objectifs]", "nb_d=16"))
        lignes.AddRange(Drapeaux("et_", 12).Concat(Drapeaux("ec_", 10)).Concat(Drapeaux("d_", 16)))
        Preparer(lignes.ToArray())
        Session(Sub(f)
                    Assert.Empty(Alertes)
                    Assert.NotEqual(Color.Green, f.L_duree_17.ForeColor)

                    ' 65 days at 5.5 days a day give 357.5 days, which is short of a year; 67 days
                    ' give 368.5 days, which passes it.
                    Ini().Write("config", "dateArret", Horodatage(Date.Now.AddDays(-67)))
                    f.testObjDureeVie()
                    Assert.Equal(Color.Green, f.L_duree_17.ForeColor)
                    Assert.Equal(New String() {"1 an de vie épargné !"}, Alertes)
                    Assert.Equal("17", LireIni("objectifs", "nb_d"))
                End Sub)
    End Sub

End Class
