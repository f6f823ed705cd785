' Runs a small web browser window. Main checks the registry for .NET Framework 3.5, collects the
' command-line arguments into a shared array and starts the message loop on this form. On load,
' the form shows a splash window, checks for an internet connection, opens one of two local pages
' from the program folder and then closes the splash. The buttons and menu items drive the
' embedded WebBrowser or open other windows and processes. Every handler first writes a label for
' the step it is about to run into a shared field, and each Catch shows that label with the
' exception message, so the user can see which step failed.
Imports System.Environment, System.Reflection, Microsoft.VisualBasic.Devices, Microsoft.Win32
Imports SoftwareZator

Imports System.Windows
Public Class WeBrowse_f

    ''' <summary>
    ''' WinForms and the ActiveX-based WebBrowser control need a single-threaded apartment, so Main
    ''' must keep this attribute.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        ' GetValue returns Nothing when the v3.5 key or its Version value is missing, and only
        ' that case stops the program.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\NET Framework Setup\NDP\v3.5", "Version", Nothing) Is Nothing Then
            MessageBox.Show("The .Net Framework 3.5 was not found. NavigoExpress can't start without it. Please install the .Net Framework 3.5 and try again.", "Navigo Express", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Opens the download page with the shell's default handler, and End then ends the
            ' process at once, before any form is created.
            Process.Start("http://www.microsoft.com/downloads/details.aspx?FamilyId=333325FD-AE52-4E35-B531-508D977D32A6&displaylang=fr")
            End
        End If
        ' With the invariant culture, resource lookups ignore the user's UI language and always
        ' use the neutral resources.
        My.Resources.Resources.Culture = System.Globalization.CultureInfo.InvariantCulture
        ' This must run before the first window of the run is created, which is why it comes
        ' before the information box below; after that point, the call throws.
        Application.SetCompatibleTextRenderingDefault(False)
        ' Shown modally at every start, so argument collection and the main form wait until the
        ' user clicks OK.
        MessageBox.Show("Ce logiciel a été développé avec la version d'évaluation de SoftwareZator 2011 Edition Professionnel. Merci de l'activer pour ne plus afficher ce message.", "Navigo Express", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        ' The array's first element is normally the program path, for example {"C:\App\app.exe",
        ' "a", "b"}; the loop below drops any entry that is textually equal to ExecutablePath and
        ' keeps "a" and "b" in order.
        Dim cmd_args() As String = System.Environment.GetCommandLineArgs()
        For Each ARGUMENT_EXECUTION_SOFTWAREZATOR As String In cmd_args
            If ARGUMENT_EXECUTION_SOFTWAREZATOR <> System.Windows.Forms.Application.ExecutablePath Then
                ' Grows the shared array by one slot for each kept argument; starting from length
                ' 0, ReDim gives length 1, and the value is stored at index 0, which is the new
                ' last slot.
                ReDim Preserve ALL_ARGUMENTS_APPLICATIONS(ALL_ARGUMENTS_APPLICATIONS.Length)
                ALL_ARGUMENTS_APPLICATIONS(ALL_ARGUMENTS_APPLICATIONS.Length - 1) = ARGUMENT_EXECUTION_SOFTWAREZATOR
            End If
        Next
        ' Run blocks and pumps messages until this form closes, so Main returns only when the
        ' program ends.
        Application.Run(New WeBrowse_f())
    End Sub
    ''' <summary>
    ''' InitializeComponent creates webBrowser1, the text boxes, the buttons and the notify icon,
    ''' and the Handles clauses below depend on those controls already existing.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub
    Sub WeBrowse_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """WeBrowse_Load""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.WeBrowse_Load à la ligne " & 0
        Try
            ' Show is non-modal, so Load continues while the splash is visible; the splash stays
            ' open until the Close call at the end of this handler.
            Splashers = New Splashers_f
            Splashers.Show()

            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Savoir si l'on est connecté à internet""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.WeBrowse_Load à la ligne " & 0
                Try
                    ' If the check throws, the Catch only reports the error, and statutconnex
                    ' keeps whatever value it held before, so the branch below follows that older
                    ' value.
                    statutconnex = VelerSoftware_GeneralPlugin_Connecter_Internet.IsConnected()
                Catch ex As Exception
                    MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Créer une condition""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.WeBrowse_Load à la ligne " & 0
                Try
                    ' The offline page is chosen only when statutconnex compares equal to the text
                    ' "False"; any other value, including an empty one, falls to the Else branch
                    ' and the online start page.
                    If statutconnex = "False" Then
                    VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Changer l'URL d'un WebBrowser""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.WeBrowse_Load à la ligne " & 0
                    Try
                        ' Builds a path from the executable's folder, for example "C:\App" +
                        ' "\hc.htm" gives "C:\App\hc.htm".
                        webBrowser1.Navigate(Application.StartupPath + "\hc.htm")
                    Catch ex As Exception
                        MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                    VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Afficher l'InfoBulle d'un NotifyIcon""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.WeBrowse_Load à la ligne " & 0
                    Try
                        ' The argument is the balloon timeout in milliseconds; the balloon uses
                        ' whatever tip text and title notifyIcon1 already holds.
                        notifyIcon1.ShowBalloonTip(1000)
                    Catch ex As Exception
                        MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Else
                    VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Changer l'URL d'un WebBrowser""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.WeBrowse_Load à la ligne " & 0
                    Try
                        ' Online start page, loaded from the same program folder as the offline
                        ' page.
                        webBrowser1.Navigate(Application.StartupPath + "\tabs.htm")
                    Catch ex As Exception
                        MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                End If
                Catch ex As Exception
                    MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            ' Navigate only starts loading, so the splash can close before the start page has
            ' finished rendering.
            Splashers.Close()
        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Navigates to the address typed in textBox1. Each step has its own Try, so a failure in one
    ''' step is reported and the next step still runs.
    ''' </summary>
    Sub button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button3.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """button3_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button3_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Obtenir une propriété d'un contrôle""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button3_Click à la ligne " & 0
            Try
                ' urlchoisi is a shared field that keeps its last value; if reading the text
                ' fails, the navigation below uses the previously stored address.
                urlchoisi = textBox1.Text
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Changer l'URL d'un WebBrowser""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button3_Click à la ligne " & 0
            Try
                ' The text is passed as typed, with no scheme or format check; a navigation error
                ' lands in the Catch below as a message box.
                webBrowser1.Navigate(CStr(urlchoisi))
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs a web search for the text in textBox2 inside the embedded browser.
    ''' </summary>
    Sub button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button4.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """button4_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button4_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Obtenir une propriété d'un contrôle""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button4_Click à la ligne " & 0
            Try
                ' searchterm is shared and persists between clicks, like urlchoisi above.
                searchterm = textBox2.Text
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Changer l'URL d'un WebBrowser""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button4_Click à la ligne " & 0
            Try
                ' EscapeDataString percent-encodes the whole term, so "chat noir & co" becomes
                ' "chat%20noir%20%26%20co". This keeps spaces and the ampersand from splitting the
                ' query string into extra parameters.
                webBrowser1.Navigate("http://www.google.fr/search?aq=f&sourceid=chrome&ie=UTF-8&q=" & Uri.EscapeDataString(searchterm))
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Starts another copy of the program from the startup folder, rather than opening a new window
    ''' inside this process.
    ''' </summary>
    Sub button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button10.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """button10_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button10_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Lancer un processus""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button10_Click à la ligne " & 0
            Try
                ' Path.Combine inserts the separator, so "C:\App" gives
                ' "C:\App\NavigoExpress.exe". If no file of that name is in the folder, Start
                ' throws, and the inner Catch reports it.
                System.Diagnostics.Process.Start(System.IO.Path.Combine(Application.StartupPath, "NavigoExpress.exe"))
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads a fixed upgrade download address into the embedded browser instead of an external one.
    ''' </summary>
    Sub button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button9.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """button9_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button9_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Changer l'URL d'un WebBrowser""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button9_Click à la ligne " & 0
            Try
                webBrowser1.Navigate("http://navigo.example/redir-download-navigo-luxe-from-navigo-upgrade")
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The exit menu item first tells the user the program is closing, then ends it.
    ''' </summary>
    Sub fermerNavigoExpressToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles fermerNavigoExpressToolStripMenuItem.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """fermerNavigoExpressToolStripMenuItem_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.fermerNavigoExpressToolStripMenuItem_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Afficher un message""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.fermerNavigoExpressToolStripMenuItem_Click à la ligne " & 0
            Try
                ' MessageBox.Show is modal, so Application.Exit below runs only after the user
                ' clicks OK.
                MessageBox.Show("Vous avez demandé à Navigo Express de se fermer. Cliquez sur OK pour" & Environment.NewLine & "continuer.", "Navigo Express", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Arrêter l'application""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.fermerNavigoExpressToolStripMenuItem_Click à la ligne " & 0
            Try
                ' Exit closes every open form, including any splash or about window, and ends the
                ' Run loop started in Main, which lets Main return.
                Application.Exit()
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the about window without blocking the main form.
    ''' </summary>
    Sub aProposDeNavigoExpressToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles aProposDeNavigoExpressToolStripMenuItem.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """aProposDeNavigoExpressToolStripMenuItem_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.aProposDeNavigoExpressToolStripMenuItem_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Ouvrir une fenêtre""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.aProposDeNavigoExpressToolStripMenuItem_Click à la ligne " & 0
            Try
                ' A new window is created on each click and replaces the reference in AeroForm1,
                ' so repeated clicks leave several about windows open.
                AeroForm1 = New AeroForm1_f
                AeroForm1.Show()

            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button1.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """button1_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button1_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Précédent dans un WebBrowser""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button1_Click à la ligne " & 0
            Try
                ' GoBack returns False and does nothing when there is no earlier page in the
                ' history; that result is ignored, so the click then has no visible effect.
                webBrowser1.GoBack()
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button2.Click
        VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """button2_Click""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button2_Click à la ligne " & 0
        Try
            VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = """Suivant dans un WebBrowser""" + Environment.NewLine + " situé à l'emplacement suivant : " + "WeBrowse.button2_Click à la ligne " & 0
            Try
                ' GoForward behaves the same way at the end of the history, returning False
                ' without throwing.
                webBrowser1.GoForward()
            Catch ex As Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Catch ex As Exception
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " + VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES + Environment.NewLine + Environment.NewLine + ex.Message, "NavigoExpress", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
