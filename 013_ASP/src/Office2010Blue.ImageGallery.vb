' Applies the Office2010Blue theme to image galleries. The entry function removes the pager panel
' spacing and delegates the images, styles and pager settings to helpers. The style sheet path and
' CSS postfix are set on the Styles object, not on the gallery itself.
#Region "Imports"
Imports DevExpress.Web.ASPxImageGallery
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control110(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub

    Private Sub __BuildControl__control109(ByVal ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        With ctrl
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            __BuildControl__control110(.LoadingPanel)
        End With
    End Sub

    Private Sub __BuildControl__control112(ByVal ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control111(ByVal ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        With ctrl
            .CssPostfix = "Office2010Blue"
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            __BuildControl__control112(.LoadingPanel)
        End With
    End Sub

    Private Sub __BuildControl__control113(ByVal ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
        ' With only {0} in the format, the current page displays as its bare number, for example
        ' 2.
        ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    ''' <summary>
    ''' CType throws if the control is not an ASPxImageGallery; the same instance is returned.
    ''' </summary>
    Private Function __BuildControl__control108(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            ' The pager panel sits with 0 px spacing.
            .PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control109(.Images)
            __BuildControl__control111(.Styles)
            __BuildControl__control113(.PagerSettings)
        End With
        Return ctrl
    End Function


End Class
End Namespace
