' Styles a report document map for PlasticBlue. The entry function sets the style sheet and CSS
' postfix on the control itself, while a helper sets the sprite sheet on its tree-view image set.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control317(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"

    End Sub

    Private Function __BuildControl__control316(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.XtraReports.Web.ReportDocumentMap
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportDocumentMap)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __BuildControl__control317(__ctrl.Images)
        Return __ctrl
    End Function

End Class
End Namespace
