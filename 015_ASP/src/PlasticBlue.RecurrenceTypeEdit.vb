' Styles a scheduler RecurrenceTypeEdit for PlasticBlue: after the cast it points the control at
' the theme's sprite and style sheets, sets the CSS postfix and adds 4 pixels of text spacing.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Function __BuildControl__control315(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "PlasticBlue"
        Return __ctrl
    End Function

End Class
End Namespace
