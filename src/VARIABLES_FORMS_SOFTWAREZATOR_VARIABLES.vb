''' <summary>
''' Keeps one shared instance of each of three form types, created on first use of the module, so
''' every caller reaches the same form through these properties until a setter replaces it.
''' </summary>
Public Module VARIABLES_FORMS_SOFTWAREZATOR_VARIABLES
    Private _AeroForm1 As New AeroForm1_f

    Public Property AeroForm1() As AeroForm1_f
        Get
            Return _AeroForm1
        End Get
        Set(ByVal value As AeroForm1_f)
            ' Assigning here only swaps the reference; the earlier form is neither closed nor
            ' disposed.
            _AeroForm1 = value
        End Set
    End Property

    Private _Splashers As New Splashers_f

    Public Property Splashers() As Splashers_f
        Get
            Return _Splashers
        End Get
        Set(ByVal value As Splashers_f)
            _Splashers = value
        End Set
    End Property

    Private _WeBrowse As New WeBrowse_f

    Public Property WeBrowse() As WeBrowse_f
        Get
            Return _WeBrowse
        End Get
        Set(ByVal value As WeBrowse_f)
            _WeBrowse = value
        End Set
    End Property
End Module
