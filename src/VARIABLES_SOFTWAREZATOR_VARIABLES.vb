Imports System.IO

Public Module VARIABLES_SOFTWAREZATOR_VARIABLES

    Public VARIABLES_SOFTWAREZATOR_CURRENT_PLUGIN_VARIABLES As String
    ''' <summary>
    ''' Field initializers in this module run once, on first access to any member. Each image
    ''' field keeps the bitmap it was given then.
    ''' </summary>
    Public icon As Image = My.Resources.icon
    Public statutconnex As Object
    Public search As Image = My.Resources.search
    Public left_history As Image = My.Resources.left_history
    Public logo_miralor As Image = My.Resources.logo_miralor
    Public osvalor As Object
    Public right_history As Image = My.Resources.right_history
    Public searchterm As Object
    Public urlchoisi As Object
    Public userpc As Object


    '' Test creative de variables systemes : support des variables systemes d'environnement DANS le programme : 

    'ALL ARGUMENTS APPLICATIONS
    Public ALL_ARGUMENTS_APPLICATIONS() As Object = New Object() {} ' for all arguments applications 

    ''' <summary>
    ''' GetEnvironmentVariable returns Nothing for a variable that is not set, so any of these
    ''' fields may hold Nothing. Values are read once at module start and do not follow later
    ''' changes to the environment.
    ''' </summary>
    Public ALLUSERSPROFILE As Object = System.Environment.GetEnvironmentVariable("ALLUSERSPROFILE") 'RETOURNE LE PATH COMPLET DU REPERTOIRE UTILISATEURS
    Public APPDATA As Object = System.Environment.GetEnvironmentVariable("APPDATA") 'APPDATA RETOURNE LE PATH COMPLET D'ENTRE LES FOLDERS APPLICATION DATA OU BIEN APPDATA

    ''' <summary>
    ''' Often not set on Windows, in which case this holds Nothing.
    ''' </summary>
    Public CLASSPATH As Object = System.Environment.GetEnvironmentVariable("CLASSPATH") 'RETOURNE LE PATH COMPLET VERS LE FICHIER CLASS DE L'UTILISATEUR
    Public CommonProgramFiles As Object = System.Environment.GetEnvironmentVariable("CommonProgramFiles")

    Public COMPUTERNAME As Object = System.Environment.GetEnvironmentVariable("COMPUTERNAME")   'RETOURNE LE COMPUTER NAME
    Public ComSpec As Object = System.Environment.GetEnvironmentVariable("ComSpec")  'RETOURNE LE PATH COMPLET DU FICHIER SHELL CONSOLE CMD.EXE
    Public FP_NO_HOST_CHECK As Object = System.Environment.GetEnvironmentVariable("FP_NO_HOST_CHECK") 'RETOURNE LA VALEUR DE LA VALEUR SI LE HOTE NECESSITE D'ETRE VERIFIER OU NON
    Public HOMEDRIVE As Object = System.Environment.GetEnvironmentVariable("HOMEDRIVE") 'RETOURNE LE DRIVE EN NOTATION DE PHYSIQUE
    Public HOMEPATH As Object = System.Environment.GetEnvironmentVariable("HOMEPATH") 'RETOURNE LE PATH COMPLET
    Public LOCALAPPDATA As Object = System.Environment.GetEnvironmentVariable("LOCALAPPDATA")
    Public LOGONSERVER As Object = System.Environment.GetEnvironmentVariable("LOGONSERVER") 'RETOURNE LE SERVEUR ACTUELLEMENT UTILIER >
    ''' <summary>
    ''' Stored as text, e.g. "8"; convert it before doing arithmetic.
    ''' </summary>
    Public NUMBER_OF_PROCESSORS As Object = System.Environment.GetEnvironmentVariable("NUMBER_OF_PROCESSORS")


    Public OS As Object = System.Environment.GetEnvironmentVariable("OS") 'RETOURNE L'OS ACTUELLEMENT UTILISER ICI WINDOWS NT ?


    ''' <summary>
    ''' Entries are separated by ";", e.g. "C:\Windows;C:\Windows\System32".
    ''' </summary>
    Public PATH As Object = System.Environment.GetEnvironmentVariable("PATH") 'RETOURNE LE PATH ACTUELLEMENT UTILISER SOUS FORMAT ENUMERE AVEC ;
    Public PATHEXT As Object = System.Environment.GetEnvironmentVariable("PATHEXT") 'RETOURNE L'EXTENSION DU PATH SI LES ENUMERATIONS SONT UTILISER OU NON
    Public PROCESSOR_ARCHITECTURE As Object = System.Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE") 'RETOURNE L'ARCHITECTURE MACHINE
    Public PROCESSOR_IDENTIFIER As Object = System.Environment.GetEnvironmentVariable("PROCESSOR_IDENTIFIER") 'RETOURNE LE PROCESSEUR IDENTIFIER
    Public PROCESSOR_LEVEL As Object = System.Environment.GetEnvironmentVariable("PROCESSOR_LEVEL") 'RETOURNE LE LEVEL PROCESSEUR
    Public PROCESSOR_REVISION As Object = System.Environment.GetEnvironmentVariable("PROCESSOR_REVISION") 'RETOURNE LA VERSION DU PROCESSEUR
    Public ProgramData As Object = System.Environment.GetEnvironmentVariable("ProgramData") 'RETOURNE LE PATH PROGRAM DATA
    Public ProgramFiles As Object = System.Environment.GetEnvironmentVariable("ProgramFiles") 'RETOURNE LE PATH PROGRAM FILES
    ''' <summary>
    ''' Brackets are required because Public is a Visual Basic keyword.
    ''' </summary>
    Public [PUBLIC] As Object = System.Environment.GetEnvironmentVariable("PUBLIC") 'RETOURNE LE PATH PUBLIC
    Public SESSIONNAME As Object = System.Environment.GetEnvironmentVariable("SESSIONNAME")
    Public SystemDrive As Object = System.Environment.GetEnvironmentVariable("SystemDrive")
    Public SystemRoot As Object = System.Environment.GetEnvironmentVariable("SystemRoot")
    Public TEMP As Object = System.Environment.GetEnvironmentVariable("TEMP") 'RETOURNE LE PATH REPERTOIRE TEMPORAIRE
    Public TMP As Object = System.Environment.GetEnvironmentVariable("TMP") 'RETOURNE LE PATH REPERTOIRE TEMPORAIRE
    Public USERDOMAIN As Object = System.Environment.GetEnvironmentVariable("USERDOMAIN")
    Public USERNAME As Object = System.Environment.GetEnvironmentVariable("USERNAME")
    Public USERPROFILE As Object = System.Environment.GetEnvironmentVariable("USERPROFILE") 'RETOURNE LE PATH COMPLET VERS LE REPERTOIRES UTILISATEURS
    Public windir As Object = System.Environment.GetEnvironmentVariable("windir") 'RETOURNE LE PATH VERS LE WINDOWS DIRECTORIE
End Module

Namespace My.Resources
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Public Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' Built on first use and then reused by every resource property below.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name must match the embedded resource name; otherwise GetObject
                    ' throws MissingManifestResourceException.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("NavigoExpress.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' Nothing means lookups use the current thread's CurrentUICulture.
                resourceCulture = value
            End Set
        End Property

        Public ReadOnly Property icon() As System.Drawing.Bitmap
            Get
                ' An unknown key gives Nothing, so the property returns Nothing. A resource of
                ' another type makes the CType throw InvalidCastException. Each call deserializes
                ' a new Bitmap.
                Dim obj As Object = ResourceManager.GetObject("icon", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property left_history() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("left_history", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property logo_miralor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo_miralor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property right_history() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("right_history", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Public ReadOnly Property search() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("search", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
