''' <summary>
''' The main window: its start, its buttons and its tray menu.
''' </summary>
Public Class WeBrowseTests

    <Fact>
    Sub Demarrage_Connecte_DemandeTabs()
        Dim boites As List(Of String) = Nothing
        ' Fenetre runs Load; here it must open no message box and first navigate to tabs.htm next
        ' to the executable.
        Using f = Fenetre(boites)
            Assert.Empty(boites)
            Assert.Equal(Application.StartupPath + "\tabs.htm", Moteur(f.webBrowser1).PageCourante)
        End Using
    End Sub

    ''' <summary>
    ''' The trait sets this test apart from the one above: same steps, but Load is expected to go to
    ''' hc.htm.
    ''' </summary>
    <Fact, Trait("Execution", "horsligne")>
    Sub Demarrage_HorsConnexion_DemandeHc()
        Dim boites As List(Of String) = Nothing
        ' Mono's NotifyIcon ignores its container, so the form never disposes it; left to the
        ' finalizer with its balloon open, it makes Mono crash at exit.
        Using f = Fenetre(boites), icone = f.notifyIcon1
            Assert.Empty(boites)
            Assert.Equal(Application.StartupPath + "\hc.htm", Moteur(f.webBrowser1).PageCourante)
        End Using
    End Sub

    <Fact, Trait("Execution", "sanswininet")>
    Sub Demarrage_VerificationImpossible_LaBoiteNommeLEtape()
        Dim boites As List(Of String) = Nothing
        Using f = Fenetre(boites)
            Assert.Single(boites)
            ' Exactly one box, whose text starts with the name of the connection-check step; the
            ' rest of its text is not checked.
            Assert.StartsWith("Une erreur c'est produite au niveau de l'action ""Savoir si l'on est connecté à internet""", boites(0))
        End Using
    End Sub

    <Fact>
    Sub Aller_OuvreLAdresseTapee()
        Using f = Fenetre()
            f.textBox1.Text = "http://exemple.test/page.htm"
            f.button3.PerformClick()
            Assert.Equal("http://exemple.test/page.htm", Moteur(f.webBrowser1).PageCourante)
        End Using
    End Sub

    <Fact>
    Sub Rechercher_EnvoieLeMotAGoogle()
        Using f = Fenetre()
            f.textBox2.Text = "navigo"
            f.button4.PerformClick()
            Assert.Equal("http://www.google.fr/search?aq=f&sourceid=chrome&ie=UTF-8&q=navigo", Moteur(f.webBrowser1).PageCourante)
            f.textBox2.Text = "pâtes & riz #1+2"
            f.button4.PerformClick()
            ' The term is escaped as UTF-8 percent codes: â becomes %C3%A2, space %20, & %26, #
            ' %23 and + %2B, so none of them splits the query.
            Assert.Equal("http://www.google.fr/search?aq=f&sourceid=chrome&ie=UTF-8&q=p%C3%A2tes%20%26%20riz%20%231%2B2", Moteur(f.webBrowser1).PageCourante)
        End Using
    End Sub

    <Fact>
    Sub PrecedentEtSuivant_ParcourentLHistorique()
        Using f = Fenetre()
            Dim enregistreur = Moteur(f.webBrowser1)
            For Each page In {"http://exemple.test/1", "http://exemple.test/2"}
                f.textBox1.Text = page
                f.button3.PerformClick()
            Next
            ' button1 goes back one page and button2 forward one, through the engine's history.
            f.button1.PerformClick()
            Assert.Equal("http://exemple.test/1", enregistreur.PageCourante)
            f.button2.PerformClick()
            Assert.Equal("http://exemple.test/2", enregistreur.PageCourante)
            Dim boites = BoitesPendant(Sub()
                                    ' Position is at most Count - 1, so Count clicks reach the
                                    ' first entry with at least one click to spare, and that extra
                                    ' click must open no box.
                                    For i = 1 To enregistreur.Demandes.Count
                                        f.button1.PerformClick()
                                    Next
                                End Sub)
            Assert.Empty(boites)
            Assert.Equal(enregistreur.Demandes(0), enregistreur.PageCourante)
        End Using
    End Sub

    <Fact>
    Sub Telecharger_OuvreLaPageDeTelechargement()
        Using f = Fenetre()
            ' Button.PerformClick does nothing unless the button can be selected, so its tab is
            ' shown first.
            f.tabControl1.SelectedTab = f.tabPage2
            f.button9.PerformClick()
            Assert.Equal("http://navigo.example/redir-download-navigo-luxe-from-navigo-upgrade", Moteur(f.webBrowser1).PageCourante)
        End Using
    End Sub

    <Fact>
    Sub NouvelleFenetre_LanceUnAutreNavigoExpress()
        Using f = Fenetre()
            f.tabControl1.SelectedTab = f.tabPage2
            Dim avant = Process.GetProcesses().Select(Function(p) p.Id).ToList()
            Assert.Empty(BoitesPendant(Sub() f.button10.PerformClick()))
            ' The new process is the only id absent from the earlier snapshot; Single fails if
            ' none or several appeared.
            Dim nouveau = Process.GetProcesses().Single(Function(p) Not avant.Contains(p.Id))
            ' Read from /proc, so this needs Linux; the process is killed before the assertion so
            ' a failure does not leave it running.
            Dim ligne = IO.File.ReadAllText("/proc/" & nouveau.Id & "/cmdline")
            nouveau.Kill()
            Assert.Contains(IO.Path.Combine(Application.StartupPath, "NavigoExpress.exe"), ligne)
        End Using
    End Sub

    <Fact>
    Sub APropos_OuvreUnNouveauDialogueAChaqueClic()
        Using f = Fenetre()
            f.aProposDeNavigoExpressToolStripMenuItem.PerformClick()
            ' premier keeps the first dialog; after the second click the module property must hold
            ' a different one, and both must be visible.
            Dim premier = AeroForm1
            f.aProposDeNavigoExpressToolStripMenuItem.PerformClick()
            Assert.True(premier.Visible)
            Assert.True(AeroForm1.Visible)
            Assert.NotSame(premier, AeroForm1)
            ' Both are closed so neither outlives the test.
            premier.Close()
            AeroForm1.Close()
        End Using
    End Sub

    ' Application.Exit ends the message loops that follow it, so this test runs alone.
    <Fact, Trait("Execution", "fermeture")>
    Sub Fermer_ConfirmePuisFermeLesFenetres()
        ' No Using: the test expects the menu item itself to close f and every other form, as the
        ' last two assertions check.
        Dim f = Fenetre()
        Dim boites = BoitesPendant(Sub() f.fermerNavigoExpressToolStripMenuItem.PerformClick())
        ' The single box is the confirmation; BoitesPendant answers it with OK, which lets the
        ' closing go on.
        Assert.Equal({"Vous avez demandé à Navigo Express de se fermer. Cliquez sur OK pour" & Environment.NewLine & "continuer."}, boites)
        Assert.False(f.Visible)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
