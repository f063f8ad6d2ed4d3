' Stand-in for System.Windows.Forms.Integration.ElementHost (WindowsFormsIntegration), which Mono
' lacks: a plain panel that keeps the hosted element it is given in Child and renders nothing.
Namespace System.Windows.Forms.Integration
    Public Class ElementHost
        Inherits Panel
        Public Property Child As Object
    End Class
End Namespace
