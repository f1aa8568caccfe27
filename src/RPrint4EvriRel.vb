Public Class RPrint4EvriRel

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
