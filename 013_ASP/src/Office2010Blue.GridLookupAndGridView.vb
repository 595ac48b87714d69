' Applies the Office2010Blue theme's skin settings to grid lookup and grid view controls. Each
' top-level function casts the incoming control to its DevExpress type and sets the theme's style
' sheet paths and CSS postfix. It then hands each nested images, settings or styles object to a
' small helper sub that changes that object in place. The lookup and the grid view are skinned by
' two separate chains of helpers. As a result, the pager colours and loading image paths are
' written twice and have to be kept in step by hand.
#Region "Imports"
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxPager
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxGridView
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Page numbers get an opaque colour built from red, green and blue bytes; the three-argument
    ''' Color.FromArgb fixes alpha at 255.
    ''' </summary>
    Private Sub __BuildControl__control73(ByVal ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(62,Byte), CType(72,Byte), CType(70,Byte))
    End Sub

    Private Sub __BuildControl__control74(ByVal ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(30,Byte), CType(57,Byte), CType(91,Byte))
    End Sub

    ''' <summary>
    ''' Gives the pager's page numbers and its summary text two different colours by passing each
    ''' sub-style to its own helper.
    ''' </summary>
    Private Sub __BuildControl__control72(ByVal ctrl As DevExpress.Web.ASPxGridView.GridViewPagerStyles)
        With ctrl
            __BuildControl__control73(.PageNumber)
            __BuildControl__control74(.Summary)
        End With
    End Sub

    ''' <summary>
    ''' CType throws InvalidCastException if the control is not an ASPxGridLookup. The same instance
    ''' is returned, so the caller keeps working with the object it passed in.
    ''' </summary>
    Private Function __BuildControl__control59(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
            ' The {0} stays in the stored path as a format placeholder rather than being filled in
            ' here; the sprite path below follows the same pattern.
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .Spacing = 0
            ' The grid inside the lookup is skinned through the lookup's GridView-prefixed
            ' properties, and each helper changes the object it is given rather than returning a
            ' new one.
            __BuildControl__control60(.GridViewImages)
            __BuildControl__control63(.GridViewImagesFilterControl)
            __BuildControl__control65(.GridViewProperties)
            __BuildControl__control67(.GridViewStyles)
            __BuildControl__control70(.GridViewStylesEditors)
            ' The colours written here must match the grid view's pager helpers further down if
            ' both controls are to look alike.
            __BuildControl__control72(.GridViewStylesPager)
        End With
        Return ctrl
    End Function

    Private Sub __BuildControl__control77(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/GridView/Loading.gif"
    End Sub

    Private Sub __BuildControl__control78(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' The main loading panel and the status-bar loading panel both point at the same GridView
    ''' Loading.gif, through two separate helpers.
    ''' </summary>
    Private Sub __BuildControl__control76(ByVal ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        With ctrl
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            __BuildControl__control77(.LoadingPanel)
            __BuildControl__control78(.LoadingPanelOnStatusBar)
        End With
    End Sub

    Private Sub __BuildControl__control80(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' The filter control's loading image reuses the same GridView Loading.gif as the grid's own
    ''' loading panels.
    ''' </summary>
    Private Sub __BuildControl__control79(ByVal ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        __BuildControl__control80(ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control81(ByVal ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        ' The format holds only the {0} placeholder, so the current page shows as the bare number;
        ' for example, page 3 is shown as 3.
        ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    Private Sub __BuildControl__control83(ByVal ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        ' Leaves 5 px between a header caption and its sorting image; the loading panel helper
        ' below uses the same 5 px gap between its image and text.
        ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control84(ByVal ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control82(ByVal ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        __BuildControl__control83(ctrl.Header)
        __BuildControl__control84(ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control86(ByVal ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        ctrl.Height = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control85(ByVal ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        With ctrl
            ' Zero spacing places edit buttons and spin buttons flush against the neighbouring
            ' input.
            .ButtonEditCellSpacing = 0
            .SpinButtonsHorizontalSpacing = 0
            __BuildControl__control86(.ProgressBar)
        End With
    End Sub

    Private Sub __BuildControl__control88(ByVal ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(62,Byte), CType(72,Byte), CType(70,Byte))
    End Sub

    Private Sub __BuildControl__control89(ByVal ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(30,Byte), CType(57,Byte), CType(91,Byte))
    End Sub

    Private Sub __BuildControl__control87(ByVal ctrl As DevExpress.Web.ASPxGridView.GridViewPagerStyles)
        With ctrl
            __BuildControl__control88(.PageNumber)
            __BuildControl__control89(.Summary)
        End With
    End Sub

    ''' <summary>
    ''' CType throws if the control is not an ASPxGridView. Unlike the lookup above, no sprite path
    ''' is set on the control itself, only on its Images object.
    ''' </summary>
    Private Function __BuildControl__control75(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxGridView.ASPxGridView)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .CssPostfix = "Office2010Blue"
            __BuildControl__control76(.Images)
            __BuildControl__control79(.ImagesFilterControl)
            __BuildControl__control81(.SettingsPager)
            __BuildControl__control82(.Styles)
            __BuildControl__control85(.StylesEditors)
            __BuildControl__control87(.StylesPager)
        End With
        Return ctrl
    End Function


End Class
End Namespace
