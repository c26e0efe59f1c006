''' <summary>
''' Checks the main window's navigation: the address bar and go button, the search box, back,
''' forward and refresh, a missing page, and the layout after resizing. Each test opens a fresh
''' window and types into a box. It then raises Enter or a click through Lever and waits with Charge
''' or Attendre until the status label reads "Terminé". Finally it compares the tab title, the
''' address box and the browser body with the temporary page that Page wrote.
''' </summary>
Public Class NavigationTests

    <Fact>
    Public Sub Demarrage_AfficheFenetrePrete()
        Using fenetre As Form2 = Ouvrir()
            Assert.Equal("FireVerge", fenetre.Text)
            Assert.Equal("Prêt", fenetre.ToolStripStatusLabel1.Text)
            Assert.Same(fenetre.TabPage1, fenetre.CustomTabControl1.SelectedTab)
            Assert.Equal(5, fenetre.MenuStrip1.Items.Count)
            Assert.NotNull(fenetre.NotifyIcon1.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub BarreAdresse_Entree_ChargeLaPage()
        Using fenetre As Form2 = Ouvrir()
            Dim chemin As String = Page("Accueil", "Bonjour")
            fenetre.TextBox1.Text = chemin
            Dim icone As Image = fenetre.PictureBox5.Image
            Entree(fenetre.TextBox1)
            ' This is read right after Enter, before any messages are pumped, so the browser's
            ' one-millisecond load timer cannot have fired yet.
            Assert.Equal("Chargement", fenetre.ToolStripStatusLabel1.Text)
            Attendre(Function() fenetre.ToolStripStatusLabel1.Text = "Terminé")
            Assert.Equal(New Uri(chemin).ToString(), fenetre.TextBox1.Text)
            Assert.Equal("Accueil", fenetre.TabPage1.Text)
            Assert.Equal("<p>Bonjour</p>", fenetre.WebBrowser1.Document.Body.InnerHtml)
            ' The images are compared by reference, so any new image object set during the load
            ' counts as a change.
            Assert.NotSame(icone, fenetre.PictureBox5.Image)
        End Using
    End Sub

    <Fact>
    Public Sub PageInexistante_AfficheErreurEtTermine()
        Using fenetre As Form2 = Ouvrir()
            ' A random name under the temp folder points to a file that does not exist. The file
            ' read fails, and the body is expected to hold an error text that names the file.
            Dim chemin As String = Path.Combine(Path.GetTempPath(), "absente-" & Path.GetRandomFileName())
            fenetre.TextBox1.Text = chemin
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))
            Assert.Equal(New Uri(chemin).ToString(), fenetre.TextBox1.Text)
            Assert.Contains(Path.GetFileName(chemin), fenetre.WebBrowser1.Document.Body.InnerHtml)
            fenetre.TextBox1.Text = ""
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))
            Assert.Equal("about:blank", fenetre.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BoutonAller_ChargeLaPage_EtSuitLaTailleDeLaFenetre()
        Using fenetre As Form2 = Ouvrir()
            Dim chemin As String = Page("Aller", "Go")
            fenetre.TextBox1.Text = chemin
            Charge(fenetre, Sub() Lever(fenetre.PictureBox6, "Click", EventArgs.Empty))
            Assert.Equal("Aller", fenetre.TabPage1.Text)
            fenetre.Width = 1300
            ' The button is expected to move right by exactly as much as the window grew past
            ' 1248. For example, a width of 1300 gives Left = 957 + 52 = 1009. Reading Size.Width
            ' keeps this true if the width gets clamped.
            Assert.Equal(957 + fenetre.Size.Width - 1248, fenetre.PictureBox6.Left)
        End Using
    End Sub

    <Fact>
    Public Sub Recherche_Entree_ChargeLaRecherche()
        Using fenetre As Form2 = Ouvrir()
            fenetre.TextBox2.Text = "chats noirs"
            Charge(fenetre, Sub() Entree(fenetre.TextBox2))
            ' Building the expected value through New Uri(...).ToString() gives the same canonical
            ' text that the address box is expected to show, whatever escaping the space gets.
            Assert.Equal(New Uri("http://www.google.fr/search?q=chats noirs").ToString(), fenetre.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PrecedentSuivant_ParcourentHistorique()
        Using fenetre As Form2 = Ouvrir()
            Dim premiere As String = Page("Premiere", "1")
            Dim seconde As String = Page("Seconde", "2")
            fenetre.TextBox1.Text = premiere
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))
            fenetre.TextBox1.Text = seconde
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))

            Dim image As Image = fenetre.PictureBox1.Image
            ' MouseDown, Click and MouseUp are raised in the order of a real click. The pressed
            ' image is checked between them, and only Click is expected to navigate.
            Lever(fenetre.PictureBox1, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.NotSame(image, fenetre.PictureBox1.Image)
            Charge(fenetre, Sub() Lever(fenetre.PictureBox1, "Click", EventArgs.Empty))
            Lever(fenetre.PictureBox1, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.Equal("Premiere", fenetre.TabPage1.Text)

            image = fenetre.PictureBox2.Image
            Lever(fenetre.PictureBox2, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            Assert.NotSame(image, fenetre.PictureBox2.Image)
            Charge(fenetre, Sub() Lever(fenetre.PictureBox2, "Click", EventArgs.Empty))
            Lever(fenetre.PictureBox2, "MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
            ' After going back, forward is expected to bring the second page back into the address
            ' box.
            Assert.Equal(New Uri(seconde).ToString(), fenetre.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Actualiser_RechargeLaPageModifiee()
        Using fenetre As Form2 = Ouvrir()
            Dim chemin As String = Page("Avant", "ancien")
            fenetre.TextBox1.Text = chemin
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))
            ' The file is rewritten without a title. The body regex still matches, so the body
            ' becomes "nouveau".
            File.WriteAllText(chemin, "<body>nouveau</body>")
            Dim icone As Image = fenetre.PictureBox5.Image
            ' No wait is needed here: the browser's Refresh loads the page at once and raises no
            ' navigation events.
            Lever(fenetre.PictureBox5, "Click", EventArgs.Empty)
            Assert.Equal("nouveau", fenetre.WebBrowser1.Document.Body.InnerHtml)
            Assert.NotSame(icone, fenetre.PictureBox5.Image)
        End Using
    End Sub

End Class
