''' <summary>
''' Runs the three questionnaires, Fagerstrom, Horn and Demaria, by checking answers, pressing their
''' compute button and reading the result page. The Fagerstrom and Demaria cases sit on both sides
''' of each band and color limit. The Horn test checks six bar values and that leaving and
''' re-entering the result page gives the same values.
''' </summary>
Public Class TestsTabacTests

    Private Shared ReadOnly Futur As Date = Date.Now.AddDays(1)

    <Fact>
    Public Sub Fagerstrom_ScoreBandeEtCouleurAuxBordsDesBandes()
        Preparer(Reglages(Futur))
        Session(Sub(f)
                    ' Score 2 versus 3 splits none from weak. 5 versus 6 keeps moyenne but turns
                    ' the bar from green to red. 6 versus 7 splits moyenne from forte, and 9 is
                    ' très forte.
                    Dim cas = {({"F_Q1_2"}, 2, "pas de dépendance", Color.Green),
                               ({"F_Q1_1"}, 3, "une dépendance faible", Color.Green),
                               ({"F_Q1_1", "F_Q2_1", "F_Q3_1"}, 5, "une dépendance moyenne", Color.Green),
                               ({"F_Q1_1", "F_Q2_1", "F_Q3_1", "F_Q5_1"}, 6, "une dépendance moyenne", Color.Red),
                               ({"F_Q1_1", "F_Q2_1", "F_Q3_1", "F_Q5_1", "F_Q4_2"}, 7, "une dépendance forte", Color.Red),
                               ({"F_Q1_1", "F_Q2_1", "F_Q3_1", "F_Q5_1", "F_Q4_4"}, 9, "une dépendance très forte", Color.Red)}
                    For Each c In cas
                        ' Entering the test page puts every answer back to its default.
                        Declencher(f.L_fagerstrom, "OnClick")
                        ' Only the listed answers are changed from the defaults set on entering
                        ' the page.
                        For Each nom As String In c.Item1
                            Bouton(f, nom).Checked = True
                        Next
                        f.B_calcFagerstrom.PerformClick()
                        Assert.Same(f.TP_resFagerstrom, f.TC_main.SelectedTab)
                        Assert.Equal(CStr(c.Item2), f.scoreFagerstrom.Text)
                        Assert.Equal(c.Item3, f.resFagerstrom.Text)
                        ' The gauge takes the score itself as its value.
                        Assert.Equal(c.Item2, f.GI_fagerstrom.Value)
                        Assert.Equal(c.Item4, f.GI_fagerstrom.BarColor)
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub Horn_SixBarres_RecompteesAChaqueEntree()
        Preparer(Reglages(Futur))
        Session(Sub(f)
                    Declencher(f.L_horn, "OnClick")
                    For Each nom As String In {"H_Q1_1", "H_Q7_3", "H_Q2_1", "H_Q8_1", "H_Q14_1", "H_Q3_4", "H_Q4_2", "H_Q5_3"}
                        Bouton(f, nom).Checked = True
                    Next
                    f.B_calcHorn.PerformClick()
                    Dim barres = {f.GI_H_stimulation, f.GI_H_plaisir, f.GI_H_relaxation, f.GI_H_anxiete, f.GI_H_besoin, f.GI_H_habitude}
                    ' There is one sum per motive, in bar order: stimulation, plaisir, relaxation,
                    ' anxiete, besoin, habitude.
                    Assert.Equal(New Single() {9, 15, 4, 6, 5, 3}, barres.Select(Function(b) b.Value))
                    ' Going to another page and back to the results must give the same six values.
                    f.TC_main.SelectedTab = f.TP_raisons
                    f.TC_main.SelectedTab = f.TP_resHorn
                    Assert.Equal(New Single() {9, 15, 4, 6, 5, 3}, barres.Select(Function(b) b.Value))
                End Sub)
    End Sub

    <Fact>
    Public Sub Demaria_ScoreMotivationEtCouleurAuxBordsDesBandes()
        Preparer(Reglages(Futur))
        Session(Sub(f)
                    ' A score of 6 is faible in red, 7 is moyenne in orange, 15 is still moyenne,
                    ' and 16 is forte in green.
                    Dim cas = {({"D_Q1_1", "D_Q5_1", "D_Q10_1"}, 6, "faible", Color.Red),
                               ({"D_Q1_1", "D_Q5_1", "D_Q10_1", "D_Q2_1"}, 7, "moyenne", Color.Orange),
                               ({"D_Q1_1", "D_Q5_1", "D_Q10_1", "D_Q11_1", "D_Q15_1", "D_Q2_1", "D_Q3_1", "D_Q4_1", "D_Q6_1", "D_Q7_1"}, 15, "moyenne", Color.Orange),
                               ({"D_Q1_1", "D_Q5_1", "D_Q10_1", "D_Q11_1", "D_Q15_1", "D_Q2_1", "D_Q3_1", "D_Q4_1", "D_Q6_1", "D_Q7_1", "D_Q8_1"}, 16, "forte", Color.Green)}
                    For Each c In cas
                        Declencher(f.L_demaria, "OnClick")
                        ' Every second answer first: they are worth nothing, but on Q1, which gives 1.
                        For q As Integer = 1 To 15
                            ' Questions 1 to 15 each get their second answer first; the case's own
                            ' answers then replace some of them.
                            Bouton(f, "D_Q" & q & "_2").Checked = True
                        Next
                        For Each nom As String In c.Item1
                            Bouton(f, nom).Checked = True
                        Next
                        f.B_calcDemaria.PerformClick()
                        Assert.Same(f.TP_resDemaria, f.TC_main.SelectedTab)
                        Assert.Equal(CStr(c.Item2), f.scoreDemaria.Text)
                        Assert.Equal(c.Item3, f.resDemaria.Text)
                        Assert.Equal(c.Item4, f.GI_demaria.BarColor)
                    Next
                End Sub)
    End Sub

End Class
