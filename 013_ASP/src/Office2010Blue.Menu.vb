' Applies the Office2010Blue theme to menus. The entry function casts the control to ASPxMenu,
' sets the style sheet paths, postfix, pop-out images and root-level separators, then passes item,
' submenu offset and loading panel objects to helpers. Further helpers adjust another menu style
' and offset set in the same small steps.
#Region "Imports"
Imports DevExpress.Web.ASPxMenu
#End Region

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    Private Sub __BuildControl__control125(ByVal ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        With ctrl
            ' Pop-out images and drop-down buttons both get 10 px spacing.
            .PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
            .DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
        End With
    End Sub

    Private Sub __BuildControl__control126(ByVal ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' Only horizontal offsets are set, each to 2; the vertical offsets keep their existing
        ' values.
        ctrl.FirstItemX = 2
        ctrl.LastItemX = 2
        ctrl.X = 2
    End Sub

    Private Sub __BuildControl__control127(ByVal ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control128(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' CType throws if the control is not an ASPxMenu; the same instance is returned.
    ''' </summary>
    Private Function __BuildControl__control124(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        With CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            .CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
            .SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
            .CssPostfix = "Office2010Blue"
            .ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            ' Automatic separators apply only to root-level items.
            .AutoSeparators = AutoSeparatorMode.RootOnly
            __BuildControl__control125(.ItemStyle)
            __BuildControl__control126(.ItemSubMenuOffset)
            __BuildControl__control127(.LoadingPanelStyle)
            __BuildControl__control128(.LoadingPanelImage)
        End With
        Return ctrl
    End Function

    Private Sub __BuildControl__control130(ByVal ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
        ' The gutter width is set to 0 px.
        ctrl.GutterWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control131(ByVal ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' All four offsets are set to -1, unlike the menu helper above, which sets only horizontal
        ' offsets and uses +2.
        ctrl.FirstItemX = -1
        ctrl.X = -1
        ctrl.FirstItemY = -1
        ctrl.Y = -1
    End Sub

    Private Sub __BuildControl__control132(ByVal ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control133(ByVal ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub


End Class
End Namespace
