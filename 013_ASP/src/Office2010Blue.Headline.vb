' Applies the Office2010Blue theme to headline controls. The entry function casts the control,
' sets style sheet paths, the CSS postfix and the date position, then passes the date, content and
' left panel styles to helpers that set spacing, line height and padding.
#Region "Imports"
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxHeadline
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control91(ByVal ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        ctrl.Spacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control92(ByVal ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
        ctrl.LineHeight = New System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control94(ByVal ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control93(ByVal ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        With ctrl
            ' The left panel gets 37 px spacing, and its padding helper sets only a 3 px top
            ' padding, leaving the other sides as they were.
            .Spacing = New System.Web.UI.WebControls.Unit(37, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control94(.Paddings)
        End With
    End Sub

    ''' <summary>
    ''' CType throws if the control is not an ASPxHeadline; the same instance is returned.
    ''' </summary>
    Private Function __BuildControl__control90(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxHeadline.ASPxHeadline)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            ' Dates sit above the headline content, and the date style's spacing is set to 0 px.
            .DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .CssPostfix = "Office2010Blue"
            __BuildControl__control91(.DateStyle)
            __BuildControl__control92(.ContentStyle)
            __BuildControl__control93(.LeftPanelStyle)
        End With
        Return ctrl
    End Function


End Class
End Namespace
