''' <summary>
''' Saves a language and currency choice to stopClope.ini beside the executable, under the config
''' section, then closes the form. Load preselects index 0 in both lists, so pressing OK unchanged
''' writes fr-FR and the euro sign; only language index 0 is written.
''' </summary>
Public Class F_langue

    Private ficIni As New INIReader(Application.StartupPath & "\stopClope.ini")

    Private Sub B_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK.Click
        If CB_langues.SelectedIndex = 0 Then
            ficIni.Write("config", "langue", "fr-FR")
        End If
        If CB_devise.SelectedIndex = 0 Then
            ficIni.Write("config", "devise", "€")
        ElseIf CB_devise.SelectedIndex = 1 Then
            ficIni.Write("config", "devise", "CHF")
        ElseIf CB_devise.SelectedIndex = 2 Then
            ficIni.Write("config", "devise", "CAD")
        End If
        Me.Close()
    End Sub

    Private Sub F_langue_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CB_langues.SelectedIndex = 0
        CB_devise.SelectedIndex = 0
    End Sub
End Class
