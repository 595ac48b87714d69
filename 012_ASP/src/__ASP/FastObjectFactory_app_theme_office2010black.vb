Option Strict On
Option Explicit On

Namespace __ASP
    
    ''' <summary>
    ''' Creates new ASP.Office2010Black objects through a shared method, since the private
    ''' constructor blocks outside instantiation.
    ''' </summary>
    Friend Class FastObjectFactory_app_theme_office2010black
        
        Private Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each call builds a fresh instance, returned as Object.
        ''' </summary>
        Public Shared Function Create_ASP_Office2010Black() As Object
            Return New ASP.Office2010Black
        End Function
    End Class
End Namespace
