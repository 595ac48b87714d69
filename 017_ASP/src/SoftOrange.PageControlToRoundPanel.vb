Namespace ASP
Partial Public Class SoftOrange
    Inherits System.Web.UI.PageTheme

    '''<summary>
    '''BuildControl__control177 builder method.
    '''</summary>
    Private Function __BuildControl__control177(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        ' The postfix "SoftOrange" matches the theme folder segment in every path literal in this
        ' class. Each builder repeats both the postfix and the paths, so renaming the theme means
        ' editing every such literal, not just this one.
        __ctrl.CssPostfix = "SoftOrange"
        ' ASP.NET resolves "~/" against the application root, so this path does not depend on the
        ' page's own folder. The {0} placeholder is left unfilled here and handed to the control
        ' exactly as written.
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        ' Unit(2, Pixel) is an absolute 2 px gap between adjacent tabs, not a percentage or em
        ' size.
        __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(2,System.Web.UI.WebControls.UnitType.Pixel)
		' The three helper calls receive sub-objects read from the control's LoadingPanelImage,
		' Paddings and ContentStyle properties. They run before the Return, so their settings are
		' already in place when the control goes back to the caller.
		Me.__BuildControl__control178(__ctrl.LoadingPanelImage)
		Me.__BuildControl__control179(__ctrl.Paddings)
		Me.__BuildControl__control180(__ctrl.ContentStyle)
		' Returns the very instance that came in, typed back as Control. No new control is created
		' here.
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control182 builder method.
    '''</summary>
    Private Function __BuildControl__control182(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' CType throws InvalidCastException if ctrl is another control type, and yields Nothing if
        ' ctrl is Nothing. In the second case the first property assignment below raises
        ' NullReferenceException, so the argument must be an ASPxPager. The other control builders
        ' share this contract.
        Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
        ' "{0}" is a composite-format string with a single placeholder for the page number, so
        ' page 7 shows as plain "7". Adding text, such as "Page {0}", would change every pager
        ' styled by this theme.
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control185 builder method.
    '''</summary>
    Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        ' A fixed app-relative file under the PivotGrid folder. Unlike the stylesheet patterns, it
        ' has no {0} slot, so it names one exact file.
        __ctrl.Url = "~/App_Themes/SoftOrange/PivotGrid/pcHeaderBack.gif"
    End Sub

    '''<summary>
    '''BuildControl__control186 builder method.
    '''</summary>
    Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' A file named Loading.gif also appears under the Web and Scheduler folders in this class.
        ' Each is a different path, so replacing one image leaves the others untouched.
        __ctrl.Url = "~/App_Themes/SoftOrange/PivotGrid/Loading.gif"
    End Sub

    '''<summary>
    '''BuildControl__control187 builder method.
    '''</summary>
    Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/SoftOrange/PivotGrid/tvNodeLoading.gif"
    End Sub

    '''<summary>
    '''BuildControl__control184 builder method.
    '''</summary>
    Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        ' Sets the sprite path on the pivot grid's image collection. It then hands three of that
        ' collection's image properties to the one-line URL builders above, one property per
        ' helper.
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
		Me.__BuildControl__control185(__ctrl.CustomizationFieldsBackground)
		Me.__BuildControl__control186(__ctrl.LoadingPanel)
		Me.__BuildControl__control187(__ctrl.TreeViewNodeLoadingPanel)
    End Sub

    '''<summary>
    '''BuildControl__control188 builder method.
    '''</summary>
    Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        ' The pivot grid gets its stylesheet path and postfix on its Styles object. Its builder
        ' below sets no CSS values on the grid control itself.
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
    End Sub

    '''<summary>
    '''BuildControl__control189 builder method.
    '''</summary>
    Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsLoadingPanel)
        ' Right places the loading image to the right of the loading text. The popup control,
        ' popup menu and scheduler builders choose the same position.
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
    End Sub

    '''<summary>
    '''BuildControl__control190 builder method.
    '''</summary>
    Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
        ' Uses the same "{0}" page-number format as the standalone pager builder, here applied to
        ' the pivot grid's built-in pager options.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    '''<summary>
    '''BuildControl__control183 builder method.
    '''</summary>
    Private Function __BuildControl__control183(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Unlike the page control builder, this one assigns nothing on the grid directly. All four
        ' settings groups (images, styles, loading panel options and pager options) go through
        ' their own helpers, and then the cast instance is returned.
        Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
		Me.__BuildControl__control184(__ctrl.Images)
		Me.__BuildControl__control188(__ctrl.Styles)
		Me.__BuildControl__control189(__ctrl.OptionsLoadingPanel)
		Me.__BuildControl__control190(__ctrl.OptionsPager)
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control192 builder method.
    '''</summary>
    Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The popup control's loading image uses the same path as the popup menu's loading image
        ' in __BuildControl__control195.
        __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
    End Sub

    '''<summary>
    '''BuildControl__control191 builder method.
    '''</summary>
    Private Function __BuildControl__control191(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Popup control: the theme's sprite, stylesheet and postfix, a right-side loading image,
        ' and then its loading image URL through __BuildControl__control192.
        Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        ' On the popup control, the loading image position is a property of the control itself.
        ' The pivot grid and scheduler keep the same setting on separate loading-panel options
        ' objects.
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
		Me.__BuildControl__control192(__ctrl.LoadingPanelImage)
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control194 builder method.
    '''</summary>
    Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' A 10 px gap before the pop-out image on popup menu items. The scheduler menu's item
        ' style in __BuildControl__control218 uses the same 10 px and also adds a 6 px image
        ' spacing.
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control195 builder method.
    '''</summary>
    Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
    End Sub

    '''<summary>
    '''BuildControl__control193 builder method.
    '''</summary>
    Private Function __BuildControl__control193(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Mirrors the popup control builder line for line, plus one extra helper for the menu's
        ' item style before the loading image URL.
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
		Me.__BuildControl__control194(__ctrl.ItemStyle)
		Me.__BuildControl__control195(__ctrl.LoadingPanelImage)
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control196 builder method.
    '''</summary>
    Private Function __BuildControl__control196(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
        ' A fixed 29 px height. This is the only builder here that sets a control's own Height,
        ' and, unlike most controls in this class, the progress bar gets no sprite path.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(29,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control197 builder method.
    '''</summary>
    Private Function __BuildControl__control197(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' The radio button list builder below sets these same three values in the same order. The
        ' two controls therefore share one sprite file, one stylesheet and one postfix.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control198 builder method.
    '''</summary>
    Private Function __BuildControl__control198(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control199 builder method.
    '''</summary>
    Private Function __BuildControl__control199(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' The rating control takes no CSS or sprite paths. It draws from a single image map file
        ' and is given per-item dimensions instead.
        Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        __ctrl.ImageMapUrl = "~/App_Themes/SoftOrange/Web/rcMapImage.png"
        ' ItemWidth and ItemHeight are plain integers rather than Unit values. Each rating item's
        ' box is 21 by 19, so five items placed side by side would cover 105 by 19.
        __ctrl.ItemWidth = 21
        __ctrl.ItemHeight = 19
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control201 builder method.
    '''</summary>
    Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
        ' The ribbon keeps its sprite path on its Images object rather than on the control.
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
    End Sub

    '''<summary>
    '''BuildControl__control202 builder method.
    '''</summary>
    Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
        ' The ribbon's stylesheet path and postfix sit on its Styles object, paired with the
        ' Images helper just above.
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
    End Sub

    '''<summary>
    '''BuildControl__control200 builder method.
    '''</summary>
    Private Function __BuildControl__control200(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Like the pivot grid builder, this sets nothing on the ribbon directly. It calls the
        ' Images helper and then the Styles helper, and returns the cast instance.
        Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
		Me.__BuildControl__control201(__ctrl.Images)
		Me.__BuildControl__control202(__ctrl.Styles)
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control204 builder method.
    '''</summary>
    Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Round panel content: 10 px top and bottom, 12 px left. PaddingRight is not assigned, so
        ' it keeps whatever value the Paddings object already holds.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(12,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control206 builder method.
    '''</summary>
    Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Header paddings: 1 px top and bottom, with the same 12 px left inset as the content
        ' paddings in __BuildControl__control204. PaddingRight is again not assigned here.
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(12,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control205 builder method.
    '''</summary>
    Private Sub __BuildControl__control205(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.HeaderStyle)
        ' The header height is fixed at 24 px. Its paddings are then set through
        ' __BuildControl__control206, which uses 1 px top and bottom.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(24,System.Web.UI.WebControls.UnitType.Pixel)
		Me.__BuildControl__control206(__ctrl.Paddings)
    End Sub

    '''<summary>
    '''BuildControl__control203 builder method.
    '''</summary>
    Private Function __BuildControl__control203(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Round panel: the theme's postfix and paths, a negative caption offset, then content
        ' paddings and header style through two helpers.
        Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        ' This −24 px offset has the same magnitude as the 24 px header height in
        ' __BuildControl__control205. Nothing in the code ties the two numbers together, so
        ' changing one does not update the other.
        __ctrl.GroupBoxCaptionOffsetY = New System.Web.UI.WebControls.Unit(-24,System.Web.UI.WebControls.UnitType.Pixel)
		Me.__BuildControl__control204(__ctrl.ContentPaddings)
		Me.__BuildControl__control205(__ctrl.HeaderStyle)
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control209 builder method.
    '''</summary>
    Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        ' A 3 px gap between resource navigator buttons. The view selector and view navigator
        ' helpers below use the same 3 px.
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control210 builder method.
    '''</summary>
    Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewSelectorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control211 builder method.
    '''</summary>
    Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
        __ctrl.ButtonSpacing = New System.Web.UI.WebControls.Unit(3,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control213 builder method.
    '''</summary>
    Private Sub __BuildControl__control213(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' Calendar footer spacing is 17 px, while __BuildControl__control214 gives the calendar
        ' header only 1 px. The two calendar style objects are set independently.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(17,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control214 builder method.
    '''</summary>
    Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control212 builder method.
    '''</summary>
    Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
		' Configures the scheduler edit form's calendar footer first, then its header. Each call
		' sets a single Spacing value on its own style object.
		Me.__BuildControl__control213(__ctrl.CalendarFooter)
		Me.__BuildControl__control214(__ctrl.CalendarHeader)
    End Sub

    '''<summary>
    '''BuildControl__control217 builder method.
    '''</summary>
    Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Padding sets all four sides at once. Zero leaves separators with no inset, so a
        ' separator's size comes from the 1 px width and height set in the caller.
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(0,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control216 builder method.
    '''</summary>
    Private Sub __BuildControl__control216(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
        ' Menu items are 1 px apart, and separators are 1 px wide and 1 px high. The separator
        ' paddings are then zeroed through __BuildControl__control217.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SeparatorWidth = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(1,System.Web.UI.WebControls.UnitType.Pixel)
		Me.__BuildControl__control217(__ctrl.SeparatorPaddings)
    End Sub

    '''<summary>
    '''BuildControl__control218 builder method.
    '''</summary>
    Private Sub __BuildControl__control218(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' A 6 px gap beside each item's image and a 10 px gap before its pop-out image. The popup
        ' menu's item style sets only the 10 px value.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(6,System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10,System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''BuildControl__control215 builder method.
    '''</summary>
    Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerMenuStyles)
		' Scheduler menu: the menu-wide Style object is configured first, then the per-item style.
		Me.__BuildControl__control216(__ctrl.Style)
		Me.__BuildControl__control218(__ctrl.Item)
    End Sub

    '''<summary>
    '''BuildControl__control208 builder method.
    '''</summary>
    Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        ' The scheduler styles carry the stylesheet path, the postfix and a selection color
        ' directly. Five helpers then configure the resource navigator, view selector, view
        ' navigator, form editors and menu.
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        ' The three-argument FromArgb gives an opaque color (alpha 255) with red 250, green 153,
        ' blue 72. Each inner CType to Byte makes an out-of-range literal such as 300 a
        ' compile-time error instead of a runtime value. The outer CType widens it back to Integer
        ' for FromArgb.
        __ctrl.SelectionColor = Global.System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(153,Byte),Integer), CType(CType(72,Byte),Integer))
		Me.__BuildControl__control209(__ctrl.ResourceNavigator)
		Me.__BuildControl__control210(__ctrl.ViewSelector)
		Me.__BuildControl__control211(__ctrl.ViewNavigator)
		Me.__BuildControl__control212(__ctrl.FormEditors)
		Me.__BuildControl__control215(__ctrl.Menu)
    End Sub

    '''<summary>
    '''BuildControl__control220 builder method.
    '''</summary>
    Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' A separate loading image under the Scheduler folder, distinct from the Web and PivotGrid
        ' Loading.gif paths.
        __ctrl.Url = "~/App_Themes/SoftOrange/Scheduler/Loading.gif"
    End Sub

    '''<summary>
    '''BuildControl__control219 builder method.
    '''</summary>
    Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        ' Sets the scheduler images' sprite path, then routes the LoadingPanel image property to
        ' __BuildControl__control220 for its URL.
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
		Me.__BuildControl__control220(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''BuildControl__control221 builder method.
    '''</summary>
    Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
        ' Right-side loading image for the scheduler, here set on a settings object rather than on
        ' the control.
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Right
    End Sub

    '''<summary>
    '''BuildControl__control223 builder method.
    '''</summary>
    Private Function __BuildControl__control223() As DevExpress.XtraScheduler.SchedulerColorSchema

        ' Each of the eight color-schema builders constructs a new SchedulerColorSchema on every
        ' call. No instance is shared, so altering one returned schema cannot affect another
        ' call's result.
        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ' Each schema sets six colors: Cell, CellBorder and CellBorderDark, then CellLight,
        ' CellLightBorder and CellLightBorderDark. Here CellLight is Color.White, the only named
        ' color among the eight schemas.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(238,Byte),Integer), CType(CType(244,Byte),Integer), CType(CType(245,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(198,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(234,Byte),Integer))
        ' Worked example: CellBorderDark 147,195,211 is lower than CellBorder 198,224,234 in every
        ' channel, by 51, 29 and 23 respectively.
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(195,Byte),Integer), CType(CType(211,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.White
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(235,Byte),Integer))
        ' Not every channel of a Dark variant is lower than its partner. Blue here is 240, against
        ' 235 in CellLightBorder on the line above.
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(198,Byte),Integer), CType(CType(227,Byte),Integer), CType(CType(240,Byte),Integer))
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control224 builder method.
    '''</summary>
    Private Function __BuildControl__control224() As DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ' The same six fields in the same order as the previous schema. CellLight 255,250,226 is
        ' above Cell 255,246,201 in green and blue and equal in red.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(246,Byte),Integer), CType(CType(201,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(221,Byte),Integer), CType(CType(175,Byte),Integer))
        ' From CellBorder 241,221,175 to CellBorderDark 234,208,152, the channels drop by 7, 13
        ' and 23.
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(234,Byte),Integer), CType(CType(208,Byte),Integer), CType(CType(152,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(226,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(237,Byte),Integer), CType(CType(212,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(230,Byte),Integer), CType(CType(200,Byte),Integer))
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control225 builder method.
    '''</summary>
    Private Function __BuildControl__control225() As DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ' Cell 228,249,211 against CellLight 241,252,232 differs by 13, 3 and 21. The light fill
        ' is higher in every channel.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(228,Byte),Integer), CType(CType(249,Byte),Integer), CType(CType(211,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(201,Byte),Integer), CType(CType(236,Byte),Integer), CType(CType(193,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(185,Byte),Integer), CType(CType(229,Byte),Integer), CType(CType(174,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(252,Byte),Integer), CType(CType(232,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(245,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(218,Byte),Integer), CType(CType(241,Byte),Integer), CType(CType(212,Byte),Integer))
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control226 builder method.
    '''</summary>
    Private Function __BuildControl__control226() As DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(210,Byte),Integer), CType(CType(227,Byte),Integer), CType(CType(255,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(179,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(236,Byte),Integer))
        ' From CellBorder 179,207,236 to CellBorderDark 157,194,228, the channels drop by 22, 13
        ' and 8. The step is largest in red here, not in blue.
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(194,Byte),Integer), CType(CType(228,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(231,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(255,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(229,Byte),Integer), CType(CType(245,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(203,Byte),Integer), CType(CType(222,Byte),Integer), CType(CType(241,Byte),Integer))
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control227 builder method.
    '''</summary>
    Private Function __BuildControl__control227() As DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ' This schema's Cell has blue 248 above red 218 and green 212. Its CellLight, 235,232,251,
        ' keeps blue highest.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(218,Byte),Integer), CType(CType(212,Byte),Integer), CType(CType(248,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(179,Byte),Integer), CType(CType(197,Byte),Integer), CType(CType(236,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(182,Byte),Integer), CType(CType(228,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(235,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(251,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(245,Byte),Integer))
        ' From CellLightBorder 214,224,245 to CellLightBorderDark 203,216,241, the channels drop
        ' by 11, 8 and 4.
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(203,Byte),Integer), CType(CType(216,Byte),Integer), CType(CType(241,Byte),Integer))
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control228 builder method.
    '''</summary>
    Private Function __BuildControl__control228() As DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ' Cell 207,250,216 against CellLight 229,252,234 rises by 22, 2 and 18, so green stays the
        ' highest channel in both fills.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(207,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(216,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(196,Byte),Integer), CType(CType(233,Byte),Integer), CType(CType(209,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(178,Byte),Integer), CType(CType(225,Byte),Integer), CType(CType(194,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(229,Byte),Integer), CType(CType(252,Byte),Integer), CType(CType(234,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(243,Byte),Integer), CType(CType(230,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(222,Byte),Integer))
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control229 builder method.
    '''</summary>
    Private Function __BuildControl__control229() As DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(248,Byte),Integer), CType(CType(254,Byte),Integer), CType(CType(201,Byte),Integer))
        ' From CellBorder 234,227,193 to CellBorderDark 228,218,178, the channels drop by 6, 9 and
        ' 15. The smallest step is in red.
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(234,Byte),Integer), CType(CType(227,Byte),Integer), CType(CType(193,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(228,Byte),Integer), CType(CType(218,Byte),Integer), CType(CType(178,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(251,Byte),Integer), CType(CType(254,Byte),Integer), CType(CType(226,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(244,Byte),Integer), CType(CType(240,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(235,Byte),Integer), CType(CType(214,Byte),Integer))
		Return __ctrl
    End Function

    '''<summary>
    '''BuildControl__control230 builder method.
    '''</summary>
    Private Function __BuildControl__control230() As DevExpress.XtraScheduler.SchedulerColorSchema

        Dim __ctrl As DevExpress.XtraScheduler.SchedulerColorSchema
        __ctrl = New DevExpress.XtraScheduler.SchedulerColorSchema()
        ' Cell 250,220,222 against CellLight 251,230,232 differs by only 1, 10 and 10, the closest
        ' fill pair among the eight schemas.
        __ctrl.Cell = Global.System.Drawing.Color.FromArgb(CType(CType(250,Byte),Integer), CType(CType(220,Byte),Integer), CType(CType(222,Byte),Integer))
        __ctrl.CellBorder = Global.System.Drawing.Color.FromArgb(CType(CType(226,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(215,Byte),Integer))
        __ctrl.CellBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(219,Byte),Integer), CType(CType(195,Byte),Integer), CType(CType(204,Byte),Integer))
        __ctrl.CellLight = Global.System.Drawing.Color.FromArgb(CType(CType(251,Byte),Integer), CType(CType(230,Byte),Integer), CType(CType(232,Byte),Integer))
        __ctrl.CellLightBorder = Global.System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(228,Byte),Integer))
        ' From CellLightBorder 236,223,228 to CellLightBorderDark 231,214,221, the channels drop
        ' by 5, 9 and 7. The schema is returned as a new, unshared instance.
        __ctrl.CellLightBorderDark = Global.System.Drawing.Color.FromArgb(CType(CType(231,Byte),Integer), CType(CType(214,Byte),Integer), CType(CType(221,Byte),Integer))
		Return __ctrl
    End Function

End Class
End Namespace
