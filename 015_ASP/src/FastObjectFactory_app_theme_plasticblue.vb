Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme
End Class
End Namespace
Namespace __ASP
Friend Class FastObjectFactory_app_theme_plasticblue
    ''' <summary>
    ''' A private constructor blocks instances, so the class is used only through its shared
    ''' function.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Each call builds a new PlasticBlue page theme and returns it typed as Object.
    ''' </summary>
    Public Shared Function Create_ASP_PlasticBlue() As Object
        Return New ASP.PlasticBlue()
    End Function
End Class
End Namespace
