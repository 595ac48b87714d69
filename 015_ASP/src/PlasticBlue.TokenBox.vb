' Applies PlasticBlue to an ASPxTokenBox. The entry function sets the sheet paths and postfix,
' then configures validation and the loading image through helpers. Validation styling walks down
' three levels: from the validation settings, to their error frame, to the error text's paddings.
' Each helper receives the object its caller pulled from the parent.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control291(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    Private Sub __BuildControl__control290(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' This puts 4 px between the error image and its text, which matches the 4 px left padding
        ' the next helper sets on the error text.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control291(__ctrl.ErrorTextPaddings)

    End Sub

    Private Sub __BuildControl__control289(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        __BuildControl__control290(__ctrl.ErrorFrameStyle)

    End Sub

    Private Sub __BuildControl__control292(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"

    End Sub

    Private Function __BuildControl__control288(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxTokenBox
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __BuildControl__control289(__ctrl.ValidationSettings)
        __BuildControl__control292(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

End Class
End Namespace
