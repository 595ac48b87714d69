Imports System.Drawing

Namespace ASP
Partial Public Class Glass
    Inherits System.Web.UI.PageTheme

    '''<summary>
    '''__BuildControl__control182 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control182(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        ' Applies fixed Glass-theme settings to DevExpress web controls, including pivot grids,
        ' popups, menus, editors, rating controls, ribbons, round panels and the scheduler, and
        ' builds a set of scheduler color schemas. The Functions that take a System.Web.UI.Control
        ' are the entry points: each casts the control to one concrete type, then passes that
        ' control's nested Images, Styles or property objects to Sub helpers. Those helpers set
        ' literal values and call deeper helpers for sub-objects such as background images and
        ' paddings. No fields are shared and nothing is read back, so each call path depends only
        ' on the control it is given. The parameterless Functions at the end each build and return
        ' a new SchedulerColorSchema instead of changing an existing object.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' The three calls below get the grid's customization-fields background, its loading panel
        ' and its tree view node loading panel, in that order. No call uses another's result.
        Me.__BuildControl__control183(__ctrl.CustomizationFieldsBackground)
        Me.__BuildControl__control184(__ctrl.LoadingPanel)
        Me.__BuildControl__control185(__ctrl.TreeViewNodeLoadingPanel)
    End Sub

    '''<summary>
    '''__BuildControl__control189 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control189(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' RepeatX tiles the image horizontally only. This is the image used on hover:
        ' __BuildControl__control187 passes HeaderStyle.HoverStyle to __BuildControl__control188,
        ' which passes that style's BackgroundImage here.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        ' The hover file here differs from the one __BuildControl__control190 sets for the
        ' header's normal state. The two paths can be edited separately, and changing one does not
        ' affect the other.
        __ctrl.ImageUrl = "~/App_Themes/Glass/PivotGrid/pgHeaderBackHot.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control188 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control188(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)
        ' Only the hover style's background image is set. Other hover properties are left as the
        ' control or its stylesheet provides them.
        Me.__BuildControl__control189(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control190 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control190(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' This uses the same horizontal tiling as the hover image, so moving between the normal
        ' and hover header states changes only the file, not the repeat mode.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        ' This is the header's normal-state background, reached through
        ' PivotHeaderStyle.BackgroundImage in __BuildControl__control187.
        __ctrl.ImageUrl = "~/App_Themes/Glass/PivotGrid/pgHeaderBack.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control187 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotHeaderStyle)
        ' The pivot header gets two separate background settings: one for hover, through
        ' HoverStyle here, and one for its normal state on the next line.
        Me.__BuildControl__control188(__ctrl.HoverStyle)
        Me.__BuildControl__control190(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control192 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control192(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' The filter area background is also tiled horizontally, like the header images.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        ' The file is a separate image under the theme's PivotGrid folder. It is reached from
        ' __BuildControl__control186 through FilterAreaStyle and __BuildControl__control191.
        __ctrl.ImageUrl = "~/App_Themes/Glass/PivotGrid/pgFilterAreaBack.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control191 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control191(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotAreaStyle)
        ' Only the area's background image is configured. Other PivotAreaStyle properties keep the
        ' values the control or its CSS provides.
        Me.__BuildControl__control192(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control194 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control194(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        ' This background is tiled horizontally like the other pivot backgrounds, for the panel
        ' that holds the filter buttons.
        __ctrl.Repeat = Global.DevExpress.Web.ASPxClasses.BackgroundImageRepeat.RepeatX
        ' The file is reached from __BuildControl__control186 through FilterButtonPanelStyle and
        ' __BuildControl__control193.
        __ctrl.ImageUrl = "~/App_Themes/Glass/PivotGrid/pgFilterPanelBack.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control193 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control193(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotFilterButtonPanelStyle)
        ' As with the filter area, this style only gets a background image.
        Me.__BuildControl__control194(__ctrl.BackgroundImage)
    End Sub

    '''<summary>
    '''__BuildControl__control186 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control186(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        ' The "{0}" slot is left unformatted here, so that part of the path is not decided by this
        ' code. The same path pattern and the "Glass" postfix are repeated on every styled control
        ' in this theme.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' The header style is the only one here with both a hover image and a normal image. The
        ' filter area and the filter button panel each get one image.
        Me.__BuildControl__control187(__ctrl.HeaderStyle)
        Me.__BuildControl__control191(__ctrl.FilterAreaStyle)
        Me.__BuildControl__control193(__ctrl.FilterButtonPanelStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control181 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' The signature matches System.Web.UI.ControlSkinDelegate: it takes the base Control and
        ' returns it after applying the theme settings.
        Dim __ctrl As Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
        ' CType throws InvalidCastException if the control is not an ASPxPivotGrid, so this
        ' builder must only be used for that control type.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        ' Images receives the sprite sheet path and the loading-image setup, and Styles receives
        ' the CSS paths and the per-area backgrounds. The two objects are configured by separate
        ' helper chains.
        Me.__BuildControl__control182(__ctrl.Images)
        Me.__BuildControl__control186(__ctrl.Styles)
        ' The same instance that came in is returned after being modified. No new control is
        ' created.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control196 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control196(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The popup's loading-panel image comes from the theme's Web folder, the same file
        ' __BuildControl__control198 gives the popup menu.
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control195 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control195(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl
        ' CType fails with InvalidCastException for any control that is not an ASPxPopupControl.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        ' For the popup control, the CSS file, postfix and sprite sheet are set directly on the
        ' control rather than on a nested Styles or Images object.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' LoadingPanelImage is an ImageProperties object, and only its Url is set, by
        ' __BuildControl__control196.
        Me.__BuildControl__control196(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control198 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control198(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This uses the same path as __BuildControl__control196. The two helpers are kept
        ' separate, so changing one does not affect the other.
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control197 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control197(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu
        ' The cast requires an ASPxPopupMenu. Any other control type raises InvalidCastException.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        ' The three theme paths are assigned in a different order than in the popup builder. Each
        ' is a separate property, so all three end up set either way.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' The popup menu shows the same Web/Loading.gif file that the popup control uses.
        Me.__BuildControl__control198(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control199 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control199(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxProgressBar
        ' The cast requires an ASPxProgressBar. Any other control type raises
        ' InvalidCastException.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxEditors.ASPxProgressBar)
        ' The 25.0! literal is a Single, and UnitType.Pixel makes the height an absolute 25 pixels
        ' instead of a percentage or em value.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' The progress bar gets CSS settings only. No sprite sheet path is set, unlike the popup,
        ' menu and radio button builders.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control200 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control200(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxRadioButton
        ' The cast requires an ASPxRadioButton. Any other control type raises
        ' InvalidCastException.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxEditors.ASPxRadioButton)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' The radio button also gets "Glass" as its CssClass, not only as its CssPostfix. Of the
        ' builders shown, only this one and the radio button list builder set CssClass.
        __ctrl.CssClass = "Glass"
        __ctrl.CssPostfix = "Glass"
        ' The CSS file path is assigned last here, but each property is independent, so the
        ' assignment order does not matter.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control201 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList
        ' The cast requires an ASPxRadioButtonList. Any other control type raises
        ' InvalidCastException.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' This mirrors the radio button builder: CssClass and CssPostfix are both "Glass", with
        ' the same sprite and CSS paths. Keep the two builders in step if the theme class changes.
        __ctrl.CssClass = "Glass"
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control202 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl
        ' The cast requires an ASPxRatingControl. Any other control type raises
        ' InvalidCastException.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        ' The rating control gets one PNG image map and no CSS file path or postfix. It is the
        ' only control here styled only through an image and item sizes.
        __ctrl.ImageMapUrl = "~/App_Themes/Glass/Web/rcMapImage.png"
        ' ItemWidth and ItemHeight are both 17 and give each item's size in pixels. Changing the
        ' image map to art of a different size would mean changing both values with it.
        __ctrl.ItemWidth = 17
        __ctrl.ItemHeight = 17
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control204 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control204(ByVal __ctrl As Global.DevExpress.Web.ASPxRibbon.RibbonImages)
        ' The ribbon's images get only a sprite sheet path, with no individual image URLs.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
    End Sub

    '''<summary>
    '''__BuildControl__control205 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control205(ByVal __ctrl As Global.DevExpress.Web.ASPxRibbon.RibbonStyles)
        ' The ribbon's styles get only the shared CSS path pattern and the "Glass" postfix.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
    End Sub

    '''<summary>
    '''__BuildControl__control203 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxRibbon.ASPxRibbon
        ' The cast requires an ASPxRibbon. Any other control type raises InvalidCastException.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxRibbon.ASPxRibbon)
        ' As with the pivot grid, the ribbon is configured through its nested Images and Styles
        ' objects rather than through properties on the control itself.
        Me.__BuildControl__control204(__ctrl.Images)
        Me.__BuildControl__control205(__ctrl.Styles)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control207 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control207(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' These content paddings are 10 pixels at the top and bottom and 4 at the left.
        ' PaddingRight is never set, so it keeps whatever value the object already had.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control209 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control209(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' The round panel's header padding is 0 at the top and bottom and 2 pixels at the left. As
        ' in __BuildControl__control207, the right side is not set.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(2.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control208 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control208(ByVal __ctrl As Global.DevExpress.Web.ASPxRoundPanel.HeaderStyle)
        ' The header is fixed at 23 pixels high. With zero vertical padding from
        ' __BuildControl__control209, the header's content gets the full 23 pixels.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(23.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' Header paddings are a separate Paddings object from the ContentPaddings handled by
        ' __BuildControl__control207, so the two sets of values do not overlap.
        Me.__BuildControl__control209(__ctrl.Paddings)
    End Sub

    '''<summary>
    '''__BuildControl__control206 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
        ' The cast requires an ASPxRoundPanel. Any other control type raises InvalidCastException.
        __ctrl = CType((ctrl), Global.DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' This offset is negative, -24 pixels on the Y axis, unlike every other Unit in this
        ' class, which is zero or positive.
        __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-24.0!, System.Web.UI.WebControls.UnitType.Pixel)
        ' The panel body gets padding from __BuildControl__control207, and the header gets its
        ' height and padding from __BuildControl__control208.
        Me.__BuildControl__control207(__ctrl.ContentPaddings)
        Me.__BuildControl__control208(__ctrl.HeaderStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control212 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control212(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        ' The resource navigator, view selector and view navigator styles all get the same 3-pixel
        ' ButtonSpacing, each through its own helper. Changing the spacing for all three means
        ' editing all three helpers.
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control213 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control213(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ViewSelectorStyles)
        ' The value is the same 3 pixels as __BuildControl__control212 and
        ' __BuildControl__control214.
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control214 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control214(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
        ' This is the third of the three 3-pixel ButtonSpacing helpers called in sequence from
        ' __BuildControl__control211.
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control216 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control216(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The calendar header in the scheduler's form editors gets 1 pixel of spacing, while the
        ' footer helpers __BuildControl__control217 and __BuildControl__control219 use 4.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control217 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control217(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' CalendarFooter and CalendarFastNavFooter both get 4-pixel spacing, through separate
        ' helpers with the same body.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control218 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control218(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
        ' The fast navigation style has its own MonthYearSpacing property. It is also set to 4
        ' pixels, matching the footer spacing.
        __ctrl.MonthYearSpacing = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control219 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control219(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' This has the same 4-pixel value as __BuildControl__control217, applied to the fast
        ' navigation footer instead of the calendar footer.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control215 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control215(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
        ' Each of the four calendar style objects from the scheduler's FormEditors goes to its own
        ' helper. Three of them are CalendarHeaderFooterStyle, and one is CalendarFastNavStyle.
        Me.__BuildControl__control216(__ctrl.CalendarHeader)
        Me.__BuildControl__control217(__ctrl.CalendarFooter)
        Me.__BuildControl__control218(__ctrl.CalendarFastNav)
        Me.__BuildControl__control219(__ctrl.CalendarFastNavFooter)
    End Sub

    '''<summary>
    '''__BuildControl__control221 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control221(ByVal __ctrl As Global.DevExpress.Web.ASPxMenu.MenuStyle)
        ' Color.FromArgb with three Integer arguments gives a fully opaque color. Here red is 237,
        ' green 243 and blue 244. Each value is first narrowed to Byte, so a constant outside 0 to
        ' 255 would be rejected at compile time, and is then widened back to the Integer that
        ' FromArgb expects.
        __ctrl.BackColor = Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(244, Byte), Integer))
        ' The separator color is 126, 172, 177, which is darker on every channel than the
        ' submenu's 237, 243, 244 background above.
        __ctrl.SeparatorColor = Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(177, Byte), Integer))
    End Sub

    '''<summary>
    '''__BuildControl__control222 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control222(ByVal __ctrl As Global.DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' This is the scheduler menu's main item style. It sets vertical alignment and two
        ' separate spacings, 5 pixels beside the item image and 7 pixels beside the pop-out image.
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(7.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control223 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control223(ByVal __ctrl As Global.DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' Submenu items get only a 7-pixel ImageSpacing, compared with the 5 pixels that
        ' __BuildControl__control222 gives top-level items.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(7.0!, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control220 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control220(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.SchedulerMenuStyles)
        ' The SubMenu, Item and SubMenuItem style objects are each configured by a different
        ' helper: colors go to the submenu, and spacings go to the items.
        Me.__BuildControl__control221(__ctrl.SubMenu)
        Me.__BuildControl__control222(__ctrl.Item)
        Me.__BuildControl__control223(__ctrl.SubMenuItem)
    End Sub

    '''<summary>
    '''__BuildControl__control211 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control211(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        ' The scheduler's styles object gets the shared CSS path pattern and postfix directly,
        ' like the pivot grid and ribbon Styles objects.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' The selection color is opaque RGB 116, 183, 212, built with the same Byte-then-Integer
        ' conversion used for every FromArgb call in this class.
        __ctrl.SelectionColor = Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(212, Byte), Integer))
        ' Five nested style objects are configured in turn. Three are navigator or selector button
        ' spacings, one is the form editors' calendar styles, and one is the menu styles.
        Me.__BuildControl__control212(__ctrl.ResourceNavigator)
        Me.__BuildControl__control213(__ctrl.ViewSelector)
        Me.__BuildControl__control214(__ctrl.ViewNavigator)
        Me.__BuildControl__control215(__ctrl.FormEditors)
        Me.__BuildControl__control220(__ctrl.Menu)
    End Sub

    '''<summary>
    '''__BuildControl__control225 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control225(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The scheduler's loading image is a separate file under its own Scheduler folder, not the
        ' Web/Loading.gif used by the popup and the popup menu.
        __ctrl.Url = "~/App_Themes/Glass/Scheduler/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control224 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control224(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        ' The scheduler images get the shared sprite sheet pattern, and then their LoadingPanel
        ' image properties are passed on for the URL.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control225(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''__BuildControl__control227 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control227() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' Each call creates a new SchedulerColorSchema. Callers never share an instance, so
        ' changing one returned schema does not affect later calls.
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' All nine schema builders set the same six properties. In each of them, every channel of
        ' CellLight is at or above the same channel of Cell. Here Cell is 238, 244, 245, and
        ' CellLight is White, which is 255 on every channel.
        __ctrl.Cell = Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        ' In every schema here, each channel of CellBorderDark is at or below the same channel of
        ' CellBorder. Here it is 147, 195, 211 against 198, 224, 234.
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(211, Byte), Integer))
        __ctrl.CellLight = Color.White
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(240, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control228 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control228() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' This has the same six properties as __BuildControl__control227. Cell is 255, 246, 201,
        ' and CellLight is 255, 250, 226: the red channel is equal, and green and blue are higher.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(201, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(175, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(152, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(226, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(212, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(200, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control229 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control229() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' This is another independent schema. CellBorderDark is 185, 229, 174, which is below
        ' CellBorder's 201, 236, 193 on every channel.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(211, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(193, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(174, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(232, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(222, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(212, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control230 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control230() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' In this schema both Cell and CellLight have blue at 255, so only red and green rise,
        ' from 210, 227 to 231, 240.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(255, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(236, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(228, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(245, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(241, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control231 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control231() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' This schema follows the same pattern as the others, with CellLight 235, 232, 251 above
        ' Cell 218, 212, 248 on each channel.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(248, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(236, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(182, Byte), Integer), CType(CType(228, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(251, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(245, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(241, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control232 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control232() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' This schema is built the same way. CellBorderDark is 178, 225, 194, below CellBorder's
        ' 196, 233, 209 on every channel.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(216, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(209, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(194, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(234, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(230, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(222, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control233 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control233() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' In this schema Cell and CellLight share a green value of 254, and red and blue rise from
        ' 248, 201 to 251, 226.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(201, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(193, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(178, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(226, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(222, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(214, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control234 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control234() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' This schema is also independent. Cell is 250, 220, 222, and CellLight is 251, 230, 232.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(222, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(215, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(204, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(232, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(228, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(221, Byte), Integer))
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control235 builder method.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control235() As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        ' This is the last of the nine schemas. CellBorderDark is 185, 184, 179 against
        ' CellBorder's 196, 199, 193, which keeps the dark border at or below the border on each
        ' channel, as in the other eight.
        Dim __ctrl As Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New Global.DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl.Cell = Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(206, Byte), Integer))
        __ctrl.CellBorder = Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(193, Byte), Integer))
        __ctrl.CellBorderDark = Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(179, Byte), Integer))
        __ctrl.CellLight = Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(222, Byte), Integer))
        __ctrl.CellLightBorder = Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(211, Byte), Integer))
        __ctrl.CellLightBorderDark = Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(200, Byte), Integer))
        Return __ctrl
    End Function
End Class
End Namespace
