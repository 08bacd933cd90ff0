Public Class DemarrageTests

    ''' <summary>
    ''' Sub Main on the shipped settings: the first run asks language and currency, then shows the
    ''' intro page with the menu in the language resource's words.
    ''' </summary>
    <Fact>
    Public Sub PremierLancement_DemandeLangueEtDevise_PuisAfficheIntro()
        File.Copy(Path.Combine(Dossier, "stopClope.default.ini"), Path.Combine(Dossier, "stopClope.ini"), True)
        File.Delete(Path.Combine(Dossier, "List.dat"))
        Dim principal As Main = Nothing
        Executer(Sub()
                     ' Closes the main window once it is shown, that is once Main_Load is over.
                     Dim guet As New Windows.Forms.Timer With {.Interval = 10}
                     AddHandler guet.Tick, Sub()
                                               principal = Application.OpenForms.OfType(Of Main)().FirstOrDefault()
                                               If principal Is Nothing Then Return
                                               guet.Stop()
                                               AddHandler principal.Shown, Sub() principal.BeginInvoke(New MethodInvoker(AddressOf principal.Close))
                                           End Sub
                     guet.Start()
                     Main.Main()
                     guet.Dispose()
                 End Sub)
        Assert.True(LangueFermee)
        Assert.Equal("fr-FR", LireIni("config", "langue"))
        Assert.Equal("€", LireIni("config", "devise"))
        Assert.Same(principal.TP_intro, principal.TC_main.SelectedTab)
        Assert.Equal("Mes objectifs", principal.L_objectifs.Text)
    End Sub

End Class
