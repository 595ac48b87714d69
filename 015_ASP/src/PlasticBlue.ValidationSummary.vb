' Casts an ASPxValidationSummary and gives it only the PlasticBlue style sheet path and CSS
' postfix. No sprite sheet or nested settings are set.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Function __BuildControl__control309(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxValidationSummary
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        Return __ctrl
    End Function

End Class
End Namespace
