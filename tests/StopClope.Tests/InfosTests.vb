Imports Microsoft.Win32

Public Class InfosTests

    ''' <summary>
    ''' One quit date, ten days ahead at 9:30, is shared by the whole class so the date and time
    ''' pickers can be compared with it exactly.
    ''' </summary>
    Private Shared ReadOnly Arret As Date = Date.Today.AddDays(10).AddHours(9).AddMinutes(30)

    <Fact>
    Public Sub MesInformations_ChargeLesReglagesEnregistres()
        ' Besides the quit date, the settings carry 15 a day, 25 a pack, a price of 6.5 and CHF,
        ' and the asserts below expect CHF at index 1 of the currency list.
        Preparer(Reglages(Arret, "cigParJour=15", "contenu=25", "prix=6.5", "devise=CHF"))
        Session(Sub(f)
                    ' Stored after start: the page reads the settings when it is chosen.
                    Ini().Write("config", "prenom", "Marie")
                    Declencher(f.L_infos, "OnClick")
                    Assert.Equal("Marie", f.TB_prenom.Text)
                    Assert.Equal(Arret.Date, f.DTP_date.Value.Date)
                    Assert.Equal(Arret.TimeOfDay, f.DTP_heure.Value.TimeOfDay)
                    Assert.Equal(15D, f.NUD_nbCigParJour.Value)
                    Assert.Equal(25D, f.NUD_nbCigParPaquet.Value)
                    Assert.Equal(6.5D, f.NUD_prix.Value)
                    Assert.Equal(1, f.CB_devise.SelectedIndex)
                    Assert.Equal(0, f.CB_langue.SelectedIndex)
                    Assert.False(f.CB_lancerAuto.Checked)
                    ' Valider is expected disabled just after the page is filled, even with a
                    ' first name present; an edit enables it, as Valider_ResteInactifSansPrenom
                    ' shows.
                    Assert.False(f.B_validerInfos.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub Valider_EnregistreTout_EtSeuleUneNouvelleDateRemetLesObjectifsAZero()
        ' Six goal keys are set here, and a new quit date must put each of them back to 0.
        Preparer(Reglages(Arret, "[objectifs]", "nb_et=3", "et_1=1", "nb_ec=1", "ec_2=1", "nb_d=1", "d_3=1"))
        Session(Sub(f)
                    Declencher(f.L_infos, "OnClick")
                    f.TB_prenom.Text = "Marie"
                    ' This date is one day later than the stored one, which is what makes it a new
                    ' date.
                    f.DTP_date.Value = Arret.AddDays(1)
                    f.NUD_nbCigParJour.Value = 30
                    f.NUD_nbCigParPaquet.Value = 25
                    f.NUD_prix.Value = 7.2D
                    ' Index 2 of the currency list is expected to be saved as CAD, as index 1
                    ' stands for CHF in the test above.
                    f.CB_devise.SelectedIndex = 2
                    f.B_validerInfos.PerformClick()
                    Assert.Same(f.TP_situation, f.TC_main.SelectedTab)
                    Assert.Equal("Marie", LireIni("config", "prenom"))
                    Assert.Equal(Horodatage(Arret.AddDays(1)), LireIni("config", "dateArret"))
                    Assert.Equal("30", LireIni("config", "cigParJour"))
                    Assert.Equal("25", LireIni("config", "contenu"))
                    ' The price is compared as a decimal, so the test does not depend on how 7.2
                    ' is written in the file.
                    Assert.Equal(7.2D, CDec(LireIni("config", "prix")))
                    Assert.Equal("CAD", LireIni("config", "devise"))
                    Assert.Equal("fr-FR", LireIni("config", "langue"))
                    ' Valider also saves the first-run flag as 0, which ends the intro detour that
                    ' MenuTests checks.
                    Assert.Equal("0", LireIni("config", "premier"))
                    For Each cle As String In {"nb_et", "et_1", "nb_ec", "ec_2", "nb_d", "d_3"}
                        Assert.Equal("0", LireIni("objectifs", cle))
                    Next

                    ' The same quit date saved again leaves the goals as they are.
                    Ini().Write("objectifs", "et_1", 1)
                    ' The page is opened again with the new date already saved, so this second
                    ' Valider changes only the first name, and the goal flag just written must
                    ' survive.
                    Declencher(f.L_infos, "OnClick")
                    f.TB_prenom.Text = "Marion"
                    f.B_validerInfos.PerformClick()
                    Assert.Equal("Marion", LireIni("config", "prenom"))
                    Assert.Equal("1", LireIni("objectifs", "et_1"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Valider_ResteInactifSansPrenom()
        Preparer(Reglages(Arret))
        Session(Sub(f)
                    Declencher(f.L_infos, "OnClick")
                    ' Spaces alone count as no first name.
                    f.TB_prenom.Text = "   "
                    Assert.False(f.B_validerInfos.Enabled)
                    ' Changing another field does not enable Valider while the name is blank.
                    f.NUD_nbCigParJour.Value = 12
                    Assert.False(f.B_validerInfos.Enabled)
                    f.TB_prenom.Text = "Luc"
                    Assert.True(f.B_validerInfos.Enabled)
                End Sub)
    End Sub

    <Fact>
    Public Sub LancerAuDemarrage_AjouteEtRetireStopClopeDeLaCleRun()
        Const cleRun As String = "Software\Microsoft\Windows\CurrentVersion\Run"
        ' Creating the Run key first lets OpenSubKey below return a key rather than Nothing on a
        ' registry that never had it.
        Registry.CurrentUser.CreateSubKey(cleRun).Close()
        Preparer(Reglages(Arret))
        Session(Sub(f)
                    Declencher(f.L_infos, "OnClick")
                    f.CB_lancerAuto.Checked = True
                    f.B_validerInfos.PerformClick()
                    Using cle As RegistryKey = Registry.CurrentUser.OpenSubKey(cleRun)
                        Assert.Equal(Dossier & "\StopClope.exe", cle.GetValue("StopClope"))
                    End Using

                    Declencher(f.L_infos, "OnClick")
                    f.CB_lancerAuto.Checked = False
                    f.B_validerInfos.PerformClick()
                    Using cle As RegistryKey = Registry.CurrentUser.OpenSubKey(cleRun)
                        ' Unchecking removes the value rather than blanking it, so GetValue gives
                        ' Nothing.
                        Assert.Null(cle.GetValue("StopClope"))
                    End Using
                End Sub)
    End Sub

End Class
