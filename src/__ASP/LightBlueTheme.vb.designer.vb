Option Strict On
Option Explicit On


Namespace __ASP
    Friend Class FastObjectFactory_app_theme_lightbluetheme
        Private Sub New()
        End Sub
        Public Shared Function Create_ASP_LightBlueTheme() As System.Object
            Return New ASP.LightBlueTheme()
        End Function
    End Class
End Namespace
