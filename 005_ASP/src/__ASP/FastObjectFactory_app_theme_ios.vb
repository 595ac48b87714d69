' Shared factory returning a new iOS theme object; a private constructor blocks instances.
Option Strict On
Option Explicit On


Namespace __ASP
Friend Class FastObjectFactory_app_theme_ios
    Private Sub New()
    End Sub

    Public Shared Function [Create_ASP_iOS]() As Object
        Return New ASP.iOS()
    End Function
End Class
End Namespace
