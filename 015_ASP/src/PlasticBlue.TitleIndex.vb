' Styles an ASPxTitleIndex for PlasticBlue in two phases. The entry function first assigns
' spacings, sheet paths, the postfix and a font setting directly. It then passes each style, image
' and panel sub-object to its own helper in a fixed sequence, and returns the control after the
' last helper runs.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Function __BuildControl__control272(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        ' At 26 px, group spacing is the widest gap set here. Back-to-top spacing gets 7 px, and
        ' the filter box and index panel get 10 px each.
        __ctrl.GroupSpacing = New System.Web.UI.WebControls.Unit(26, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BackToTopSpacing = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.FilterBoxSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "PlasticBlue"
        ' Underline is set to False explicitly rather than left at its default.
        __ctrl.Font.Underline = false
        __BuildControl__control273(__ctrl.BackToTopImage)
        __BuildControl__control275(__ctrl.LoadingPanelImage)
        __BuildControl__control276(__ctrl.ItemStyle)
        __BuildControl__control278(__ctrl.FilterBox)
        __BuildControl__control279(__ctrl.IndexPanelStyle)
        __BuildControl__control281(__ctrl.BackToTopStyle)
        __BuildControl__control282(__ctrl.GroupContentStyle)
        __BuildControl__control284(__ctrl.IndexPanelSeparatorStyle)
        __BuildControl__control285(__ctrl.IndexPanel)
        __BuildControl__control286(__ctrl.LoadingPanelStyle)
        __BuildControl__control287(__ctrl.DisabledStyle)
        Return __ctrl
    End Function

End Class
End Namespace
