' Click and hover handlers for the article link pictures and the support link. A click opens a web
' page through the Windows Script Host shell. Hovering swaps a picture's image. Each picture has a
' resting image at an even index and a hover image at the next odd index: TIS 0/1, HEU 2/3, JAR
' 4/5, DOC 6/7 and Soutenir 8/9.
Imports NETXP.Controls


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Evénements"

    '-----------------------------------------------------------'
    ' Partie Liens des articles
    '-----------------------------------------------------------'

    Private Sub PB_lienDOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienDOC.Click
        ' The untyped variable makes this a late-bound COM object. WScript.Shell's Run hands the
        ' URL to the shell, which opens it in the default browser.
        Dim objShell: objShell = CreateObject("WScript.Shell")
        objShell.Run("http://www.doctissimo.fr/html/dossiers/tabac_stop.htm")
        objShell = Nothing
    End Sub
    ''' <summary>
    ''' Opens the same support page as the LinkLabel handler at the end of this region, so if the
    ''' target changes, both must be edited.
    ''' </summary>
    Private Sub PB_lienSoutenir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienSoutenir.Click
        Dim objShell: objShell = CreateObject("WScript.Shell")
        objShell.Run("http://soutien-projet.example")
        objShell = Nothing
    End Sub

    ''' <summary>
    ''' Each MouseEnter sets the odd hover index and the matching MouseLeave restores the even one,
    ''' so reordering a picture's images means updating both handlers of its pair.
    ''' </summary>
    Private Sub PB_lienTIS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienTIS.MouseEnter
        PB_lienTIS.ImageIndex = 1
    End Sub
    Private Sub PB_lienTIS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienTIS.MouseLeave
        PB_lienTIS.ImageIndex = 0
    End Sub
    Private Sub PB_lienHEU_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienHEU.MouseEnter
        PB_lienHEU.ImageIndex = 3
    End Sub
    Private Sub PB_lienHEU_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienHEU.MouseLeave
        PB_lienHEU.ImageIndex = 2
    End Sub
    Private Sub PB_lienJAR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienJAR.MouseEnter
        PB_lienJAR.ImageIndex = 5
    End Sub
    Private Sub PB_lienJAR_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienJAR.MouseLeave
        PB_lienJAR.ImageIndex = 4
    End Sub
    Private Sub PB_lienDOC_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienDOC.MouseEnter
        PB_lienDOC.ImageIndex = 7
    End Sub
    Private Sub PB_lienDOC_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienDOC.MouseLeave
        PB_lienDOC.ImageIndex = 6
    End Sub
    Private Sub PB_lienSoutenir_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienSoutenir.MouseEnter
        PB_lienSoutenir.ImageIndex = 9
    End Sub
    Private Sub PB_lienSoutenir_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_lienSoutenir.MouseLeave
        PB_lienSoutenir.ImageIndex = 8
    End Sub

    ''' <summary>
    ''' This is the text-link entry point to the support page, the same target as clicking the
    ''' support picture.
    ''' </summary>
    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel.LinkClicked
        Dim objShell: objShell = CreateObject("WScript.Shell")
        objShell.Run("http://soutien-projet.example")
        objShell = Nothing
    End Sub

#End Region

End Class
