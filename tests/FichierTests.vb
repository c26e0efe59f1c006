''' <summary>
''' Drives the Open and Save menu items through real file dialogs and checks which page is loaded or
''' written and which file name the dialog proposes. A timer started before each menu click finds
''' the dialog and either types a name and accepts it or cancels it. The name the dialog first
''' showed is kept in a shared field, so the assertions can read it after PerformClick returns.
''' </summary>
Public Class FichierTests

    ''' <summary>
    ''' Holds the text of the dialog's name box as the dialog first showed it, before Repondre
    ''' overwrites it. It is read once the menu click has returned.
    ''' </summary>
    Private propose As String

    ' Answers the next file dialog as a user would: types the file name and accepts it, or cancels.
    Private Function Repondre(ByVal fenetre As Form2, ByVal fichier As String) As Timer
        ' The answer must be scheduled before the click, because the dialog is modal and
        ' PerformClick only returns once it closes. The ticks then run inside the dialog's own
        ' message loop.
        Dim minuterie As New Timer With {.Interval = 100}
        AddHandler minuterie.Tick,
            Sub()
                ' The dialog is any open form other than the main window. Until one appears, each
                ' tick returns and the timer keeps polling every 100 ms.
                Dim dialogue As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot fenetre)
                If dialogue Is Nothing Then Return
                ' Disposing the timer stops it, so each dialog is answered only once.
                minuterie.Dispose()
                ' The name box is taken as the topmost control whose exact type is ComboBox, so
                ' derived combo types are skipped. First throws if there is none, and the test
                ' fails.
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
        Return minuterie
    End Function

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
            Dim cible As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".htm")
            Dim reponse As Timer = Repondre(fenetre, cible)
            fenetre.EnregistrerToolStripMenuItem.PerformClick()
            ' Before any page has loaded, saving is expected to write nothing, even though an
            ' accepting answer was ready. The unused timer is disposed so it cannot answer a later
            ' dialog.
            reponse.Dispose()
            Assert.False(File.Exists(cible))

            fenetre.TextBox1.Text = Page("Site", "Corps")
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))
            fenetre.TextBox1.Text = "http://www.example.com/page"

            Repondre(fenetre, Nothing)
            fenetre.EnregistrerToolStripMenuItem.PerformClick()
            Assert.Equal("example.htm", propose)
            ' The relative name resolves under the folder that Ouvrir made current, so this checks
            ' that cancelling wrote nothing.
            Assert.False(File.Exists("example.htm"))

            ' Saving is expected to follow the selected tab. It uses that tab's own address box
            ' "aaa" for the name "autre.htm" and writes that tab's body HTML.
            Lever(fenetre.PictureBox7, "Click", EventArgs.Empty)
            Dim adresse As Control = fenetre.CustomTabControl1.SelectedTab.Controls("aaa")
            adresse.Text = Page("Onglet", "Visible")
            Charge(fenetre, Sub() Entree(adresse))
            adresse.Text = "http://www.autre.org/"
            Repondre(fenetre, cible)
            fenetre.EnregistrerToolStripMenuItem.PerformClick()
            Assert.Equal("autre.htm", propose)
            Assert.Equal("<p>Visible</p>", File.ReadAllText(cible))
        End Using
    End Sub

    <Fact>
    Public Sub Enregistrer_ApresOuvrir_EcritLaPageCouranteDansLeFichier()
        Using fenetre As Form2 = Ouvrir()
            Dim chemin As String = Page("Ouvert", "ancien")
            Repondre(fenetre, chemin)
            Charge(fenetre, Sub() fenetre.OuvrirToolStripMenuItem.PerformClick())
            fenetre.TextBox1.Text = Page("Suivante", "nouveau")
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))

            ' No answer is scheduled here, so this save is expected to write straight to the
            ' opened file, using the body of the page now shown.
            fenetre.EnregistrerToolStripMenuItem.PerformClick()
            Assert.Equal("<p>nouveau</p>", File.ReadAllText(chemin))
        End Using
    End Sub

End Class
