' Casts the control to ASPxMemo, throwing if it is another type, then sets its sprite and style
' sheet paths and the theme's CSS postfix.
#Region "Imports"
Imports DevExpress.Web.ASPxEditors
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Function __BuildControl__control123(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxEditors.ASPxMemo)
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
        End With
        Return ctrl
    End Function


End Class
End Namespace
