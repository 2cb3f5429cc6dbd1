' Stand-in for PinkieControls.ButtonXP, a third-party XP-style button not served by NuGet: a plain
' Button with the properties the form's designer sets.
Namespace Global.PinkieControls

    Public Class ButtonXP
        Inherits Button

        Public Enum Schemes
            Silver
        End Enum

        Public Property DefaultScheme As Boolean
        Public Property Hint As String
        Public Property Scheme As Schemes
    End Class
End Namespace
