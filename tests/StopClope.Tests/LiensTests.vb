''' <summary>
''' Checks that each link control hands its address to the desktop opener, and that hovering over a
''' link swaps its picture. A shell script named xdg-open, put first on PATH, appends each argument
''' it receives to a notes file. The test then waits for seven lines and compares them, sorted, with
''' the expected addresses.
''' </summary>
Public Class LiensTests

    ''' <summary>
    ''' An xdg-open first on PATH stands for the desktop's opener and notes each address.
    ''' </summary>
    <Fact>
    Public Sub Liens_ChaqueLienAtteintLOuvreurDuBureau_EtLeSurvolChangeLImage()
        Dim ouvreur As String = Path.Combine(Dossier, "ouvreur")
        Dim notes As String = Path.Combine(ouvreur, "ouvert.txt")
        Directory.CreateDirectory(ouvreur)
        File.Delete(notes)
        ' The script quotes $1 and appends to the file, so each call adds exactly one line.
        File.WriteAllText(Path.Combine(ouvreur, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & notes & """" & vbLf)
        Process.Start("chmod", "+x """ & Path.Combine(ouvreur, "xdg-open") & """").WaitForExit()
        ' The script's folder is prepended to PATH for the rest of the test process, so a program
        ' started as plain xdg-open, as WshShell.Run does, finds the script.
        Environment.SetEnvironmentVariable("PATH", ouvreur & ":" & Environment.GetEnvironmentVariable("PATH"))
        Preparer(Reglages(Date.Now.AddDays(1)))
        Session(Sub(f)
                    For Each lien As Control In New Control() {f.PB_lienTIS, f.PB_lienHEU, f.PB_lienJAR, f.PB_lienDOC, f.PB_lienSoutenir, f.L_soutenir}
                        Declencher(lien, "OnClick")
                    Next
                    ' The link label is driven through OnLinkClicked with its first link, which
                    ' gives the seventh address.
                    Declencher(f.LinkLabel, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel.Links(0)))

                    Declencher(f.PB_lienTIS, "OnMouseEnter")
                    Assert.Equal(1, f.PB_lienTIS.ImageIndex)
                    Declencher(f.PB_lienTIS, "OnMouseLeave")
                    Assert.Equal(0, f.PB_lienTIS.ImageIndex)
                End Sub)
        ' Each opener runs as a separate process that is not waited for, so lines can arrive after
        ' the session ends; the test polls up to 10 seconds for all seven.
        Dim attente As Stopwatch = Stopwatch.StartNew()
        While (Not File.Exists(notes) OrElse File.ReadAllLines(notes).Length < 7) AndAlso attente.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(100)
        End While
        ' The lines are sorted ordinally because the processes can finish in any order; two of the
        ' seven clicks lead to the same address.
        Assert.Equal(New String() {"http://fr.help-eu.com/pages/index-1.html", "http://sevrage.example/telechargement.html", "http://soutien-projet.example", "http://soutien-projet.example",
                                   "http://www.doctissimo.fr/html/dossiers/tabac_stop.htm", "http://www.jarrete.qc.ca/", "http://www.tabac-info-service.fr/"},
                     File.ReadAllLines(notes).OrderBy(Function(l) l, StringComparer.Ordinal))
    End Sub

End Class
