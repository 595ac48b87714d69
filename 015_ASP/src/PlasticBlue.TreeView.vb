' Styles an ASPxTreeView for PlasticBlue. The entry function sends the Styles object to one helper
' for the style sheet and postfix. It sends the Images object to another helper, which sets the
' sprite sheet and two loading images from the Web folder: one for the control's loading panel and
' one for nodes that are loading.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control304(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewStyles)
        __ctrl.CssPostfix = "PlasticBlue"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"

    End Sub

    Private Sub __BuildControl__control306(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"

    End Sub

    Private Sub __BuildControl__control307(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' This image is separate from the one above: it goes to NodeLoadingPanel rather than
        ' LoadingPanel.
        __ctrl.Url = "~/App_Themes/PlasticBlue/Web/tvNodeLoading.gif"

    End Sub

    Private Sub __BuildControl__control305(ByVal __ctrl As DevExpress.Web.ASPxTreeView.TreeViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __BuildControl__control306(__ctrl.LoadingPanel)
        __BuildControl__control307(__ctrl.NodeLoadingPanel)

    End Sub

    Private Function __BuildControl__control303(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxTreeView.ASPxTreeView
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeView.ASPxTreeView)
        __BuildControl__control304(__ctrl.Styles)
        __BuildControl__control305(__ctrl.Images)
        Return __ctrl
    End Function

End Class
End Namespace
