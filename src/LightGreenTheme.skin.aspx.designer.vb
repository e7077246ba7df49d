Namespace ASP
Partial Public Class LightGreenTheme
End Class
End Namespace

Namespace __ASP
Class FastObjectFactory_app_theme_lightgreentheme
    Private Sub New()
    End Sub
    Public Shared Function Create_ASP_LightGreenTheme() As Object
        Return New ASP.LightGreenTheme()
    End Function
End Class
End Namespace
