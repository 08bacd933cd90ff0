''' <summary>
''' Checks that the menu's words come from the language resource and that each menu label opens its
''' tab page. It also checks that Aujourd'hui leads to the intro page instead of the situation page
''' while the first-run flag is 1 or missing. Finally, the intro's link must open Mes informations.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub Menu_PorteLesTextesDeLaLangue_EtChaqueLienOuvreSaPage()
        Preparer(Reglages(Date.Now.AddDays(1)))
        Session(Sub(f)
                    ' The resource is looked up by each control's name plus .Text, for example
                    ' L_infos.Text.
                    Dim langue As New Resources.ResourceManager("StopClope.langue", GetType(Main).Assembly)
                    For Each c As Control In New Control() {f.TPG_situation, f.L_aujourdhui, f.L_objectifs, f.TPG_arreter, f.L_fagerstrom, f.L_horn, f.L_demaria, f.L_raisons, f.TPG_configuration, f.L_infos, f.L_liens, f.L_aPropos}
                        Assert.Equal(langue.GetString(c.Name & ".Text"), c.Text)
                    Next
                    Assert.Equal("Mes objectifs", f.L_objectifs.Text)

                    Dim liens = {(f.L_objectifs, f.TP_objectifs), (f.L_fagerstrom, f.TP_testFagerstrom), (f.L_horn, f.TP_testHorn), (f.L_demaria, f.TP_testDemaria),
                                 (f.L_raisons, f.TP_raisons), (f.L_infos, f.TP_infos), (f.L_liens, f.TP_liens), (f.L_aPropos, f.TP_aPropos), (f.L_aujourdhui, f.TP_situation)}
                    ' Aujourd'hui comes last, and here it leads to the situation page.
                    For Each lien In liens
                        Declencher(lien.Item1, "OnClick")
                        Assert.Same(lien.Item2, f.TC_main.SelectedTab)
                    Next
                    ' Before the first Valider, Aujourd'hui leads to the intro page and its link to Mes informations.
                    Ini().Write("config", "premier", 1)
                    ' Going to the about page first makes the intro check depend on the
                    ' Aujourd'hui click itself.
                    Declencher(f.L_aPropos, "OnClick")
                    Declencher(f.L_aujourdhui, "OnClick")
                    Assert.Same(f.TP_intro, f.TC_main.SelectedTab)
                    ' So does a settings file that holds no "premier" at all.
                    File.WriteAllLines(Path.Combine(Dossier, "stopClope.ini"), {"[config]", "cigParJour=20", "contenu=20", "prix=5"})
                    Declencher(f.L_aPropos, "OnClick")
                    Declencher(f.L_aujourdhui, "OnClick")
                    Assert.Same(f.TP_intro, f.TC_main.SelectedTab)
                    Declencher(f.RAC_mesInfos, "OnClick")
                    Assert.Same(f.TP_infos, f.TC_main.SelectedTab)
                End Sub)
    End Sub

End Class
