' Casts the control to ASPxLabel, throwing if it is another type, then sets the theme's style
' sheet path and CSS postfix.
#Region "Imports"
Imports DevExpress.Web.ASPxEditors
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Function __BuildControl__control117(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxEditors.ASPxLabel)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
        End With
        Return ctrl
    End Function


End Class
End Namespace
