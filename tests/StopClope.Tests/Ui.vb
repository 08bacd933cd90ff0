Imports System.Reflection
Imports System.Threading

<Assembly: Xunit.v3.Parallelization(Mode:=Xunit.Sdk.ParallelMode.None)>

''' <summary>
''' Drives the program's own forms as a user would: each test runs on an STA thread, in the
''' folder of this exe (the program's Application.StartupPath), and a timer answers the modal
''' dialogs that the program opens: OK on F_langue, Fermer on F_alerte (keeping its title and
''' message, after running PendantAlerte if a test set it).
''' </summary>
Friend Module Ui

    Public ReadOnly Dossier As String = Application.StartupPath
    Public ReadOnly Alertes As New List(Of String)
    Public ReadOnly Titres As New List(Of String)
    Public PendantAlerte As Action
    Public LangueFermee As Boolean

    ''' <summary>
    ''' Writes stopClope.ini with these lines and List.dat with these reasons (none: no file).
    ''' </summary>
    Public Sub Preparer(ByVal ini As String(), ByVal ParamArray raisons As String())
        File.WriteAllLines(Path.Combine(Dossier, "stopClope.ini"), ini)
        File.Delete(Path.Combine(Dossier, "List.dat"))
        If raisons.Length > 0 Then File.WriteAllText(Path.Combine(Dossier, "List.dat"), String.Join(Chr(13), raisons))
    End Sub

    ''' <summary>
    ''' Settings of a user who has set up and quits at dateArret; config lines given in autres
    ''' replace the usual ones, and autres may go on with an [objectifs] section.
    ''' </summary>
    Public Function Reglages(ByVal dateArret As Date, ByVal ParamArray autres As String()) As String()
        Dim lignes As New List(Of String) From {"[config]"}
        For Each ligne As String In {"premier=0", "prenom=Paul", "cigParJour=20", "contenu=20", "prix=5", "langue=fr-FR", "devise=€", "lancerAuto=0", "dateArret=" & Horodatage(dateArret)}
            If Not autres.Any(Function(a) a.StartsWith(ligne.Split("="c)(0) & "=")) Then lignes.Add(ligne)
        Next
        lignes.AddRange(autres)
        Return lignes.ToArray()
    End Function

    ''' <summary>
    ''' A date as the program stores dateArret: short date and short time.
    ''' </summary>
    Public Function Horodatage(ByVal d As Date) As String
        Return d.ToShortDateString() & " " & d.ToShortTimeString()
    End Function

    Public Function Ini() As INIReader
        Return New INIReader(Path.Combine(Dossier, "stopClope.ini"))
    End Function

    Public Function LireIni(ByVal section As String, ByVal cle As String) As String
        Return Ini().ReadString(section, cle, Nothing)
    End Function

    ''' <summary>
    ''' Runs the body on an STA thread and rethrows what it throws.
    ''' </summary>
    Public Sub Executer(ByVal corps As Action)
        Dim erreur As Exception = Nothing
        Dim fil As New Thread(Sub()
                                  Dim veille As New Windows.Forms.Timer With {.Interval = 50}
                                  AddHandler veille.Tick, AddressOf FermerDialogues
                                  veille.Start()
                                  Try
                                      corps()
                                  Catch ex As Exception
                                      erreur = ex
                                  Finally
                                      veille.Dispose()
                                  End Try
                              End Sub)
        Alertes.Clear()
        Titres.Clear()
        PendantAlerte = Nothing
        LangueFermee = False
        fil.SetApartmentState(ApartmentState.STA)
        fil.Start()
        fil.Join()
        If erreur IsNot Nothing Then Throw New TargetInvocationException(erreur.Message, erreur)
    End Sub

    Private Sub FermerDialogues(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If TypeOf f Is F_langue Then
                LangueFermee = True
                DirectCast(f, F_langue).B_OK.PerformClick()
            ElseIf TypeOf f Is F_alerte Then
                If PendantAlerte IsNot Nothing Then PendantAlerte()
                Titres.Add(f.Text)
                Alertes.Add(DirectCast(f, F_alerte).L_msg.Text)
                DirectCast(f, F_alerte).B_fermer.PerformClick()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the main form as Sub Main does (its Load runs), runs the body on it, then closes it.
    ''' </summary>
    Public Sub Session(ByVal corps As Action(Of Main))
        Executer(Sub()
                     Dim f As New Main()
                     f.Show()
                     Application.DoEvents()
                     Try
                         corps(f)
                     Finally
                         f.Close()
                         f.Dispose()
                     End Try
                 End Sub)
    End Sub

    ''' <summary>
    ''' Raises a control's event through its protected On... method, as a click or hover does.
    ''' </summary>
    Public Sub Declencher(ByVal c As Object, ByVal methode As String, Optional ByVal args As EventArgs = Nothing)
        c.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Lets the window manager's answers come in, for three seconds at most.
    ''' </summary>
    Public Sub Attendre(ByVal condition As Func(Of Boolean))
        Dim limite As Date = Date.Now.AddSeconds(3)
        While Not condition() AndAlso Date.Now < limite
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    Public Function Bouton(ByVal f As Main, ByVal nom As String) As RadioButton
        Return DirectCast(f.Controls.Find(nom, True)(0), RadioButton)
    End Function

End Module
