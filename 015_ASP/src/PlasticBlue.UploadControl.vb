' Casts an ASPxUploadControl, sets its PlasticBlue postfix, sprite sheet and style sheet in that
' order, and returns the same instance. No nested properties are configured.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Function __BuildControl__control308(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxUploadControl.ASPxUploadControl
            __ctrl = CType(ctrl,DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        Return __ctrl
    End Function

End Class
End Namespace
