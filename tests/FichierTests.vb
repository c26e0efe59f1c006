Public Class FichierTests

    Private propose As String

    ' Answers the next file dialog as a user would: types the file name and accepts it, or cancels.
    Private Sub Repondre(ByVal fenetre As Form2, ByVal fichier As String)
        Dim minuterie As New Timer With {.Interval = 100}
        AddHandler minuterie.Tick,
            Sub()
                Dim dialogue As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot fenetre)
                If dialogue Is Nothing Then Return
                minuterie.Dispose()
                Dim nom As ComboBox = dialogue.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).OrderBy(Function(c) c.Top).First()
                propose = nom.Text
                If fichier Is Nothing Then
                    dialogue.CancelButton.PerformClick()
                Else
                    nom.Text = fichier
                    dialogue.AcceptButton.PerformClick()
                End If
            End Sub
        minuterie.Start()
    End Sub

    <Fact>
    Public Sub Ouvrir_ChargeLeFichierChoisi()
        Using fenetre As Form2 = Ouvrir()
            Repondre(fenetre, Nothing)
            fenetre.OuvrirToolStripMenuItem.PerformClick()
            Assert.Equal("Prêt", fenetre.ToolStripStatusLabel1.Text)

            Dim chemin As String = Page("Ouvert", "fichier")
            Repondre(fenetre, chemin)
            Charge(fenetre, Sub() fenetre.OuvrirToolStripMenuItem.PerformClick())
            Assert.Equal(New Uri(chemin).ToString(), fenetre.TextBox1.Text)
            Assert.Equal("Ouvert", fenetre.TabPage1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Enregistrer_SansFichier_ProposeLeSiteEtEcritLeCorps()
        Using fenetre As Form2 = Ouvrir()
            fenetre.TextBox1.Text = Page("Site", "Corps")
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))
            fenetre.TextBox1.Text = "http://www.example.com/page"

            Repondre(fenetre, Nothing)
            fenetre.EnregistrerToolStripMenuItem.PerformClick()
            Assert.Equal("example.htm", propose)
            Assert.False(File.Exists("example.htm"))

            Dim cible As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".htm")
            Repondre(fenetre, cible)
            fenetre.EnregistrerToolStripMenuItem.PerformClick()
            Assert.Equal("<p>Corps</p>", File.ReadAllText(cible))
        End Using
    End Sub

    <Fact>
    Public Sub Enregistrer_ApresOuvrir_ReecritLeFichier()
        Using fenetre As Form2 = Ouvrir()
            Dim chemin As String = Page("Ouvert", "garde")
            Dim contenu As String = File.ReadAllText(chemin)
            Repondre(fenetre, chemin)
            Charge(fenetre, Sub() fenetre.OuvrirToolStripMenuItem.PerformClick())
            File.SetLastWriteTime(chemin, New Date(2000, 1, 1))

            fenetre.EnregistrerToolStripMenuItem.PerformClick()
            Assert.True(File.GetLastWriteTime(chemin) > New Date(2000, 1, 1))
            Assert.Equal(contenu, File.ReadAllText(chemin))
        End Using
    End Sub

End Class
