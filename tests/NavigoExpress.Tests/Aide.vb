Imports System.Reflection

''' <summary>
''' What the tests need around the program: the message boxes it opens, and the URLs that reach
''' its browser.
''' </summary>
Module Aide

    ''' <summary>
    ''' Runs the action; each message box it opens is read, then closed with OK. Returns their texts.
    ''' </summary>
    Function BoitesPendant(action As Action) As List(Of String)
        Dim textes As New List(Of String)
        Using minuteur As New Timer With {.Interval = 100}
            AddHandler minuteur.Tick, Sub()
                                          For Each boite In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                              textes.Add(CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite)))
                                              boite.DialogResult = DialogResult.OK
                                          Next
                                      End Sub
            minuteur.Start()
            action()
        End Using
        Return textes
    End Function

    ''' <summary>
    ''' The recording engine behind a WebBrowser of the program.
    ''' </summary>
    Function Moteur(navigateur As WebBrowser) As Mono.WebKit.Enregistreur
        Dim hote = GetType(WebBrowserBase).GetProperty("WebHost", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(navigateur)
        Return CType(Runtime.Remoting.RemotingServices.GetRealProxy(hote), Mono.WebKit.Enregistreur)
    End Function

    ''' <summary>
    ''' The main window, created as Main creates it and shown, which runs its Load.
    ''' </summary>
    Function Fenetre(Optional ByRef boitesAuChargement As List(Of String) = Nothing) As WeBrowse_f
        Dim f As New WeBrowse_f()
        boitesAuChargement = BoitesPendant(Sub() f.Show())
        Return f
    End Function
End Module
