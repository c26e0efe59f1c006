' Opens Form2, writes temporary pages and drives controls by invoking their protected On-methods
' through reflection; Charge clears the status label, runs an action and pumps messages until the
' label reads "Terminé". Parallel tests are off because the current directory is process-wide.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens Form2 as the program does and drives its controls as a user would.
Friend Module Essai

    Friend Function Ouvrir() As Form2
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Dim fenetre As New Form2
        fenetre.Show()
        Application.DoEvents()
        Return fenetre
    End Function

    Friend Function Page(ByVal titre As String, ByVal texte As String) As String
        Dim chemin As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".html")
        File.WriteAllText(chemin, "<html><head><title>" & titre & "</title></head><body><p>" & texte & "</p></body></html>")
        Return chemin
    End Function

    Friend Sub Lever(ByVal controle As Control, ByVal evenement As String, ByVal args As EventArgs)
        ' The lookup is on Control, so only On-methods declared there are found, but invoking one
        ' still runs any override.
        GetType(Control).GetMethod("On" & evenement, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controle, {args})
    End Sub

    Friend Sub Entree(ByVal boite As TextBox)
        Lever(boite, "KeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
    End Sub

    Friend Sub Attendre(ByVal condition As Func(Of Boolean))
        Dim limite As Date = Date.Now.AddSeconds(20)
        ' Pumping messages lets timer ticks fire; if 20 seconds pass first, the assertion fails.
        While Not condition() AndAlso Date.Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(condition())
    End Sub

    Friend Sub Charge(ByVal fenetre As Form2, ByVal action As Action)
        ' Cleared first so that an earlier "Terminé" cannot end the wait at once.
        fenetre.ToolStripStatusLabel1.Text = ""
        action()
        Attendre(Function() fenetre.ToolStripStatusLabel1.Text = "Terminé")
    End Sub

End Module
