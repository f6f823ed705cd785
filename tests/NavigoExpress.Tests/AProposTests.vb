Imports Microsoft.VisualBasic.Devices

''' <summary>
''' The About dialog that the tray menu opens.
''' </summary>
Public Class AProposTests

    <Fact>
    Sub Licence_NommeLUtilisateurEtLeSysteme()
        Using a As New AeroForm1_f()
            a.Show()
            ' BoitesPendant reads and closes the message box the click opens, so PerformClick can
            ' return.
            Dim boites = BoitesPendant(Sub() a.button1.PerformClick())
            Assert.Equal({"Licence gratuite accordée à " & Environment.UserName & " sur " & New ComputerInfo().OSFullName}, boites)
        End Using
    End Sub

    <Fact>
    Sub Retour_FermeLeDialogueAvecOK()
        Dim a As New AeroForm1_f()
        a.Show()
        a.button2.PerformClick()
        Assert.Equal(DialogResult.OK, a.DialogResult)
        ' A form opened with Show is disposed on Close, so IsDisposed shows the dialog was closed
        ' and not only given a result.
        Assert.True(a.IsDisposed)
    End Sub
End Class
