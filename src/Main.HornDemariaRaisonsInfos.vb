' Event handlers of the main form. They score two questionnaires, edit a list of reasons, move
' between tabs, load and save the user's settings through ficIni, and open web pages. Most results
' are computed in a tab page's Enter handler, so selecting a tab on TC_main, by click or by code
' such as B_calcDemaria_Click, is what triggers the work. Settings live in the "config" and
' "objectifs" sections of ficIni: TP_infos_Enter reads them into the controls and
' B_validerInfos_Click writes them back.
Imports NETXP.Components
Imports NETXP.Controls
Imports NETXP.Controls.TaskPane
Imports NETXP.Library
Imports NETXP.Win32

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Résultat de Horn"
    ''' <summary>
    ''' Sums the Horn answers into six gauges. Each gauge is fed by three questions spaced six
    ''' apart: stimulation by Q1, Q7 and Q13, plaisir by Q2, Q8 and Q14, and so on. Option 1 scores
    ''' 5, down to option 5 scoring 1. With one option checked per question, each gauge ends between
    ''' 3 and 15. For example, stimulation with Q1 option 2, Q7 option 1 and Q13 option 5 gives
    ''' 4+5+1 = 10.
    ''' </summary>
    Private Sub TP_resHorn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_resHorn.Enter
        ' The handler runs on every entry to the tab, so the gauges must be zeroed first. Without
        ' this, the += steps below would add to the totals from the previous visit.
        GI_H_stimulation.Value = 0
        GI_H_plaisir.Value = 0
        GI_H_relaxation.Value = 0
        GI_H_anxiete.Value = 0
        GI_H_besoin.Value = 0
        GI_H_habitude.Value = 0

        If H_Q1_1.Checked = True Then GI_H_stimulation.Value += 5
        If H_Q1_2.Checked = True Then GI_H_stimulation.Value += 4
        If H_Q1_3.Checked = True Then GI_H_stimulation.Value += 3
        If H_Q1_4.Checked = True Then GI_H_stimulation.Value += 2
        If H_Q1_5.Checked = True Then GI_H_stimulation.Value += 1
        If H_Q2_1.Checked = True Then GI_H_plaisir.Value += 5
        If H_Q2_2.Checked = True Then GI_H_plaisir.Value += 4
        If H_Q2_3.Checked = True Then GI_H_plaisir.Value += 3
        If H_Q2_4.Checked = True Then GI_H_plaisir.Value += 2
        If H_Q2_5.Checked = True Then GI_H_plaisir.Value += 1
        If H_Q3_1.Checked = True Then GI_H_relaxation.Value += 5
        If H_Q3_2.Checked = True Then GI_H_relaxation.Value += 4
        If H_Q3_3.Checked = True Then GI_H_relaxation.Value += 3
        If H_Q3_4.Checked = True Then GI_H_relaxation.Value += 2
        If H_Q3_5.Checked = True Then GI_H_relaxation.Value += 1
        If H_Q4_1.Checked = True Then GI_H_anxiete.Value += 5
        If H_Q4_2.Checked = True Then GI_H_anxiete.Value += 4
        If H_Q4_3.Checked = True Then GI_H_anxiete.Value += 3
        If H_Q4_4.Checked = True Then GI_H_anxiete.Value += 2
        If H_Q4_5.Checked = True Then GI_H_anxiete.Value += 1
        If H_Q5_1.Checked = True Then GI_H_besoin.Value += 5
        If H_Q5_2.Checked = True Then GI_H_besoin.Value += 4
        If H_Q5_3.Checked = True Then GI_H_besoin.Value += 3
        If H_Q5_4.Checked = True Then GI_H_besoin.Value += 2
        If H_Q5_5.Checked = True Then GI_H_besoin.Value += 1
        If H_Q6_1.Checked = True Then GI_H_habitude.Value += 5
        If H_Q6_2.Checked = True Then GI_H_habitude.Value += 4
        If H_Q6_3.Checked = True Then GI_H_habitude.Value += 3
        If H_Q6_4.Checked = True Then GI_H_habitude.Value += 2
        If H_Q6_5.Checked = True Then GI_H_habitude.Value += 1
        If H_Q7_1.Checked = True Then GI_H_stimulation.Value += 5
        If H_Q7_2.Checked = True Then GI_H_stimulation.Value += 4
        If H_Q7_3.Checked = True Then GI_H_stimulation.Value += 3
        If H_Q7_4.Checked = True Then GI_H_stimulation.Value += 2
        If H_Q7_5.Checked = True Then GI_H_stimulation.Value += 1
        If H_Q8_1.Checked = True Then GI_H_plaisir.Value += 5
        If H_Q8_2.Checked = True Then GI_H_plaisir.Value += 4
        If H_Q8_3.Checked = True Then GI_H_plaisir.Value += 3
        If H_Q8_4.Checked = True Then GI_H_plaisir.Value += 2
        If H_Q8_5.Checked = True Then GI_H_plaisir.Value += 1
        If H_Q9_1.Checked = True Then GI_H_relaxation.Value += 5
        If H_Q9_2.Checked = True Then GI_H_relaxation.Value += 4
        If H_Q9_3.Checked = True Then GI_H_relaxation.Value += 3
        If H_Q9_4.Checked = True Then GI_H_relaxation.Value += 2
        If H_Q9_5.Checked = True Then GI_H_relaxation.Value += 1
        If H_Q10_1.Checked = True Then GI_H_anxiete.Value += 5
        If H_Q10_2.Checked = True Then GI_H_anxiete.Value += 4
        If H_Q10_3.Checked = True Then GI_H_anxiete.Value += 3
        If H_Q10_4.Checked = True Then GI_H_anxiete.Value += 2
        If H_Q10_5.Checked = True Then GI_H_anxiete.Value += 1
        If H_Q11_1.Checked = True Then GI_H_besoin.Value += 5
        If H_Q11_2.Checked = True Then GI_H_besoin.Value += 4
        If H_Q11_3.Checked = True Then GI_H_besoin.Value += 3
        If H_Q11_4.Checked = True Then GI_H_besoin.Value += 2
        If H_Q11_5.Checked = True Then GI_H_besoin.Value += 1
        If H_Q12_1.Checked = True Then GI_H_habitude.Value += 5
        If H_Q12_2.Checked = True Then GI_H_habitude.Value += 4
        If H_Q12_3.Checked = True Then GI_H_habitude.Value += 3
        If H_Q12_4.Checked = True Then GI_H_habitude.Value += 2
        If H_Q12_5.Checked = True Then GI_H_habitude.Value += 1
        If H_Q13_1.Checked = True Then GI_H_stimulation.Value += 5
        If H_Q13_2.Checked = True Then GI_H_stimulation.Value += 4
        If H_Q13_3.Checked = True Then GI_H_stimulation.Value += 3
        If H_Q13_4.Checked = True Then GI_H_stimulation.Value += 2
        If H_Q13_5.Checked = True Then GI_H_stimulation.Value += 1
        If H_Q14_1.Checked = True Then GI_H_plaisir.Value += 5
        If H_Q14_2.Checked = True Then GI_H_plaisir.Value += 4
        If H_Q14_3.Checked = True Then GI_H_plaisir.Value += 3
        If H_Q14_4.Checked = True Then GI_H_plaisir.Value += 2
        If H_Q14_5.Checked = True Then GI_H_plaisir.Value += 1
        If H_Q15_1.Checked = True Then GI_H_relaxation.Value += 5
        If H_Q15_2.Checked = True Then GI_H_relaxation.Value += 4
        If H_Q15_3.Checked = True Then GI_H_relaxation.Value += 3
        If H_Q15_4.Checked = True Then GI_H_relaxation.Value += 2
        If H_Q15_5.Checked = True Then GI_H_relaxation.Value += 1
        If H_Q16_1.Checked = True Then GI_H_anxiete.Value += 5
        If H_Q16_2.Checked = True Then GI_H_anxiete.Value += 4
        If H_Q16_3.Checked = True Then GI_H_anxiete.Value += 3
        If H_Q16_4.Checked = True Then GI_H_anxiete.Value += 2
        If H_Q16_5.Checked = True Then GI_H_anxiete.Value += 1
        If H_Q17_1.Checked = True Then GI_H_besoin.Value += 5
        If H_Q17_2.Checked = True Then GI_H_besoin.Value += 4
        If H_Q17_3.Checked = True Then GI_H_besoin.Value += 3
        If H_Q17_4.Checked = True Then GI_H_besoin.Value += 2
        If H_Q17_5.Checked = True Then GI_H_besoin.Value += 1
        If H_Q18_1.Checked = True Then GI_H_habitude.Value += 5
        If H_Q18_2.Checked = True Then GI_H_habitude.Value += 4
        If H_Q18_3.Checked = True Then GI_H_habitude.Value += 3
        If H_Q18_4.Checked = True Then GI_H_habitude.Value += 2
        If H_Q18_5.Checked = True Then GI_H_habitude.Value += 1
    End Sub
#End Region

#Region "Demaria"
    ''' <summary>
    ''' Checks option 1 of each of the 15 Demaria questions every time the test tab is entered.
    ''' Earlier answers are not kept between visits, and the default answers are the highest-scoring
    ''' ones.
    ''' </summary>
    Private Sub TP_testDemaria_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_testDemaria.Enter
        D_Q1_1.Checked = True
        D_Q2_1.Checked = True
        D_Q3_1.Checked = True
        D_Q4_1.Checked = True
        D_Q5_1.Checked = True
        D_Q6_1.Checked = True
        D_Q7_1.Checked = True
        D_Q8_1.Checked = True
        D_Q9_1.Checked = True
        D_Q10_1.Checked = True
        D_Q11_1.Checked = True
        D_Q12_1.Checked = True
        D_Q13_1.Checked = True
        D_Q14_1.Checked = True
        D_Q15_1.Checked = True
    End Sub

    ''' <summary>
    ''' Only switches tabs. The score itself is computed by TP_resDemaria_Enter when the result tab
    ''' is entered.
    ''' </summary>
    Private Sub B_calcDemaria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_calcDemaria.Click
        TC_main.SelectedTab = TP_resDemaria
    End Sub

    ''' <summary>
    ''' Adds up the weights of the checked Demaria options into cpt. Option 1 of Q1, Q5, Q10, Q11
    ''' and Q15 is worth 2, option 1 of the other ten questions is worth 1, and every option 2 is
    ''' worth 0. Q1's option 2 and option 3 are worth 1 each. With the options scored here, cpt
    ''' ranges from 1 to 20, and the default answers give 5×2 + 10×1 = 20.
    ''' </summary>
    Private Sub TP_resDemaria_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_resDemaria.Enter
        Dim cpt As Integer = 0

        If D_Q1_1.Checked = True Then cpt = cpt + 2
        If D_Q1_2.Checked = True Then cpt = cpt + 1
        If D_Q1_3.Checked = True Then cpt = cpt + 1
        If D_Q2_1.Checked = True Then cpt = cpt + 1
        If D_Q2_2.Checked = True Then cpt = cpt + 0
        If D_Q3_1.Checked = True Then cpt = cpt + 1
        If D_Q3_2.Checked = True Then cpt = cpt + 0
        If D_Q4_1.Checked = True Then cpt = cpt + 1
        If D_Q4_2.Checked = True Then cpt = cpt + 0
        If D_Q5_1.Checked = True Then cpt = cpt + 2
        If D_Q5_2.Checked = True Then cpt = cpt + 0
        If D_Q6_1.Checked = True Then cpt = cpt + 1
        If D_Q6_2.Checked = True Then cpt = cpt + 0
        If D_Q7_1.Checked = True Then cpt = cpt + 1
        If D_Q7_2.Checked = True Then cpt = cpt + 0
        If D_Q8_1.Checked = True Then cpt = cpt + 1
        If D_Q8_2.Checked = True Then cpt = cpt + 0
        If D_Q9_1.Checked = True Then cpt = cpt + 1
        If D_Q9_2.Checked = True Then cpt = cpt + 0
        If D_Q10_1.Checked = True Then cpt = cpt + 2
        If D_Q10_2.Checked = True Then cpt = cpt + 0
        If D_Q11_1.Checked = True Then cpt = cpt + 2
        If D_Q11_2.Checked = True Then cpt = cpt + 0
        If D_Q12_1.Checked = True Then cpt = cpt + 1
        If D_Q12_2.Checked = True Then cpt = cpt + 0
        If D_Q13_1.Checked = True Then cpt = cpt + 1
        If D_Q13_2.Checked = True Then cpt = cpt + 0
        If D_Q14_1.Checked = True Then cpt = cpt + 1
        If D_Q14_2.Checked = True Then cpt = cpt + 0
        If D_Q15_1.Checked = True Then cpt = cpt + 2
        If D_Q15_2.Checked = True Then cpt = cpt + 0

        ' The gauge and the label show the same raw total. Assigning the Integer to Text relies on
        ' implicit conversion to a string.
        GI_demaria.Value = cpt
        scoreDemaria.Text = cpt

        ' The bands are 0–6 "faible", 7–15 "moyenne" and 16 or more "forte". A default score of 20
        ' gives "forte", and a score of 7 gives "moyenne".
        If cpt <= 6 Then
            resDemaria.Text = "faible"
        ElseIf cpt >= 7 And cpt <= 15 Then
            resDemaria.Text = "moyenne"
        Else
            resDemaria.Text = "forte"
        End If

        ' Repaints the label at once, before the handler goes on to recolour the gauge.
        resDemaria.Update()

        ' Repeats the same band limits to colour the gauge: red for the low band, orange for the
        ' middle and green for the high. If the limits above change, these must change with them.
        If cpt <= 6 Then
            GI_demaria.BarColor = Color.Red
            GI_demaria.GradientBottom = Color.DarkRed
            GI_demaria.GradientTop = Color.OrangeRed
        ElseIf cpt >= 7 And cpt <= 15 Then
            GI_demaria.BarColor = Color.Orange
            GI_demaria.GradientBottom = Color.DarkOrange
            GI_demaria.GradientTop = Color.Gold
        Else
            GI_demaria.BarColor = Color.Green
            GI_demaria.GradientBottom = Color.DarkGreen
            GI_demaria.GradientTop = Color.LimeGreen
        End If
    End Sub
#End Region

#Region "Raisons"
    ''' <summary>
    ''' Disables all four list buttons on entry. The add button waits for text, and the other three
    ''' wait for a selection in LB_raisons_SelectedIndexChanged. The list's items are left as they
    ''' are.
    ''' </summary>
    Private Sub TP_raisons_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_raisons.Enter
        B_ajoutRaison.Enabled = False
        B_supRaison.Enabled = False
        B_raisonHaut.Enabled = False
        B_raisonBas.Enabled = False
    End Sub

    ''' <summary>
    ''' Whitespace-only text does not count as input, but the text is added untrimmed by
    ''' B_ajoutRaison_Click.
    ''' </summary>
    Private Sub TB_raisons_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_raisons.TextChanged
        If TB_raisons.Text.Trim <> "" Then
            B_ajoutRaison.Enabled = True
        Else
            B_ajoutRaison.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets the remove, up and down buttons from the current selection. A selection at either end
    ''' of the list disables the move toward that end.
    ''' </summary>
    Private Sub LB_raisons_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB_raisons.SelectedIndexChanged
        If LB_raisons.SelectedIndex <> -1 Then
            B_supRaison.Enabled = True
            ' For example, with three items and index 1 selected, both up and down are enabled.
            ' With index 0 selected, only down is enabled.
            If LB_raisons.SelectedIndex <> 0 Then B_raisonHaut.Enabled = True Else B_raisonHaut.Enabled = False
            If LB_raisons.SelectedIndex <> LB_raisons.Items.Count - 1 Then B_raisonBas.Enabled = True Else B_raisonBas.Enabled = False
        Else
            B_supRaison.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing the box fires TB_raisons_TextChanged, which also disables the button. The explicit
    ''' disable keeps the state the same either way.
    ''' </summary>
    Private Sub B_ajoutRaison_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ajoutRaison.Click
        LB_raisons.Items.Add(TB_raisons.Text)
        TB_raisons.Clear()
        B_ajoutRaison.Enabled = False
    End Sub

    ''' <summary>
    ''' Removes the selected entry and disables every button that needs a selection, until the user
    ''' picks another entry.
    ''' </summary>
    Private Sub B_supRaison_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_supRaison.Click
        LB_raisons.Items.RemoveAt(LB_raisons.SelectedIndex)
        B_supRaison.Enabled = False
        B_raisonHaut.Enabled = False
        B_raisonBas.Enabled = False
    End Sub

    ''' <summary>
    ''' Swaps the selected item with the one above it, then moves the selection up so the same text
    ''' stays selected. The button is enabled only when SelectedIndex is above 0, so the index -1
    ''' used here stays in range. The selection change re-runs LB_raisons_SelectedIndexChanged,
    ''' which updates the up and down buttons.
    ''' </summary>
    Private Sub B_raisonHaut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_raisonHaut.Click
        Dim temp As Object
        temp = LB_raisons.Items(LB_raisons.SelectedIndex - 1)
        LB_raisons.Items(LB_raisons.SelectedIndex - 1) = LB_raisons.Items(LB_raisons.SelectedIndex)
        LB_raisons.Items(LB_raisons.SelectedIndex) = temp
        LB_raisons.SelectedIndex -= 1
    End Sub

    ''' <summary>
    ''' Mirror of B_raisonHaut_Click. It swaps the item with the one below it and follows it with
    ''' the selection. The button is enabled only below the last index, so the index +1 stays inside
    ''' the list.
    ''' </summary>
    Private Sub B_raisonBas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_raisonBas.Click
        Dim temp As Object
        temp = LB_raisons.Items(LB_raisons.SelectedIndex + 1)
        LB_raisons.Items(LB_raisons.SelectedIndex + 1) = LB_raisons.Items(LB_raisons.SelectedIndex)
        LB_raisons.Items(LB_raisons.SelectedIndex) = temp
        LB_raisons.SelectedIndex += 1
    End Sub
#End Region

#Region "Liens"
    ''' <summary>
    ''' This handler and the next three switch TC_main to the matching tab. Any work for that tab
    ''' happens in its own Enter handler.
    ''' </summary>
    Private Sub RAC_mesInfos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAC_mesInfos.Click
        TC_main.SelectedTab = TP_infos
    End Sub

    Private Sub L_infos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_infos.Click
        TC_main.SelectedTab = TP_infos
    End Sub

    Private Sub L_liens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_liens.Click
        TC_main.SelectedTab = TP_liens
    End Sub

    Private Sub L_aPropos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_aPropos.Click
        TC_main.SelectedTab = TP_aPropos
    End Sub

#End Region

#Region "Infos"
    ''' <summary>
    ''' Fills the settings tab from the "config" section of ficIni, supplying a default wherever a
    ''' key is absent.
    ''' </summary>
    Private Sub TP_infos_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_infos.Enter
        TB_prenom.Text = ficIni.ReadString("config", "prenom", "")
        ' "premier" defaults to 1, meaning no settings have been saved yet. In that case both
        ' pickers show the current moment. B_validerInfos_Click writes 0 here, after which the
        ' stored stop date is used.
        If ficIni.ReadInteger("config", "premier", 1) = 1 Then
            DTP_date.Value = DateTime.Now
            DTP_heure.Value = DateTime.Now
        Else
            ' Both pickers are loaded from the same "dateArret" string. B_validerInfos_Click
            ' stores that string as short date plus short time, so Convert.ToDateTime parses it
            ' back under the current culture.
            DTP_date.Value = Convert.ToDateTime(ficIni.ReadString("config", "dateArret", DateTime.Now))
            DTP_heure.Value = Convert.ToDateTime(ficIni.ReadString("config", "dateArret", DateTime.Now))
        End If

        ' The auto-start key defaults to 1, so the box starts checked when nothing has been saved.
        If ficIni.ReadInteger("config", "lancerAuto", 1) = 1 Then CB_lancerAuto.Checked = True Else CB_lancerAuto.Checked = False

        ' Only "fr-FR" is mapped. Any other stored value leaves CB_langue's selection unchanged.
        If ficIni.ReadString("config", "langue", "fr-FR") = "fr-FR" Then CB_langue.SelectedIndex = 0

        ' Maps the stored currency to a list index: "€" to 0, "CHF" to 1 and "CAD" to 2. An
        ' unknown value leaves CB_devise unchanged. These indexes must match the ones written in
        ' B_validerInfos_Click.
        If ficIni.ReadString("config", "devise", "€") = "€" Then
            CB_devise.SelectedIndex = 0
        ElseIf ficIni.ReadString("config", "devise", "€") = "CHF" Then
            CB_devise.SelectedIndex = 1
        ElseIf ficIni.ReadString("config", "devise", "€") = "CAD" Then
            CB_devise.SelectedIndex = 2
        End If

        NUD_nbCigParJour.Value = ficIni.ReadInteger("config", "cigParJour", 1)
        NUD_nbCigParPaquet.Value = ficIni.ReadInteger("config", "contenu", 1)
        ' The price is read as a string and converted implicitly to the control's Decimal value.
        NUD_prix.Value = ficIni.ReadString("config", "prix", 0.0)

        ' The assignments above fire the ValueChanged, CheckedChanged and SelectedIndexChanged
        ' handlers, and those can enable the button when a name is loaded. Disabling it last keeps
        ' it off until the user actually edits something.
        B_validerInfos.Enabled = False
    End Sub

    ''' <summary>
    ''' The name is the only required field. An empty or blank name disables saving, whatever else
    ''' has changed.
    ''' </summary>
    Private Sub TB_prenom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_prenom.TextChanged
        If TB_prenom.Text.Trim <> "" Then
            B_validerInfos.Enabled = True
        Else
            B_validerInfos.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler and the seven like it only enable the button, never disable it, and only when a
    ''' non-blank name is present. That keeps the rule set by TB_prenom_TextChanged.
    ''' </summary>
    Private Sub DTP_date_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP_date.ValueChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    Private Sub DTP_heure_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP_heure.ValueChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    Private Sub NUD_nbCigParJour_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_nbCigParJour.ValueChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    Private Sub NUD_nbCigParPaquet_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_nbCigParPaquet.ValueChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    Private Sub NUD_prix_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_prix.ValueChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    Private Sub CB_lancerAuto_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_lancerAuto.CheckedChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    Private Sub CB_langue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_langue.SelectedIndexChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    Private Sub CB_devise_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_devise.SelectedIndexChanged
        If B_validerInfos.Enabled = False And TB_prenom.Text.Trim <> "" Then B_validerInfos.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the settings, resets the objectives if the stop date changed, then switches to the
    ''' situation tab.
    ''' </summary>
    Private Sub B_validerInfos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_validerInfos.Click
        Dim arretAModif As Boolean = False

        ' Compares the stored stop date with the pickers' date and time combined as short date
        ' plus short time. Any difference marks the objectives for reset further down. This must
        ' be read before "dateArret" is overwritten on the next line.
        If Convert.ToDateTime(ficIni.ReadString("config", "dateArret", DateTime.Now)) <> Convert.ToDateTime(DTP_date.Value.ToShortDateString & " " & DTP_heure.Value.ToShortTimeString) Then arretAModif = True

        ficIni.Write("config", "dateArret", DTP_date.Value.ToShortDateString & " " & DTP_heure.Value.ToShortTimeString)
        ficIni.Write("config", "prenom", TB_prenom.Text)
        ficIni.Write("config", "prix", NUD_prix.Value.ToString)
        ficIni.Write("config", "cigParJour", NUD_nbCigParJour.Value.ToString)
        ficIni.Write("config", "contenu", NUD_nbCigParPaquet.Value.ToString)
        ' Clearing "premier" makes TP_infos_Enter load the stored stop date from now on, instead
        ' of the current time.
        ficIni.Write("config", "premier", 0)

        ' Checking the box writes 1 and calls lancerAuto each time. Unchecking calls supLancerAuto
        ' only if the stored flag was 1, so the removal runs just on a change from on to off. Here
        ' the flag defaults to 0 when absent, so nothing is removed if it was never set.
        If CB_lancerAuto.Checked = True Then
            ficIni.Write("config", "lancerAuto", 1)
            lancerAuto()
        Else
            If ficIni.ReadInteger("config", "lancerAuto", 0) = 1 Then
                ficIni.Write("config", "lancerAuto", 0)
                supLancerAuto()
            End If
        End If

        ' Language is written only for index 0. Any other selection leaves the stored value as it
        ' was.
        If CB_langue.SelectedIndex = 0 Then ficIni.Write("config", "langue", "fr-FR")

        If CB_devise.SelectedIndex = 0 Then
            ficIni.Write("config", "devise", "€")
        ElseIf CB_devise.SelectedIndex = 1 Then
            ficIni.Write("config", "devise", "CHF")
        ElseIf CB_devise.SelectedIndex = 2 Then
            ficIni.Write("config", "devise", "CAD")
        End If

        ' A changed stop date zeroes the counters nb_ec, nb_et and nb_d. It also zeroes the flags
        ' et_1–et_12, ec_1–ec_10 and d_1–d_17, then runs the three objective tests.
        If arretAModif = True Then
            ficIni.Write("objectifs", "nb_ec", 0)
            ficIni.Write("objectifs", "nb_et", 0)
            ficIni.Write("objectifs", "nb_d", 0)
            ficIni.Write("objectifs", "et_1", 0)
            ficIni.Write("objectifs", "et_2", 0)
            ficIni.Write("objectifs", "et_3", 0)
            ficIni.Write("objectifs", "et_4", 0)
            ficIni.Write("objectifs", "et_5", 0)
            ficIni.Write("objectifs", "et_6", 0)
            ficIni.Write("objectifs", "et_7", 0)
            ficIni.Write("objectifs", "et_8", 0)
            ficIni.Write("objectifs", "et_9", 0)
            ficIni.Write("objectifs", "et_10", 0)
            ficIni.Write("objectifs", "et_11", 0)
            ficIni.Write("objectifs", "et_12", 0)
            ficIni.Write("objectifs", "ec_1", 0)
            ficIni.Write("objectifs", "ec_2", 0)
            ficIni.Write("objectifs", "ec_3", 0)
            ficIni.Write("objectifs", "ec_4", 0)
            ficIni.Write("objectifs", "ec_5", 0)
            ficIni.Write("objectifs", "ec_6", 0)
            ficIni.Write("objectifs", "ec_7", 0)
            ficIni.Write("objectifs", "ec_8", 0)
            ficIni.Write("objectifs", "ec_9", 0)
            ficIni.Write("objectifs", "ec_10", 0)
            ficIni.Write("objectifs", "d_1", 0)
            ficIni.Write("objectifs", "d_2", 0)
            ficIni.Write("objectifs", "d_3", 0)
            ficIni.Write("objectifs", "d_4", 0)
            ficIni.Write("objectifs", "d_5", 0)
            ficIni.Write("objectifs", "d_6", 0)
            ficIni.Write("objectifs", "d_7", 0)
            ficIni.Write("objectifs", "d_8", 0)
            ficIni.Write("objectifs", "d_9", 0)
            ficIni.Write("objectifs", "d_10", 0)
            ficIni.Write("objectifs", "d_11", 0)
            ficIni.Write("objectifs", "d_12", 0)
            ficIni.Write("objectifs", "d_13", 0)
            ficIni.Write("objectifs", "d_14", 0)
            ficIni.Write("objectifs", "d_15", 0)
            ficIni.Write("objectifs", "d_16", 0)
            ficIni.Write("objectifs", "d_17", 0)
            ' These run only after every objective key above has been written as 0.
            testObjEtapes()
            testObjEconomies()
            testObjDureeVie()
        End If

        ' Leaves the settings tab for the situation tab once everything is written.
        TC_main.SelectedTab = TP_situation

        ' The greeting uses the name read back from ficIni, which is the value just written from
        ' TB_prenom.
        F_alerte.Text = "Bravo " & ficIni.ReadString("config", "prenom", "") & " !"
    End Sub
#End Region

#Region "Liens"
    ''' <summary>
    ''' Opens the address through a late-bound WScript.Shell COM object. Run hands the URL to the
    ''' shell, which opens it with the system's default handler for web links. The variable is
    ''' untyped, so the calls are resolved at run time.
    ''' </summary>
    Private Sub PB_lienTIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienTIS.Click
        Dim shell
        shell = CreateObject("WScript.Shell")
        shell.Run("http://www.tabac-info-service.fr/")
        ' Drops the COM reference once the page has been launched. The next two handlers follow
        ' the same steps for their own addresses.
        shell = Nothing
    End Sub

    Private Sub PB_lienHEU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienHEU.Click
        Dim shell
        shell = CreateObject("WScript.Shell")
        shell.Run("http://fr.help-eu.com/pages/index-1.html")
        shell = Nothing
    End Sub

    Private Sub PB_lienJAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienJAR.Click
        Dim shell
        shell = CreateObject("WScript.Shell")
        shell.Run("http://www.jarrete.qc.ca/")
        shell = Nothing
    End Sub
#End Region

End Class
