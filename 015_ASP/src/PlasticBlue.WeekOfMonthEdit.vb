' Applies PlasticBlue to a scheduler WeekOfMonthEdit with the same structure as the MonthEdit and
' WeekDaysEdit styling above. The entry function sets the sprite sheet, style sheet and postfix,
' then configures validation and the loading image through helpers.
Namespace ASP
Partial Public Class PlasticBlue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control335(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    Private Sub __BuildControl__control334(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' This puts 4 px between the error image and its message, paired with the 4 px left
        ' padding set one level down.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control335(__ctrl.ErrorTextPaddings)

    End Sub

    Private Sub __BuildControl__control333(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        __BuildControl__control334(__ctrl.ErrorFrameStyle)

    End Sub

    Private Sub __BuildControl__control336(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"

    End Sub

    Private Function __BuildControl__control332(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
                Dim __ctrl As DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit
            ' CType throws InvalidCastException for a control of another type. A Nothing argument
            ' passes the cast and then fails at the first property assignment.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        __ctrl.CssPostfix = "PlasticBlue"
        __BuildControl__control333(__ctrl.ValidationSettings)
        __BuildControl__control336(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

End Class
End Namespace
