''' <summary>
''' A Windows form with two buttons. button2 closes the form with an OK result. button1 stores the
''' full OS name and the current user name in shared fields of VARIABLES_SOFTWAREZATOR_VARIABLES,
''' then shows a licence message built from those fields. Before each step, a handler writes a
''' quoted step label into VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES, so any error box names
''' the step that failed. Each step sits in its own inner Try, inside an outer Try per handler. A
''' failure is shown in a message box and never propagates, so button1 carries on with its next
''' step.
''' </summary>
Public Class AeroForm1_f

    ''' <summary>
    ''' InitializeComponent creates the designer controls, and the Handles clauses below only take
    ''' effect once button1 and button2 are assigned there.
    ''' </summary>
    Public Sub new()
        MyBase.new()
        InitializeComponent()
    End Sub

    Public Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = Chr(34) & "button2_Click" & Chr(34) & System.Environment.NewLine & " situé à l'emplacement suivant : AeroForm1.button2_Click à la ligne 0"
        Try
            ' The label is set before the action, because both Catch blocks below put its current
            ' text into the error message.
            VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = Chr(34) & "Fermer une fenêtre" & Chr(34) & System.Environment.NewLine & " situé à l'emplacement suivant : AeroForm1.button2_Click à la ligne 0"
            '--------------
            '# Fermer une fenêtre
            '##struct##
            '##nom=NavigoExpress.AeroForm1.button2_Click##
            '##category=Langage##
            '--------------
            Try
                ' Setting DialogResult first lets a caller that used ShowDialog read OK. Close
                ' also ends a form opened with Show.
                Me.Dialogresult = System.Windows.Forms.DialogResult.OK
                Me.Close

            Catch Exception As System.Exception
                ' Inner catch: a failure of the close step is reported with the word "action" and
                ' the label of that step.
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " & VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES & System.Environment.NewLine & System.Environment.NewLine & Exception.Message, "NavigoExpress", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Catch Exception As System.Exception
            ' Outer catch: this reports a failure outside the inner blocks with the word
            ' "fonction".
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " & VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES & System.Environment.NewLine & System.Environment.NewLine & Exception.Message, "NavigoExpress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = Chr(34) & "button1_Click" & Chr(34) & System.Environment.NewLine & " situé à l'emplacement suivant : AeroForm1.button1_Click à la ligne 0"
        Try
            VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = Chr(34) & "Obtenir le nom complet de Windows" & Chr(34) & System.Environment.NewLine & " situé à l'emplacement suivant : AeroForm1.button1_Click à la ligne 0"
            '--- Obtenir le nom de système d'exploitation
            '##struct##
            '##nom=NavigoExpress.AeroForm1.button1_Click##
            '##category=Informations système##
            '---
            Try
                ' osvalor is shared state that the message step reads. If this call fails, osvalor
                ' keeps its earlier value and the message still appears.
                VARIABLES_SOFTWAREZATOR_VARIABLES.osvalor = My.Computer.Info.OSFullName

            Catch Exception As System.Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " & VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES & System.Environment.NewLine & System.Environment.NewLine & Exception.Message, "NavigoExpress", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' The label is reset so that a failure in the next step is not reported as the OS-name
            ' step.
            VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = Chr(34) & "Obtenir le nom d'utilisateur" & Chr(34) & System.Environment.NewLine & " situé à l'emplacement suivant : AeroForm1.button1_Click à la ligne 0"
            Try
                VARIABLES_SOFTWAREZATOR_VARIABLES.userpc = System.Environment.UserName

            Catch Exception As System.Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " & VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES & System.Environment.NewLine & System.Environment.NewLine & Exception.Message, "NavigoExpress", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES = Chr(34) & "Afficher un message" & Chr(34) & System.Environment.NewLine & " situé à l'emplacement suivant : AeroForm1.button1_Click à la ligne 0"
            '--- Afficher un message
            '##struct##
            '##nom=NavigoExpress.AeroForm1.button1_Click##
            '##category=Informations système##
            '---
            Try
                ' For example, with userpc "user1" and osvalor "Microsoft Windows 10 Pro", the
                ' text becomes "Licence gratuite accordée à user1 sur Microsoft Windows 10 Pro".
                MessageBox.Show("Licence gratuite accordée à " & VARIABLES_SOFTWAREZATOR_VARIABLES.userpc & " sur " & VARIABLES_SOFTWAREZATOR_VARIABLES.osvalor, "Navigo Express", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Catch Exception As System.Exception
                MessageBox.Show("Une erreur c'est produite au niveau de l'action " & VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES & System.Environment.NewLine & System.Environment.NewLine & Exception.Message, "NavigoExpress", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Catch Exception As System.Exception
            ' This only catches errors raised outside the three inner Try blocks, such as in the
            ' label assignments.
            MessageBox.Show("Une erreur c'est produite au niveau de la fonction " & VARIABLES_SOFTWAREZATOR_VARIABLES.VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES & System.Environment.NewLine & System.Environment.NewLine & Exception.Message, "NavigoExpress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
