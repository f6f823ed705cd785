Imports System.Runtime.InteropServices

''' <summary>
'''  VélerSoftware : General Connect Package
'''	Header : public shared function IsConnected () as Boolean
''' </summary>
''' <remarks></remarks>
Public Class VelerSoftware_GeneralPlugin_Connecter_Internet

    ''' <summary>
    ''' Récupération de la librairie depuis le kernel Wininet.dll pour déterminer l'état de la connexion Internet de l'utilisateur
    ''' </summary>
    ''' <param name="lpdwFlags">Retour sur la conexion</param>
    ''' <param name="dwReserved">Param de la fonction</param>
    ''' <returns>Booleen d'existence de la connexion (True ou False)</returns>
    ''' <remarks></remarks>
    <DllImport("wininet.dll", EntryPoint:="InternetGetConnectedState", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)>
    Private Shared Function InternetGetConnectedState(ByRef lpdwFlags As Integer, ByVal dwReserved As Integer) As Boolean
    End Function


    ''' <summary>
    ''' Vérification de la connexion depuis le state de la connexion retournée au kernel de Wininet.dll
    ''' </summary>
    ''' <returns>Booleen d'existence de la connexion (True ou False)</returns>
    ''' <remarks></remarks>
    Public Shared Function IsConnected() As Boolean
        Dim i As Integer
        ' The flags set in i (connection type) are never read; only the Boolean result
        ' decides. True reflects the local connection state reported by WinINet, not a reply
        ' from any server. The second argument must be 0.
        If InternetGetConnectedState(i, 0) Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
