''' <summary>
''' Checks that a tab opened with PictureBox7 gets its own address box, buttons and browser, found
''' by control name. Navigation, back, forward, refresh and search in that tab are expected to
''' change only that tab, while the first tab's browser stays on its page.
''' </summary>
Public Class OngletTests

    ''' <summary>
    ''' Controls are looked up by Name within the given page, so the new tab's "WebBrowser1" is
    ''' found apart from the form's own field. First throws when the name is absent, which fails the
    ''' test.
    ''' </summary>
    Private Function Controle(ByVal onglet As TabPage, ByVal nom As String) As Control
        Return onglet.Controls.Cast(Of Control)().First(Function(c) c.Name = nom)
    End Function

    <Fact>
    Public Sub NouvelOnglet_NavigueDansSonPropreNavigateur()
        Using fenetre As Form2 = Ouvrir()
            Dim premiere As String = Page("Premiere", "1")
            fenetre.TextBox1.Text = premiere
            Charge(fenetre, Sub() Entree(fenetre.TextBox1))

            Lever(fenetre.PictureBox7, "Click", EventArgs.Empty)
            Dim onglet As TabPage = fenetre.CustomTabControl1.SelectedTab
            Assert.Equal(2, fenetre.CustomTabControl1.TabCount)
            Assert.NotSame(fenetre.TabPage1, onglet)

            Dim adresse As TextBox = Controle(onglet, "aaa")
            ' The browser is declared as Object, so its Url is resolved late, at run time.
            Dim navigateur As Object = Controle(onglet, "WebBrowser1")
            adresse.Text = Page("Deuxieme", "2")
            Charge(fenetre, Sub() Entree(adresse))
            adresse.Text = Page("Troisieme", "3")
            Charge(fenetre, Sub() Lever(Controle(onglet, "PictureBox6"), "Click", EventArgs.Empty))
            Assert.Equal("Troisieme", onglet.Text)
            Assert.Equal(navigateur.Url.ToString(), adresse.Text)

            ' "abc" is expected to go back within this tab only: the tab returns to Deuxieme while
            ' the first browser still holds Premiere.
            Charge(fenetre, Sub() Lever(Controle(onglet, "abc"), "Click", EventArgs.Empty))
            Assert.Equal("Deuxieme", onglet.Text)
            Assert.Equal(New Uri(premiere), fenetre.WebBrowser1.Url)
            Assert.Equal("Premiere", fenetre.TabPage1.Text)

            ' "cde" is expected to go forward, "ddd" to refresh with an icon swap, and "bbb" to
            ' search, the same roles those buttons have on the first tab.
            Charge(fenetre, Sub() Lever(Controle(onglet, "cde"), "Click", EventArgs.Empty))
            Assert.Equal("Troisieme", onglet.Text)
            Dim actualiser As Control = Controle(onglet, "ddd")
            Dim icone As Image = CType(actualiser, PictureBox).Image
            Lever(actualiser, "Click", EventArgs.Empty)
            Assert.NotSame(icone, CType(actualiser, PictureBox).Image)
            Controle(onglet, "bbb").Text = "chiens"
            Charge(fenetre, Sub() Entree(Controle(onglet, "bbb")))
            Assert.Equal(New Uri("http://www.google.fr/search?q=chiens").ToString(), adresse.Text)
        End Using
    End Sub

End Class
