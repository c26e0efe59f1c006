Imports System.IO
Public Class Form2

    ''' <summary>
    ''' Holds the path used by both Open and Save. Open sets it from the dialog, and Save writes
    ''' straight to it without asking whenever it is non-empty. Once a file has been opened or
    ''' saved, later saves overwrite that same path.
    ''' </summary>
    Dim nom As String
    Dim prec, suiv, actualiser, go As PictureBox
    ''' <summary>
    ''' Shows a file picker and loads the chosen file into the first tab's WebBrowser1, whichever
    ''' tab is selected.
    ''' </summary>
    Private Sub OuvrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuvrirToolStripMenuItem.Click
        Dim choix As New OpenFileDialog
        choix.InitialDirectory = "c:\"          'Adresse du dossier où va chercher le fichier au début
        choix.Title = "Choix du fichier à ouvrir" ' Titre de la boîte de dialogue
        choix.Filter = "Tous|*.*|Images|*.jpg;*.bmp;*.gif|Texte|*.txt" 'Filtres de fichiers
        choix.CheckFileExists = False   'Ne vérifie pas si le fichier existe ou pas dans Windows
        choix.Multiselect = True   'Permet de choisir plusieurs fichiers
        ' The dialog result is not checked. On cancel, FileName stays empty, so nothing is loaded
        ' and nom is reset to empty, which makes the next Save show its dialog again.
        choix.ShowDialog()   'Affiche la boîte de dialogue

        ' With Multiselect on, FileName still gives only the first selected file.
        nom = choix.FileName 'Affecte à la variable le nom du fichier
        If nom <> "" Then
            WebBrowser1.Navigate(nom)
        End If
    End Sub

    ''' <summary>
    ''' Saves the selected tab's page body. It looks for the browser and address box among the tab's
    ''' controls, so it works for both the designer tab and tabs built by PictureBox7_Click.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        Dim page As HtmlDocument = Nothing 'Page et adresse de l'onglet affiché
        ' Defaults to the first tab's address bar. In tabs built at run time this is replaced by
        ' the box named "aaa".
        Dim adresse As String = TextBox1.Text
        ' c is typed Object, so Document, Name and Text are resolved at run time. If a tab held
        ' several browsers, the last one found would win.
        For Each c As Object In CustomTabControl1.SelectedTab.Controls
            If TypeOf c Is WebBrowser Then page = c.Document
            If TypeOf c Is TextBox AndAlso c.Name = "aaa" Then adresse = c.Text
        Next
        ' Without a browser in the tab there is nothing to save, so no dialog is shown.
        If page Is Nothing Then Exit Sub
        If nom = "" Then
            Dim website As String = adresse
            Dim position As Integer = 1
            Dim dernierPoint As Integer = 1
            Dim debut As Integer = 1
            Dim positionWww As Integer = InStr(1, website, "www.")
            If positionWww = 0 Then positionWww = If(InStr(1, website, "//") > 0, InStr(1, website, "//") - 2, -3)
            website = Mid(website, positionWww + 4)
            ' Each pass searches from one character further on. position keeps returning the next
            ' dot until debut passes the last dot, then InStr gives 0. So dernierPoint ends on the
            ' last dot of the remaining text. For "exemple.com/page" that is 8. With no dot at all
            ' it stays 1.
            While position <> 0
                dernierPoint = position
                position = InStr(debut, website, ".")
                debut = debut + 1
            End While
            ' Keeps the text up to and including that last dot, so appending "htm" gives a name
            ' such as "exemple.htm".
            website = Mid(website, 1, dernierPoint)
            Dim enregistrer As New SaveFileDialog
            enregistrer.Filter = "Page complete (htm)|*.html*|Images|*.jpg;*.bmp;*.gif|Texte|*.txt"
            enregistrer.FileName = website & "htm"
            ' On cancel the name is blanked, so nothing is written and nom stays empty for the
            ' next attempt.
            If enregistrer.ShowDialog() <> DialogResult.OK Then enregistrer.FileName = ""
            nom = enregistrer.FileName 'Affecte à la variable le nom du fichier
            If nom <> "" Then
                ' Only the body's inner HTML is written, not the head or the html element.
                File.WriteAllText(nom, page.Body.InnerHtml)
            End If
        Else
            ' A path already in nom is overwritten with no confirmation. This includes a file that
            ' was opened rather than saved.
            File.WriteAllText(nom, page.Body.InnerHtml)
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole program at once, without raising the forms' closing events.
    ''' </summary>
    Private Sub FermerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FermerToolStripMenuItem.Click
        End
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        End
    End Sub

    ''' <summary>
    ''' The status bar cycles through "Prêt" here, "Chargement" on Navigating and "Terminé" on
    ''' DocumentCompleted.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = "Prêt"
    End Sub

    Private Sub FichierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FichierToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Shared by PictureBox1 and every per-tab back button named "abc". It ignores sender and steps
    ''' back in whichever browser sits in the selected tab.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        For Each c As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf c Is WebBrowser Then

                c.GoBack()

            End If

        Next

    End Sub

    ''' <summary>
    ''' Shared by PictureBox2 and every per-tab forward button named "cde". It acts on the selected
    ''' tab's browser, like the back button.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        For Each c As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf c Is WebBrowser Then

                c.GoForward()

            End If

        Next
    End Sub
    ''' <summary>
    ''' Wired to WebBrowser1 and to every browser created for a new tab. It always updates the
    ''' selected tab rather than the browser that raised the event.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted1(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        For Each c As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf c Is WebBrowser Then

                ' Each TextBox in the tab is checked against each browser. Tabs built at run time
                ' hold one browser and one "aaa" box, so the update runs once there.
                For Each d As Object In CustomTabControl1.SelectedTab.Controls

                    If TypeOf d Is TextBox Then
                        ' Controls in run-time tabs are recognised by the first three letters of
                        ' their Name, because they have no designer field to refer to.
                        Dim prefixe As String = Mid(d.name, 1, 3)
                        ' "aaa" marks a run-time tab. Its address box and tab caption take the
                        ' browser's URL and title, and its "ddd" button goes back from the stop
                        ' icon to the refresh icon.
                        If prefixe = "aaa" Then
                            d.Text = c.Url.ToString
                            CustomTabControl1.SelectedTab.Text = c.DocumentTitle
                            For Each f As Object In CustomTabControl1.SelectedTab.Controls
                                If TypeOf f Is PictureBox Then
                                    Dim prefixeImage As String = Mid(f.name, 1, 3)

                                    If prefixeImage = "ddd" Then
                                        ' The icons are loaded from an "icones" folder under the
                                        ' current directory. Image.FromFile throws if the file is
                                        ' missing.
                                        f.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/refresh.png")
                                    End If
                                End If
                            Next


                        ElseIf d.Name = "TextBox1" Then
                            TextBox1.Text = WebBrowser1.Url.ToString
                            CustomTabControl1.SelectedTab.Text = WebBrowser1.DocumentTitle
                            PictureBox5.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/refresh.png")
                        End If

                    End If

                Next
            End If

        Next

        ' The status is set to "Terminé" even when no matching tab was found.
        ToolStripStatusLabel1.Text = "Terminé"
    End Sub

    ''' <summary>
    ''' Same dispatch as DocumentCompleted, but it only refreshes the address and the tab caption,
    ''' leaving the refresh icon alone. Titles can change after the page has finished loading.
    ''' </summary>
    Private Sub WebBrowser1_DocumentTitleChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.DocumentTitleChanged
        For Each c As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf c Is WebBrowser Then

                For Each d As Object In CustomTabControl1.SelectedTab.Controls

                    If TypeOf d Is TextBox Then
                        Dim prefixe As String = Mid(d.name, 1, 3)
                        If prefixe = "aaa" Then
                            d.Text = c.Url.ToString
                            CustomTabControl1.SelectedTab.Text = c.DocumentTitle

                        ElseIf d.Name = "TextBox1" Then
                            TextBox1.Text = WebBrowser1.Url.ToString
                            CustomTabControl1.SelectedTab.Text = WebBrowser1.DocumentTitle

                        End If

                    End If

                Next
            End If

        Next
    End Sub
    ''' <summary>
    ''' Also raised by browsers in run-time tabs, since PictureBox7_Click wires them here.
    ''' </summary>
    Private Sub WebBrowser1_Navigating1(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ToolStripStatusLabel1.Text = "Chargement"

    End Sub
    ''' <summary>
    ''' Shared by TextBox1 and each tab's "aaa" box. Pressing Enter navigates the selected tab's
    ''' browser to the text of that tab's address box, read from the tab rather than from sender.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        For Each d As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf d Is TextBox Then
                For Each c As Object In CustomTabControl1.SelectedTab.Controls
                    If TypeOf c Is WebBrowser Then
                        Dim prefixe As String = Mid(d.name, 1, 3)

                        If prefixe = "aaa" Then
                            ' Enter arrives in KeyPress as character 13, which equals the value of
                            ' Keys.Enter.
                            If Asc(e.KeyChar) = Keys.Enter Then
                                c.Navigate(d.Text)
                            End If


                        ElseIf d.Name = "TextBox1" Then
                            If Asc(e.KeyChar) = Keys.Enter Then
                                WebBrowser1.Navigate(d.Text)
                            End If
                        End If
                    End If

                Next

            End If

        Next

    End Sub
    ''' <summary>
    ''' Shared by TextBox2 and each tab's "bbb" box. Enter runs a Google search, with the text
    ''' appended as typed to the query string.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

        For Each d As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf d Is TextBox Then
                For Each c As Object In CustomTabControl1.SelectedTab.Controls
                    If TypeOf c Is WebBrowser Then
                        Dim prefixe As String = Mid(d.name, 1, 3)
                        ' Only the three-letter prefix "bbb" or the exact name "TextBox2"
                        ' qualifies. Address boxes in the same tab are skipped.
                        If prefixe = "bbb" Then
                            If Asc(e.KeyChar) = Keys.Enter Then
                                c.Navigate("http://www.google.fr/search?q=" + d.Text)
                            End If


                        ElseIf d.Name = "TextBox2" Then
                            If Asc(e.KeyChar) = Keys.Enter Then
                                WebBrowser1.Navigate("http://www.google.fr/search?q=" + TextBox2.Text)
                            End If
                        End If
                    End If
                Next

            End If
        Next

    End Sub

    ''' <summary>
    ''' Gives the back button its pressed look. It changes the "abc" button of the selected tab, and
    ''' always PictureBox1 as well, since this handler serves both.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        For Each d As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf d Is PictureBox Then
                Dim prefixe As String = Mid(d.name, 1, 3)
                If prefixe = "abc" Then
                    d.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/prec_push.png")
                End If
            End If
        Next
        PictureBox1.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/prec_push.png")
    End Sub

    ''' <summary>
    ''' Restores the normal back icon on both the selected tab's "abc" button and PictureBox1.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        For Each d As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf d Is PictureBox Then
                Dim prefixe As String = Mid(d.name, 1, 3)
                If prefixe = "abc" Then
                    d.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/prec.png")
                End If
            End If
        Next
        PictureBox1.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/prec.png")
    End Sub

    ''' <summary>
    ''' Gives the forward button its pressed look, on the selected tab's "cde" button and on
    ''' PictureBox2.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        For Each d As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf d Is PictureBox Then
                Dim prefixe As String = Mid(d.name, 1, 3)
                If prefixe = "cde" Then
                    d.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/suiv_push.png")
                End If
            End If
        Next
        PictureBox2.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/suiv_push.png")
    End Sub

    ''' <summary>
    ''' Restores the normal forward icon on both the selected tab's "cde" button and PictureBox2.
    ''' </summary>
    Private Sub PictureBox2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        For Each d As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf d Is PictureBox Then
                Dim prefixe As String = Mid(d.name, 1, 3)
                If prefixe = "cde" Then
                    d.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/suiv.png")
                End If
            End If
        Next
        PictureBox2.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/suiv.png")
    End Sub

    ''' <summary>
    ''' Switches the "ddd" button to the stop icon and refreshes. DocumentCompleted later restores
    ''' the refresh icon.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        For Each d As Object In CustomTabControl1.SelectedTab.Controls

            If TypeOf d Is PictureBox Then
                Dim prefixe As String = Mid(d.name, 1, 3)
                If prefixe = "ddd" Then
                    d.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/arreter.png")
                End If
                ' This loop runs for every PictureBox in the tab, not only "ddd". A run-time tab
                ' holds eight of them, so its browser's Refresh is called eight times.
                For Each c As Object In CustomTabControl1.SelectedTab.Controls
                    If TypeOf c Is WebBrowser Then

                        c.Refresh()

                    End If
                Next
            End If
        Next
        ' WebBrowser1 and PictureBox5 are always refreshed and switched as well, even when another
        ' tab is selected.
        WebBrowser1.Refresh()
        PictureBox5.Image = Image.FromFile(My.Computer.FileSystem.CurrentDirectory & "/icones/arreter.png")
    End Sub

    ''' <summary>
    ''' Go button. It navigates the selected tab's browser to the text of its address box, the same
    ''' as pressing Enter in that box.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        For Each d As Object In CustomTabControl1.SelectedTab.Controls
            If TypeOf d Is TextBox Then
                For Each c As Object In CustomTabControl1.SelectedTab.Controls
                    If TypeOf c Is WebBrowser Then
                        Dim prefixe As String = Mid(d.name, 1, 3)

                        If prefixe = "aaa" Then

                            c.Navigate(d.Text)


                        ElseIf d.Name = "TextBox1" Then

                            WebBrowser1.Navigate(d.Text)

                        End If
                    End If

                Next

            End If

        Next
    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Keeps PictureBox6 at a fixed distance from the right edge. At width 1248 it sits at x 957;
    ''' at width 1400 it moves to 957 + 152 = 1109. The per-tab copies are not moved by this
    ''' handler.
    ''' </summary>
    Private Sub Form2_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        PictureBox6.Location = New Point(957 + (Me.Size.Width - 1248), 11)
    End Sub

    ''' <summary>
    ''' Builds a new tab that copies the designer tab's layout. The shared handlers are wired to its
    ''' controls and find them by type and by the three-letter names "abc", "cde", "aaa", "bbb" and
    ''' "ddd", so these names must not change.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim TAB As New TabPage
        Dim WEB As New WebBrowser
        Dim tex, tex2 As New TextBox
        Dim myimage1, myimage2, myimage3, myimage4, myimage5, myimage6 As New PictureBox
        TAB.Text = "Nouvel onglet"
        ' One cloned background image is shared by the tab and several of its buttons, so they all
        ' show the same Image object.
        Dim ImageClone As Image = TabPage1.BackgroundImage.Clone()
        TAB.BackgroundImage = ImageClone
        TAB.Padding = New System.Windows.Forms.Padding(3)
        TAB.Size = New System.Drawing.Size(1224, 507)
        TAB.TabIndex = 0

        myimage1.BackColor = Color.Transparent
        ' This assigns PictureBox1's current Image object itself, not a clone as the other buttons
        ' below use.
        myimage1.Image = PictureBox1.Image
        myimage1.Location = New System.Drawing.Point(2, 11)
        myimage1.Name = "abc"
        myimage1.Size = New System.Drawing.Size(32, 32)
        myimage1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        myimage1.TabIndex = 12
        myimage1.TabStop = False
        TAB.Controls.Add(myimage1)
        ' The handlers ignore sender and act on the selected tab. Because a tab's buttons can only
        ' be clicked while that tab is shown, they act on their own tab.
        AddHandler myimage1.MouseDown, AddressOf PictureBox1_MouseDown
        AddHandler myimage1.MouseUp, AddressOf PictureBox1_MouseUp
        AddHandler myimage1.Click, AddressOf PictureBox1_Click

        myimage2.BackColor = Color.Transparent
        myimage2.Image = PictureBox2.Image
        myimage2.Location = New System.Drawing.Point(40, 11)
        myimage2.Name = "cde"
        myimage2.Size = New System.Drawing.Size(32, 32)
        myimage2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        myimage2.TabIndex = 13
        myimage2.TabStop = False
        TAB.Controls.Add(myimage2)
        AddHandler myimage2.MouseDown, AddressOf PictureBox2_MouseDown
        AddHandler myimage2.MouseUp, AddressOf PictureBox2_MouseUp
        AddHandler myimage2.Click, AddressOf PictureBox2_Click


        WEB.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom _
          Or System.Windows.Forms.AnchorStyles.Left _
          Or System.Windows.Forms.AnchorStyles.Right
        WEB.Location = New System.Drawing.Point(2, 51)
        WEB.MinimumSize = New System.Drawing.Size(20, 20)
        ' It reuses the designer browser's name, but the handlers recognise browsers by type,
        ' never by name.
        WEB.Name = "WebBrowser1"
        WEB.Size = New System.Drawing.Size(1222, 457)
        WEB.TabIndex = 1
        TAB.Controls.Add(WEB)
        AddHandler WEB.DocumentTitleChanged, AddressOf WebBrowser1_DocumentTitleChanged1
        AddHandler WEB.DocumentCompleted, AddressOf WebBrowser1_DocumentCompleted1
        AddHandler WEB.Navigating, AddressOf WebBrowser1_Navigating1


        tex.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left _
            Or System.Windows.Forms.AnchorStyles.Right
        tex.BorderStyle = System.Windows.Forms.BorderStyle.None
        tex.Location = New System.Drawing.Point(236, 18)
        ' The address box is multiline, and TextBox1_KeyPress reacts to Enter in it.
        tex.Multiline = True
        tex.Name = "aaa"
        tex.Size = New System.Drawing.Size(690, 19)
        tex.TabIndex = 16
        TAB.Controls.Add(tex)
        AddHandler tex.KeyPress, AddressOf TextBox1_KeyPress

        myimage3.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left _
           Or System.Windows.Forms.AnchorStyles.Right
        myimage3.Image = PictureBox4.Image.Clone()
        myimage3.Location = New System.Drawing.Point(214, 11)
        ' Controls that no handler looks up keep their designer names. Those names are never
        ' compared as picture box names.
        myimage3.Name = "PictureBox4"
        myimage3.Size = New System.Drawing.Size(737, 33)
        myimage3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        myimage3.TabIndex = 15
        myimage3.TabStop = False
        TAB.Controls.Add(myimage3)

        tex2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        tex2.BorderStyle = System.Windows.Forms.BorderStyle.None
        tex2.Location = New System.Drawing.Point(1028, 19)
        tex2.Name = "bbb"
        tex2.Size = New System.Drawing.Size(181, 13)
        tex2.TabIndex = 14
        TAB.Controls.Add(tex2)
        AddHandler tex2.KeyPress, AddressOf TextBox2_KeyPress


        myimage4.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        myimage4.Image = PictureBox3.Image.Clone()
        myimage4.Location = New System.Drawing.Point(1004, 11)
        myimage4.Name = "PictureBox3"
        myimage4.Size = New System.Drawing.Size(217, 27)
        myimage4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        myimage4.TabIndex = 11
        myimage4.TabStop = False
        TAB.Controls.Add(myimage4)


        myimage5.Image = PictureBox5.Image.Clone()
        myimage5.BackgroundImage = ImageClone
        myimage5.Location = New System.Drawing.Point(78, 11)
        ' Named "ddd" so that the refresh and DocumentCompleted handlers can swap its icon.
        myimage5.Name = "ddd"
        myimage5.Size = New System.Drawing.Size(32, 32)
        myimage5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        myimage5.TabIndex = 17
        myimage5.TabStop = False
        TAB.Controls.Add(myimage5)
        AddHandler myimage5.Click, AddressOf PictureBox5_Click


        myimage6.Image = PictureBox7.Image.Clone()
        myimage6.BackgroundImage = ImageClone
        myimage6.Location = New System.Drawing.Point(116, 11)
        myimage6.Name = "PictureBox7"
        myimage6.Size = New System.Drawing.Size(32, 32)
        myimage6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        myimage6.TabIndex = 19
        myimage6.TabStop = False
        TAB.Controls.Add(myimage6)
        ' Each tab has its own new-tab button that calls this same method, so new tabs can be
        ' opened from any tab.
        AddHandler myimage6.Click, AddressOf PictureBox7_Click

        Dim myimage7 As New PictureBox
        myimage7.Image = PictureBox9.Image.Clone()
        myimage7.BackgroundImage = ImageClone
        myimage7.Location = New System.Drawing.Point(154, 11)
        myimage7.Name = "PictureBox9"
        myimage7.Size = New System.Drawing.Size(32, 32)
        myimage7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        myimage7.TabIndex = 20
        myimage7.TabStop = False
        TAB.Controls.Add(myimage7)
        AddHandler myimage7.Click, AddressOf PictureBox9_Click


        Dim myimage8 As New PictureBox
        myimage8.Image = PictureBox6.Image.Clone()
        myimage8.BackgroundImage = ImageClone
        ' Placed at the x value the designer button has at the default width. Form2_SizeChanged
        ' only moves PictureBox6, not this copy.
        myimage8.Location = New System.Drawing.Point(957, 11)
        myimage8.Name = "PictureBox6"
        myimage8.Size = New System.Drawing.Size(32, 32)
        myimage8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        myimage8.TabIndex = 18
        myimage8.TabStop = False
        TAB.Controls.Add(myimage8)
        AddHandler myimage8.Click, AddressOf PictureBox6_Click
        CustomTabControl1.ShowTab(TAB)

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

    End Sub
End Class
