' Stand-in for the EnhancedGlassButton library (not served by any package registry): a plain
' Button that keeps the CornerRadius the designer sets.
Namespace EnhancedGlassButton
    Public Class GlassButton
        Inherits Button
        Public Property CornerRadius As Integer
    End Class
End Namespace
