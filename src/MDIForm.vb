Namespace Valrador
Partial Class MDIForm
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
