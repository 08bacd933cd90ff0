''' <summary>
''' Alert window that shows the text in message and closes when B_fermer is clicked.
''' </summary>
Public Class F_alerte
    ''' <summary>
    ''' Set this before the form loads, because the Load handler copies it to L_msg only once.
    ''' </summary>
    Public message As String = ""
    Private Sub F_alerte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.L_msg.Text = message
    End Sub

    Private Sub B_fermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_fermer.Click
        Me.Close()
    End Sub
End Class
