' Stand-in for the outside library VelerSoftware.WizardLib, which no registry serves: only the
' AeroForm that NavigoExpress's forms inherit, a Form whose controls go into its HostPanel.
Namespace VelerSoftware.WizardLib

    Public Class AeroForm
        Inherits System.Windows.Forms.Form

        Public HostPanel As New System.Windows.Forms.Panel

        Public Sub New()
            Controls.Add(HostPanel)
        End Sub
    End Class
End Namespace
