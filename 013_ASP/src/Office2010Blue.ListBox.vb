#Region "Imports"
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxEditors
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control119(ByVal ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' Unit(5, Pixel) fixes ImageSpacing at exactly five pixels, whatever the font size.
        ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control120(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is a fixed file path with no {0} placeholder, unlike the CSS paths set on the list
        ' box.
        ctrl.Url = "~/App_Themes/Office2010Blue/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Themes an ASPxListBox. Its loading image comes from the Editors folder, not Web. CType
    ''' throws InvalidCastException for any other control type.
    ''' </summary>
    Private Function __BuildControl__control118(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxEditors.ASPxListBox)
            ' Unlike the image slider, the list box takes its sprite and CSS paths directly, not
            ' through Images and Styles objects.
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            ' Loading-panel theming is split between this style object and the image properties
            ' set next.
            __BuildControl__control119(.LoadingPanelStyle)
            __BuildControl__control120(.LoadingPanelImage)
        End With
        Return ctrl
    End Function


End Class
End Namespace
