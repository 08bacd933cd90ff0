Public Class TrayTests

    ''' <summary>
    ''' The test minimizes through WindowState, not through the window manager. Mono then still
    ''' reads Minimized while the double click shows the hidden form, raises Resize, and the
    ''' program's own handler hides it once more; minimized from the title bar's button, the window
    ''' comes back (seen under Xvfb with openbox and trayer). So only what RestoreWindow sets is
    ''' checked.
    ''' </summary>
    <Fact>
    Public Sub Reduire_CacheLaFenetreDerriereLIconeDuCompteur_EtLeDoubleClicLaRestaure()
        Preparer(Reglages(Date.Now.AddDays(1)))
        Session(Sub(f)
                    f.WindowState = FormWindowState.Minimized
                    Attendre(Function() Not f.Visible)
                    Assert.False(f.Visible)
                    Assert.True(f.NotifyIconEx1.Visible)
                    Assert.StartsWith("Je vais arrêter de fumer dans", f.NotifyIconEx1.Text)

                    Dim doubleClic = GetType(NETXP.Components.NotifyIconEx).GetField("DoubleClickEvent", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    DirectCast(doubleClic.GetValue(f.NotifyIconEx1), EventHandler).Invoke(f.NotifyIconEx1, EventArgs.Empty)
                    Attendre(Function() f.WindowState = FormWindowState.Normal)
                    Assert.Equal(FormWindowState.Normal, f.WindowState)
                    Assert.False(f.NotifyIconEx1.Visible)
                End Sub)
    End Sub

End Class
