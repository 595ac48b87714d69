' Styles a report toolbar for PlasticBlue without setting any of the toolbar's own properties. The
' entry function passes the Styles object to one helper for the style sheet and postfix, and the
' Images object to another for the sprite sheet.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control320(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarStyles)
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"

    End Sub

    Private Sub __BuildControl__control321(ByVal __ctrl As DevExpress.XtraReports.Web.ReportToolbarImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"

    End Sub

    Private Function __BuildControl__control319(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.XtraReports.Web.ReportToolbar
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportToolbar)
        __BuildControl__control320(__ctrl.Styles)
        __BuildControl__control321(__ctrl.Images)
        Return __ctrl
    End Function

End Class
End Namespace
