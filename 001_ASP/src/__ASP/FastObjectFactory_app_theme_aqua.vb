' Creates new ASP.Aqua instances through a shared function that returns them typed as Object.
#If NET_1_1
Option Strict Off
#Else
Option Strict On
#End If
Option Explicit On

Namespace __ASP
Friend Class FastObjectFactory_app_theme_aqua

    ''' <summary>
    ''' Private, so the factory cannot be instantiated from outside the class.
    ''' </summary>
    Private Sub New()
        MyBase.New()
    End Sub

    Public Shared Function Create_ASP_Aqua() As Object
        Return New ASP.Aqua()
    End Function

End Class
End Namespace
