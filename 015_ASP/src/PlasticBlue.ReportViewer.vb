' Styles a report viewer for PlasticBlue. The entry function sets the viewer's style sheet, sprite
' sheet and postfix, then helpers give the loading panel a text color and the Editors loading
' image.
Imports System.Drawing
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control323(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' The three-argument FromArgb keeps alpha at 255, so this is an opaque dark gray with red,
        ' green and blue each at 48 out of 255.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(48, 48, 48)

    End Sub

    Private Sub __BuildControl__control324(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"

    End Sub

    Private Function __BuildControl__control322(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.XtraReports.Web.ReportViewer
            __ctrl = CType(ctrl,DevExpress.XtraReports.Web.ReportViewer)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __BuildControl__control323(__ctrl.LoadingPanelStyle)
        __BuildControl__control324(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

End Class
End Namespace
