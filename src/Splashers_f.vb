''' <summary>
''' A form whose constructor only builds its designer-defined controls.
''' </summary>
Public Class Splashers_f

    Public Sub new()
        MyBase.new()
        InitializeComponent()
    End Sub

End Class
