' Applies PlasticBlue to an ASPxTreeList by configuring three of its sub-objects in turn: styles,
' images and pager settings. Each goes to its own helper, and those helpers delegate nested pieces
' such as the customization window content, the loading panel image and the three pager buttons.
' The entry function sets nothing on the tree list directly.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control296(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupWindowContentStyle)
        __ctrl.VerticalAlign = System.Web.UI.WebControls.VerticalAlign.Top

    End Sub

    Private Sub __BuildControl__control295(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListStyles)
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __BuildControl__control296(__ctrl.CustomizationWindowContent)

    End Sub

    Private Sub __BuildControl__control298(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The tree list takes its loading image from the GridView folder, unlike the editors in
        ' this theme, which use Editors/Loading.gif.
        __ctrl.Url = "~/App_Themes/PlasticBlue/GridView/Loading.gif"

    End Sub

    Private Sub __BuildControl__control297(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __BuildControl__control298(__ctrl.LoadingPanel)

    End Sub

    Private Sub __BuildControl__control300(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        __ctrl.Text = "All"

    End Sub

    Private Sub __BuildControl__control301(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        __ctrl.Text = "Next >"

    End Sub

    Private Sub __BuildControl__control302(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        __ctrl.Text = "< Prev"

    End Sub

    Private Sub __BuildControl__control299(ByVal __ctrl As DevExpress.Web.ASPxTreeList.TreeListSettingsPager)
        ' Turns off the pager's default images. The All, Next > and < Prev captions come from the
        ' helpers called next.
        __ctrl.ShowDefaultImages = false
        ' The format holds only the placeholder, so page 3 would show as just 3, with no
        ' surrounding text.
        __ctrl.CurrentPageNumberFormat = "{0}"
        __BuildControl__control300(__ctrl.AllButton)
        __BuildControl__control301(__ctrl.NextPageButton)
        __BuildControl__control302(__ctrl.PrevPageButton)

    End Sub

    Private Function __BuildControl__control294(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxTreeList.ASPxTreeList
            __ctrl = CType(ctrl,DevExpress.Web.ASPxTreeList.ASPxTreeList)
        __BuildControl__control295(__ctrl.Styles)
        __BuildControl__control297(__ctrl.Images)
        __BuildControl__control299(__ctrl.SettingsPager)
        Return __ctrl
    End Function

End Class
End Namespace
