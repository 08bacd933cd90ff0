''' <summary>
''' Tests the reasons list. Adding refuses blank text and empties the box afterwards. The up and
''' down buttons move the selected reason, keep it selected, and are disabled at the ends of the
''' list. Delete removes the selected reason. The list is kept in List.dat from one session to the
''' next, even when it is empty.
''' </summary>
Public Class RaisonsTests

    <Fact>
    Public Sub Raisons_AjoutRefusDuVideSuppressionEtDeplacement()
        Preparer(Reglages(Date.Now.AddDays(1)))
        Session(Sub(f)
                    Declencher(f.L_raisons, "OnClick")
                    f.TB_raisons.Text = "   "
                    Assert.False(f.B_ajoutRaison.Enabled)
                    For Each raison As String In {"Santé", "Argent", "Enfants"}
                        f.TB_raisons.Text = raison
                        f.B_ajoutRaison.PerformClick()
                    Next
                    Assert.Equal("", f.TB_raisons.Text)
                    Assert.False(f.B_ajoutRaison.Enabled)

                    f.LB_raisons.SelectedIndex = 0
                    Assert.False(f.B_raisonHaut.Enabled)
                    f.LB_raisons.SelectedIndex = 2
                    f.B_raisonHaut.PerformClick()
                    Assert.Equal(New Object() {"Santé", "Enfants", "Argent"}, f.LB_raisons.Items.Cast(Of Object)())
                    ' The selection follows the moved reason, from index 2 to index 1.
                    Assert.Equal(1, f.LB_raisons.SelectedIndex)
                    f.B_raisonBas.PerformClick()
                    Assert.Equal(New Object() {"Santé", "Argent", "Enfants"}, f.LB_raisons.Items.Cast(Of Object)())
                    Assert.False(f.B_raisonBas.Enabled)

                    f.LB_raisons.SelectedIndex = 0
                    f.B_supRaison.PerformClick()
                    Assert.Equal(New Object() {"Argent", "Enfants"}, f.LB_raisons.Items.Cast(Of Object)())
                End Sub)
    End Sub

    <Fact>
    Public Sub Raisons_GardeesDansListDat_MemeQuandLaListeEstVide()
        ' The extra arguments are expected back as the list's items.
        Preparer(Reglages(Date.Now.AddDays(1)), "Santé", "Argent")
        Session(Sub(f)
                    Assert.Equal(New Object() {"Santé", "Argent"}, f.LB_raisons.Items.Cast(Of Object)())
                    f.LB_raisons.Items.Clear()
                End Sub)
        ' This is read after the session has ended: an emptied list leaves an empty List.dat,
        ' which the next session loads as no items.
        Assert.Equal("", File.ReadAllText(Path.Combine(Dossier, "List.dat")))
        Session(Sub(f)
                    Assert.Empty(f.LB_raisons.Items)
                    f.LB_raisons.Items.Add("Sport")
                End Sub)
        ' Sport, added in the second session, comes back alone in the third.
        Session(Sub(f) Assert.Equal(New Object() {"Sport"}, f.LB_raisons.Items.Cast(Of Object)()))
    End Sub

End Class
