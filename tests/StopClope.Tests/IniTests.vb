''' <summary>
''' Drives INIReader on a file that does not exist yet. Reads of a missing file, section or key give
''' the caller's default. A write replaces a key where it stands and puts a new key under its own
''' section. A second reader on the same path reads what the first one wrote.
''' </summary>
Public Class IniTests

    <Fact>
    Public Sub INIReader_DonneLeDefautAuManque_GardeLesAutresLignes_EtSePartageEntreInstances()
        Dim chemin As String = Path.Combine(Dossier, "essai.ini")
        File.Delete(chemin)
        Dim ini As New INIReader(chemin), autre As New INIReader(chemin)
        Assert.Equal("€", ini.ReadString("config", "devise", "€"))
        Assert.Equal(1, ini.ReadInteger("config", "premier", 1))

        ini.Write("config", "prenom", "Paul")
        ' The key exists only under [config], so asking for it under [objectifs] still gives the
        ' default.
        Assert.Equal("d", ini.ReadString("objectifs", "prenom", "d"))
        Assert.Equal(0, ini.ReadInteger("config", "contenu", 0))

        ini.Write("objectifs", "nb_et", 3)
        ini.Write("config", "prix", "5.5")
        ini.Write("config", "prenom", "Marie")
        Assert.Equal(New String() {"[config]", "prenom=Marie", "prix=5.5", "[objectifs]", "nb_et=3"}, File.ReadAllLines(chemin))
        Assert.Equal(3, autre.ReadInteger("objectifs", "nb_et", 0))
        Assert.Equal("Marie", autre.ReadString("config", "prenom", ""))
    End Sub

End Class
