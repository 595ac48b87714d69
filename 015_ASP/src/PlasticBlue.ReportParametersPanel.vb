' Casts a report parameters panel, sets its style sheet, CSS postfix and sprite sheet to the
' PlasticBlue paths, and returns the same control instance it received.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Function __BuildControl__control318(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.XtraReports.Web.ReportParametersPanel
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportParametersPanel)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        Return __ctrl
    End Function

End Class
End Namespace
