' Runs the main window of a quit-smoking tracker whose settings and goal flags live in the
' section/key store ficIni. A timer tick, and entry to the situation page, first run the goal
' checks and then recompute the time since or until the stop date and the money and minutes saved.
' The stage check shows each reached goal's alert once, records it in the store and raises the
' count that the tick displays. Load picks the first-run or normal page, applies the language,
' then reloads the reasons list that closing writes back to List.dat. Minimizing moves the window
' to a tray icon, and double-clicking the icon brings it back.
Imports Microsoft.Win32
Imports NETXP.Controls
Imports System, System.Threading, System.Drawing, System.ComponentModel, System.Windows.Forms, System.Data, System.Data.OleDb
Imports System.IO
Imports NETXP.Components

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    '****************************************************************************************************************************************
    '********* gestion de la traduction
    ''' <summary>
    ''' Shows the menu texts in the language stored in config/langue, which the first-run dialog
    ''' sets. The language resource holds them for fr-FR, the one language offered.
    ''' </summary>
    Private Sub chargerLangue()
        ' The stored culture name becomes this thread's UI culture, so every GetString on the
        ' resource manager below picks texts of that culture.
        FrenchCulture = New System.Globalization.CultureInfo(ficIni.ReadString("config", "langue", "fr-FR"))
        Thread.CurrentThread.CurrentUICulture = FrenchCulture
        RM = New System.Resources.ResourceManager("StopClope.langue", GetType(Main).Assembly)
        ' Runs only after RM is assigned, since afficherTexte reads every text through it.
        afficherTexte()
    End Sub

    '****************************************************************************************************************************************
    '********* mise de la fenetre dans le tray
    Private Sub RestoreWindow()
        ' Reverses Main_Resize: the form is shown again, the tray icon is hidden, and Normal takes
        ' the window out of the minimized state that sent it to the tray.
        Me.Show()
        NotifyIconEx1.Visible = False
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub
    ''' <summary>
    ''' Any resize into the minimized state swaps the window for the tray icon. Main_Load also calls
    ''' this once, so a window that starts minimized goes straight to the tray.
    ''' </summary>
    Private Sub Main_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            NotifyIconEx1.Visible = True

            Me.Hide()
        End If
    End Sub
    Private Sub NotifyIconEx1_DoubleClick( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles NotifyIconEx1.DoubleClick

        RestoreWindow()
    End Sub

    Public Sub lancerAuto()
        ' Registers the executable under the current user's Run key so Windows starts it at logon.
        ' The value name StopClope is the one supLancerAuto removes.
        Dim reg As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        reg.SetValue("StopClope", Application.StartupPath & "\StopClope.exe")
        reg.Close()
    End Sub

    Public Sub supLancerAuto()
        Dim reg As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        ' DeleteValue raises an exception when no StopClope value exists, so this pairs with an
        ' earlier lancerAuto.
        reg.DeleteValue("StopClope")
        reg.Close()
    End Sub

    ''' <summary>
    ''' Each control's text comes from the resource entry named after that control and property,
    ''' under the UI culture that chargerLangue set.
    ''' </summary>
    Private Sub afficherTexte()
        TPG_situation.Text = RM.GetString("TPG_situation.Text")
        L_aujourdhui.Text = RM.GetString("L_aujourdhui.Text")
        L_objectifs.Text = RM.GetString("L_objectifs.Text")
        TPG_arreter.Text = RM.GetString("TPG_arreter.Text")
        L_fagerstrom.Text = RM.GetString("L_fagerstrom.Text")
        L_horn.Text = RM.GetString("L_horn.Text")
        L_demaria.Text = RM.GetString("L_demaria.Text")
        L_raisons.Text = RM.GetString("L_raisons.Text")
        TPG_configuration.Text = RM.GetString("TPG_configuration.Text")
        L_infos.Text = RM.GetString("L_infos.Text")
        L_liens.Text = RM.GetString("L_liens.Text")
        L_aPropos.Text = RM.GetString("L_aPropos.Text")
    End Sub

    '****************************************************************************************************************************************
    '********* affiche le compteur et les economies
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Dim cigParHeure As Decimal
        Dim cigParJour, contenu As Integer
        Dim dateArret As DateTime
        Dim devise As String = ficIni.ReadString("config", "devise", "€")
        ' A tick inside an open alert's modal loop waits for the next one: the alert's goal flag
        ' is written only once it closes.
        If F_alerte.Visible Then Exit Sub
        ' Goal checks run before the counters are read, so a goal reached during this tick raises
        ' its alert and its count before the labels below show the totals.
        testObjEtapes()
        testObjEconomies()
        testObjDureeVie()
        ' When no stop date is stored, the current time is used. After the round trip through text
        ' it sits just before Now, which selects the already-stopped branch.
        dateArret = Convert.ToDateTime(ficIni.ReadString("config", "dateArret", Date.Now))
        Dim economie, nbHeures, nbJours As Decimal
        Dim prix As Decimal = ficIni.ReadString("config", "prix", 0)
        cigParJour = ficIni.ReadInteger("config", "cigParJour", 0)
        cigParHeure = cigParJour / 24
        nbHeures = DateDiff(DateInterval.Hour, dateArret, Date.Now)
        ' contenu is the number of cigarettes that prix pays for, and it divides every cost
        ' figure. A zero makes the Decimal division on the next line throw before any label
        ' changes.
        contenu = ficIni.ReadInteger("config", "contenu", 0)
        economie = nbHeures * cigParHeure / contenu * prix
        ' Each cigarette counts as 11 minutes of life. The past branch scales this by whole days
        ' stopped, the future branch by a single day.
        Dim minutesParCig As Integer = 11
        ' Whole days since the stop date, so the savings figures below grow once per full day,
        ' unlike the hour and minute counter.
        nbJours = DateDiff(DateInterval.Day, dateArret, Date.Now)

        ' A stop date in the past shows elapsed time and the totals saved so far. A date still
        ' ahead shows a countdown, by negating each DateDiff, and a per-day forecast.
        If dateArret < Date.Now Then
            L_decision.Text = "J'ai arrêté de fumer le"
            L_dateArret.Text = dateArret.ToShortDateString & " à " & dateArret.Hour.ToString & "H" & dateArret.Minute.ToString
            L_compteur.Text = "c'est à dire il y a " & DateDiff(DateInterval.Hour, dateArret, Date.Now).ToString & " heures et " & (DateDiff(DateInterval.Minute, dateArret, Date.Now) Mod 60).ToString & " minutes (" & DateDiff(DateInterval.Day, dateArret, Date.Now).ToString & " jours)."
            ' For example, with 3 days, 20 cigarettes a day, contenu 20 and prix 5, 3*20/20*5
            ' gives 15. The 3*20*11 = 660 minutes show as 11 heures 0 minutes and 0 jours, because
            ' Decimal.ToInt64 truncates 660/1440 = 0.46.
            L_eco.Text = "J'ai déjà économisé " & Math.Round(nbJours * cigParJour / contenu * prix, 2).ToString & devise & " et épargné " & Decimal.ToInt64(nbJours * cigParJour * minutesParCig / 60).ToString & " heures " & ((nbJours * cigParJour * minutesParCig) Mod 60).ToString & " minutes (" & Decimal.ToInt64(nbJours * cigParJour * minutesParCig / 1440).ToString & " jours) de ma vie !"
            NotifyIconEx1.Text = "J'ai arrêté de fumer depuis " & DateDiff(DateInterval.Hour, dateArret, Date.Now).ToString & " heures et " & (DateDiff(DateInterval.Minute, dateArret, Date.Now) Mod 60).ToString & " minutes (" & DateDiff(DateInterval.Day, dateArret, Date.Now).ToString & " jours)."
        Else
            L_decision.Text = "J'ai décidé d'arrêter de fumer le"
            L_dateArret.Text = dateArret.ToShortDateString & " à " & dateArret.Hour.ToString & "H" & dateArret.Minute.ToString
            L_compteur.Text = "c'est à dire dans " & (-DateDiff(DateInterval.Hour, dateArret, Date.Now)).ToString & " heures et " & ((-DateDiff(DateInterval.Minute, dateArret, Date.Now)) Mod 60).ToString & " minutes (" & (-DateDiff(DateInterval.Day, dateArret, Date.Now)).ToString & " jours)."
            ' Same formulas for one day: 20 cigarettes a day give 220 minutes, which show as 3
            ' heures 40 minutes since the hour part is truncated from 3.67.
            L_eco.Text = "Je vais économiser environ " & Math.Round(cigParJour / contenu * prix, 2).ToString & devise & " et épargner " & Decimal.ToInt64(CDec(cigParJour * minutesParCig / 60)).ToString & " heures " & ((cigParJour * minutesParCig) Mod 60).ToString & " minutes de ma vie chaque jour !"
            NotifyIconEx1.Text = "Je vais arrêter de fumer dans " & (-DateDiff(DateInterval.Hour, dateArret, Date.Now)).ToString & " heures et " & ((-DateDiff(DateInterval.Minute, dateArret, Date.Now)) Mod 60).ToString & " minutes (" & (-DateDiff(DateInterval.Day, dateArret, Date.Now)).ToString & " jours)."
        End If
        ' The stage count is out of 12, the number of stages testObjEtapes checks. That method
        ' only ever adds to nb_et.
        L_nbEtapes.Text = ficIni.ReadInteger("objectifs", "nb_et", 0).ToString & "/12"
        L_nbEco.Text = ficIni.ReadInteger("objectifs", "nb_ec", 0).ToString & "/10"
        L_nbDuree.Text = ficIni.ReadInteger("objectifs", "nb_d", 0).ToString & "/17"
    End Sub
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each page is selected once in turn. The branch below makes the selection that stays
        ' shown.
        TC_main.SelectedTab = TP_intro
        TC_main.SelectedTab = TP_situation
        TC_main.SelectedTab = TP_objectifs
        TC_main.SelectedTab = TP_testFagerstrom
        TC_main.SelectedTab = TP_resFagerstrom
        TC_main.SelectedTab = TP_testHorn
        TC_main.SelectedTab = TP_resHorn
        TC_main.SelectedTab = TP_testDemaria
        TC_main.SelectedTab = TP_resDemaria
        TC_main.SelectedTab = TP_raisons
        TC_main.SelectedTab = TP_infos
        TC_main.SelectedTab = TP_liens

        ' The alert caption greets the stored first name, and the name part is empty when none is
        ' set.
        F_alerte.Text = "Bravo " & ficIni.ReadString("config", "prenom", "") & " !"

        ' premier is read as text and compared with 1 to mark a first run, which opens the
        ' language dialog modally. Otherwise the situation page is filled at once rather than at
        ' the next tick, and Main_Resize sends a window that starts minimized to the tray.
        If ficIni.ReadString("config", "premier", 1) = 1 Then
            F_langue.ShowDialog(Me)
            TC_main.SelectedTab = TP_intro
        Else
            TC_main.SelectedTab = TP_situation
            TP_situation_Enter(sender, e)
            Main_Resize(sender, e)
        End If
        ' Runs after the first-run dialog has closed, so a language chosen there is the one read
        ' from config.
        chargerLangue()
        LB_raisons.Items.Clear()
        If File.Exists(Application.StartupPath & "\List.dat") = True Then
            Dim sr As StreamReader = File.OpenText(Application.StartupPath & "\List.dat")
            Dim contents As String = sr.ReadToEnd()
            sr.Close()

            Dim str As String

            Dim i As Integer

            ' Splits on CR characters alone: a CR b yields the reasons a and b, the layout
            ' Main_Closing writes. With CR LF pairs, each LF would stay at the start of the next
            ' reason.
            For i = 0 To contents.Length - 1
                If contents.Substring(i, 1) <> Chr(13) Then

                    str = str & contents.Substring(i, 1)

                Else

                    LB_raisons.Items.Add(str)

                    str = ""

                End If

            Next

            ' The last reason has no trailing separator, so it is added after the loop. An empty
            ' file holds no reason at all.
            If contents.Length > 0 Then LB_raisons.Items.Add(str)
        End If

        ' Checking goals once at load raises the alerts for goals reached while the program was
        ' closed.
        testObjEtapes()
        testObjEconomies()
        testObjDureeVie()
    End Sub

    Private Sub TP_situation_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_situation.Enter
        Timer_Tick(sender, e)
    End Sub
    '***************************************************************************************************************************************
    '******* event a la fermeture de l'appli
    Private Sub Main_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Overwrites List.dat with the reasons joined by CR and no trailing separator, the form
        ' Main_Load splits. An empty list writes an empty file, which loads back as no reasons.
        Dim sw As StreamWriter = File.CreateText(Application.StartupPath & "\List.dat")
        Dim i As Integer
        Dim str As String

        For i = 0 To LB_raisons.Items.Count - 1
            If Not i = 0 Then
                str = str + Chr(13) + LB_raisons.Items(i)
            Else
                str = LB_raisons.Items(0)
            End If
        Next
        sw.Write(str)
        sw.Flush()
        sw.Close()

    End Sub

    Private Sub L_objectifs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_objectifs.Click
        TC_main.SelectedTab = TP_objectifs
    End Sub

    Private Sub L_aujourdhui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_aujourdhui.Click
        ' "premier" 0 means setup is done, so the situation tab is shown. Otherwise the intro tab
        ' is shown, as it is when the key is missing.
        If ficIni.ReadInteger("config", "premier", 1) = 0 Then
            TC_main.SelectedTab = TP_situation
        Else
            TC_main.SelectedTab = TP_intro
        End If
    End Sub

    Private Sub L_soutenir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_soutenir.Click
        Dim explorer As Object
        ' The WScript.Shell COM object is late bound, so Run is resolved at run time. It hands the
        ' address to the system's default handler for web links.
        explorer = CreateObject("WScript.Shell", "")


        explorer.Run("http://sevrage.example/telechargement.html")

        explorer = Nothing


    End Sub

    ''' <summary>
    ''' Entering a goal page re-runs its check, so its icons and colours match the current time
    ''' without waiting for the timer.
    ''' </summary>
    Private Sub TP_objEtapes_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_objEtapes.Enter
        testObjEtapes()
    End Sub

    Private Sub TP_objEconomies_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_objEconomies.Enter
        testObjEconomies()
    End Sub

    Private Sub TP_objDureeVie_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TP_objDureeVie.Enter
        testObjDureeVie()
    End Sub
    ''' <summary>
    ''' Checks twelve stages of time since the stop date, from 1 hour to 5 years. A reached stage
    ''' gets icon 1 and green text on every call, which rebuilds the display after a restart, but
    ''' its alert shows only while its et_ flag is 0. Example: stopped 3 days ago, stages 1 to 4 (1
    ''' h, 8 h, 1 day, 2 days) are reached and stage 5 (4 days) is not.
    ''' </summary>
    Public Function testObjEtapes()
        Dim dateArret As DateTime = Convert.ToDateTime(ficIni.ReadString("config", "dateArret", Date.Now))
        ' While setup is unfinished (premier not 0), no stage is checked and no alert appears.
        If ficIni.ReadInteger("config", "premier", 1) = 0 Then
            If Date.Now >= dateArret.AddHours(1) Then
                PB_etapes_1.ImageIndex = 1
                L_etape_1.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_1", 0) = 0 Then
                    F_alerte.message = "1 heure sans fumer !"
                    ' Several stages crossed while the program was closed show their alerts one
                    ' after another in stage order. Each alert is followed by its flag and a +1 to
                    ' nb_et, the count Timer_Tick shows out of 12.
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_1", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddHours(8) Then
                PB_etapes_2.ImageIndex = 1
                L_etape_2.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_2", 0) = 0 Then
                    F_alerte.message = "8 heures sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_2", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddDays(1) Then
                PB_etapes_3.ImageIndex = 1
                L_etape_3.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_3", 0) = 0 Then
                    F_alerte.message = "24 heures sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_3", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddDays(2) Then
                PB_etapes_4.ImageIndex = 1
                L_etape_4.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_4", 0) = 0 Then
                    F_alerte.message = "2 jours sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_4", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddDays(4) Then
                PB_etapes_5.ImageIndex = 1
                L_etape_5.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_5", 0) = 0 Then
                    F_alerte.message = "4 jours sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_5", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddDays(7) Then
                PB_etapes_6.ImageIndex = 1
                L_etape_6.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_6", 0) = 0 Then
                    F_alerte.message = "1 semaine sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_6", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddDays(14) Then
                PB_etapes_7.ImageIndex = 1
                L_etape_7.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_7", 0) = 0 Then
                    F_alerte.message = "2 semaines sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_7", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddDays(21) Then
                PB_etapes_8.ImageIndex = 1
                L_etape_8.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_8", 0) = 0 Then
                    F_alerte.message = "3 semaines sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_8", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            ' AddMonths keeps the day of the month where it can, so a stop on 31 January reaches
            ' one month on the last day of February.
            If Date.Now >= dateArret.AddMonths(1) Then
                PB_etapes_9.ImageIndex = 1
                L_etape_9.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_9", 0) = 0 Then
                    F_alerte.message = "1 mois sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_9", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddMonths(6) Then
                PB_etapes_10.ImageIndex = 1
                L_etape_10.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_10", 0) = 0 Then
                    F_alerte.message = "6 mois sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_10", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            If Date.Now >= dateArret.AddYears(1) Then
                PB_etapes_11.ImageIndex = 1
                L_etape_11.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_11", 0) = 0 Then
                    F_alerte.message = "1 an sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_11", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
            ' This is the last stage, so after five years the method changes nothing further.
            If Date.Now >= dateArret.AddYears(5) Then
                PB_etapes_12.ImageIndex = 1
                L_etape_12.ForeColor = Color.Green
                If ficIni.ReadInteger("objectifs", "et_12", 0) = 0 Then
                    F_alerte.message = "5 ans sans fumer !"
                    F_alerte.ShowDialog(Me)
                    ficIni.Write("objectifs", "et_12", 1)
                    ficIni.Write("objectifs", "nb_et", ficIni.ReadInteger("objectifs", "nb_et", 0) + 1)
                End If
            End If
        End If
    End Function

End Class
