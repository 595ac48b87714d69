#Region "Imports"
Imports DevExpress.Web.ASPxImageSlider
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control115(ByVal ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
        ' The {0} placeholder is left unfilled here, and the same pattern string is used for the
        ' list box's sprite path.
        ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
    End Sub

    Private Sub __BuildControl__control116(ByVal ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
        With ctrl
            ' The postfix matches the theme folder name used in both paths, Office2010Blue.
            .CssPostfix = "Office2010Blue"
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        End With
    End Sub

    ''' <summary>
    ''' Themes an ASPxImageSlider. The sprite path goes on Images, and the stylesheet path and
    ''' suffix go on Styles.
    ''' </summary>
    Private Function __BuildControl__control114(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' CType throws InvalidCastException unless ctrl is an ASPxImageSlider, so this builder
        ' fits only that type.
        With CType(ctrl, DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            __BuildControl__control115(.Images)
            __BuildControl__control116(.Styles)
        End With
        ' Returns the argument itself, now themed, rather than a new control.
        Return ctrl
    End Function


End Class
End Namespace
