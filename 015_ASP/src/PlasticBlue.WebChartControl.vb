' Styles a WebChartControl for PlasticBlue. The entry function sets the style sheet and postfix,
' and a helper points the loading panel image at the theme's Chart folder rather than its Editors
' folder.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control326(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/PlasticBlue/Chart/Loading.gif"

    End Sub

    Private Function __BuildControl__control325(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.XtraCharts.Web.WebChartControl
            __ctrl = CType(ctrl,DevExpress.XtraCharts.Web.WebChartControl)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __BuildControl__control326(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

End Class
End Namespace
