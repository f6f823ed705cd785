' Recording browser engine for the tests: Mono's WebBrowser loads it, as the assembly mono-webkit,
' when MONO_BROWSER_ENGINE=webkit. It renders nothing; it keeps the URLs asked for as a history
' that Back and Forward move through, as a browser does. Visual Basic cannot declare IWebBrowser's CreateNewWindow
' event (its delegate returns a value), so the engine is a proxy that answers the calls made
' through IWebBrowser and INavigation.
Imports System.Reflection
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Activation
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Runtime.Remoting.Services

Namespace Mono.WebKit

    ''' <summary>
    ''' Putting this proxy attribute on a ContextBoundObject makes every New WebBrowser go through
    ''' EnregistreurAttribute.CreateInstance, so the caller receives a transparent proxy.
    ''' </summary>
    <Enregistreur>
    Public Class WebBrowser
        Inherits ContextBoundObject
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public Class EnregistreurAttribute
        Inherits ProxyAttribute

        Public Overrides Function CreateInstance(serverType As Type) As MarshalByRefObject
            ' Each instance gets its own Enregistreur, so two browsers never share a history.
            Return CType(New Enregistreur().GetTransparentProxy(), MarshalByRefObject)
        End Function
    End Class

    Public Class Enregistreur
        Inherits RealProxy
        Implements IRemotingTypeInfo

        Public ReadOnly Demandes As New List(Of String)
        ''' <summary>
        ''' Index of the current page in Demandes; it stays -1 until the first Go, and PageCourante
        ''' then reports Nothing.
        ''' </summary>
        Private Position As Integer = -1

        Public Sub New()
            MyBase.New(GetType(WebBrowser))
        End Sub

        Public ReadOnly Property PageCourante As String
            Get
                Return If(Position < 0, Nothing, Demandes(Position))
            End Get
        End Property

        Public Property TypeName As String Implements IRemotingTypeInfo.TypeName

        Public Function CanCastTo(fromType As Type, o As Object) As Boolean Implements IRemotingTypeInfo.CanCastTo
            ' Only these two interfaces pass a cast of the proxy; any other cast fails.
            Return fromType Is GetType(Global.Mono.WebBrowser.IWebBrowser) OrElse fromType Is GetType(Global.Mono.WebBrowser.DOM.INavigation)
        End Function

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            If TypeOf msg Is IConstructionCallMessage Then
                ' The constructor call is answered with the proxy itself, so New yields this
                ' proxy.
                Return EnterpriseServicesHelper.CreateConstructionReturnMessage(CType(msg, IConstructionCallMessage), CType(GetTransparentProxy(), MarshalByRefObject))
            End If
            Dim appel = CType(msg, IMethodCallMessage)
            Dim retour As Object = Nothing
            Select Case appel.MethodName
                Case "Go"
                    If TypeOf appel.GetArg(0) Is String Then
                        ' Entries after the current one are dropped before adding: with [A, B, C]
                        ' at Position 0, Go D leaves [A, D] at Position 1.
                        Demandes.RemoveRange(Position + 1, Demandes.Count - Position - 1)
                        Demandes.Add(CStr(appel.GetArg(0)))
                        Position += 1
                    End If
                Case "Back", "get_CanGoBack"
                    retour = Position > 0
                    ' Back and CanGoBack share the test; Back returns it too and moves only when
                    ' it is True, so at Position 0 it stays put.
                    If retour AndAlso appel.MethodName = "Back" Then Position -= 1
                Case "Forward", "get_CanGoForward"
                    retour = Position < Demandes.Count - 1
                    If retour AndAlso appel.MethodName = "Forward" Then Position += 1
                Case "get_Navigation"
                    ' Navigation returns the same proxy, so INavigation calls land in this Invoke
                    ' and share the history.
                    retour = GetTransparentProxy()
                Case "Load", "get_Initialized"
                    retour = True
                Case Else
                    Dim type = CType(appel.MethodBase, MethodInfo).ReturnType
                    ' Unhandled members give the default of a value type, e.g. False or 0, and
                    ' Nothing otherwise.
                    If type.IsValueType AndAlso type IsNot GetType(Void) Then retour = Activator.CreateInstance(type)
            End Select
            Return New ReturnMessage(retour, Nothing, 0, appel.LogicalCallContext, appel)
        End Function
    End Class
End Namespace
