Namespace ASP
Partial Public Class RedWine
    Inherits Global.System.Web.UI.PageTheme

    '''<summary>
    '''Control __BuildControl__control15.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' Unit(8, UnitType.Pixel) gives an 8px image spacing. The style object arrives from the
        ' calendar builder, which passes its LoadingPanelStyle property, so this value reaches
        ' only the calendar.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control7.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control7(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' Each Function builder in this class works the same way: it takes a general Control,
        ' casts it to one concrete control type, assigns theme paths and values, hands nested
        ' property objects to Sub helpers, and returns the instance it was given. This Control-in,
        ' Control-out shape matches System.Web.UI.ControlSkinDelegate.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCalendar
        ' CType raises InvalidCastException when ctrl is some other control type. When ctrl is
        ' Nothing, the cast yields Nothing and the first property assignment throws
        ' NullReferenceException, so callers must pass a non-null ASPxCalendar.
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCalendar)
        ' Both paths are application-relative, since the leading ~ resolves against the site root.
        ' Each keeps a literal {0} slot that this code never fills. The same two strings recur in
        ' most builders here, so renaming the theme folder means editing every copy.
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' This postfix is the same text as the _RedWine suffix on the sprite CSS class names
        ' assigned in the file manager helpers further down.
        __ctrl.CssPostfix = "RedWine"
        ' From here on the builder only forwards nested property objects to helpers. The last call
        ' passes LoadingPanelStyle to the 8-pixel spacing helper defined just above.
        Me.__BuildControl__control8(__ctrl.FooterStyle)
        Me.__BuildControl__control9(__ctrl.HeaderStyle)
        Me.__BuildControl__control10(__ctrl.ValidationSettings)
        Me.__BuildControl__control13(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control14(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control15(__ctrl.LoadingPanelStyle)
        ' The builder returns the same object it received, cast back up to Control, rather than a
        ' new control.
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control17.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This loading image URL points at the Web subfolder's Loading.gif. The same string is
        ' repeated in separate helpers, one per control, so each copy must be changed on its own.
        __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control16.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control16(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The cast-and-configure steps match the calendar builder, here for ASPxCallbackPanel. A
        ' wrong control type or Nothing fails in the same way.
        Dim __ctrl As Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        ' The combo box, data view and dock panel builders set this same Top value. The calendar,
        ' captcha and document viewer builders leave the position unset.
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        ' LoadingPanelImage is a separate object, so its Url is set in a helper rather than
        ' inline.
        Me.__BuildControl__control17(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control19.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control19(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        ' The challenge image gets a border width of 1, drawn in DarkGray, with explicit RGB
        ' components for the foreground and background.
        __ctrl.BorderWidth = 1
        ' Color.FromArgb with three arguments builds an opaque color from red 138, green 10, blue
        ' 55. The same triple is reused for the cloud control's MaxColor and
        ' ItemBeginEndTextColor, so they stay consistent only if all are edited together.
        __ctrl.ForegroundColor = Global.System.Drawing.Color.FromArgb(138, 10, 55)
        ' With all three components equal at 242, the background is a neutral gray close to white.
        __ctrl.BackgroundColor = Global.System.Drawing.Color.FromArgb(242, 242, 242)
        ' Unlike the RGB values above, the border uses the named System.Drawing color DarkGray.
        __ctrl.BorderColor = Global.System.Drawing.Color.DarkGray
    End Sub

    '''<summary>
    '''Control __BuildControl__control20.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The captcha has its own copy of the loading image URL, not shared with the calendar or
        ' callback panel helpers.
        __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control18.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control18(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCaptcha
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCaptcha)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' ChallengeImage receives the colors and border from the helper above. LoadingPanelImage
        ' receives the shared loading GIF.
        Me.__BuildControl__control19(__ctrl.ChallengeImage)
        Me.__BuildControl__control20(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control21.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control21(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The check box builder sets only theme paths and a text spacing, with no nested helpers,
        ' so all of its theme values live in this one method.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCheckBox
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' Unit(2, Pixel) gives a 2px gap. The check box list builder below sets the same value
        ' independently, since neither builder calls the other.
        __ctrl.TextSpacing = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control22.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' These are the same settings as the check box builder, applied to ASPxCheckBoxList.
        ' Keeping the two in step is manual.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.TextSpacing = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control24.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.DisabledStyle)
        ' Disabled cloud items get a foreground of red 188, green 170, blue 176. Only ForeColor is
        ' set, so the style's other properties are left as the object already has them.
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(188, 170, 176)
    End Sub

    '''<summary>
    '''Control __BuildControl__control23.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control23(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The cloud control sets CssFilePath and CssPostfix but no SpriteCssFilePath, unlike most
        ' builders here.
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        ' MaxColor and ItemBeginEndTextColor share red 138, green 10, blue 55, which is also the
        ' captcha text color. MinColor and ValueColor share red 225, green 130, blue 151.
        __ctrl.MaxColor = Global.System.Drawing.Color.FromArgb(138, 10, 55)
        __ctrl.MinColor = Global.System.Drawing.Color.FromArgb(225, 130, 151)
        __ctrl.ValueColor = Global.System.Drawing.Color.FromArgb(225, 130, 151)
        __ctrl.ItemBeginEndTextColor = Global.System.Drawing.Color.FromArgb(138, 10, 55)
        ' The disabled style is the only nested object this builder configures.
        Me.__BuildControl__control24(__ctrl.DisabledStyle)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control28.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control28(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' This sets a 4px left padding on the error text. The helper is reached only through the
        ' color edit's validation chain.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control27.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control27(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' After setting a 4px image spacing, this helper delegates the error-text paddings. It is
        ' the middle of a three-level chain: ValidationSettings, then ErrorFrameStyle, then
        ' ErrorTextPaddings.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control28(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''Control __BuildControl__control26.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control26(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' This helper only forwards ErrorFrameStyle; ValidationSettings itself receives no direct
        ' value.
        Me.__BuildControl__control27(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''Control __BuildControl__control25.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control25(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The color edit builder sets theme paths plus the validation chain. The combo box, date
        ' edit and drop-down edit builders each repeat this chain with their own numbered copies,
        ' so changing the error layout for one editor leaves the others untouched.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxColorEdit
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxColorEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Me.__BuildControl__control26(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control32.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control32(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' This is the combo box's copy of the 4px left padding for error text.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control31.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control31(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' This is the combo box's copy of the 4px image spacing, with the same values as the color
        ' edit chain but in a separate method.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control32(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''Control __BuildControl__control30.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control30(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' This forwards the combo box's ErrorFrameStyle into its own chain.
        Me.__BuildControl__control31(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''Control __BuildControl__control33.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading image URL for the combo box.
        __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control29.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control29(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The combo box is the only builder here that sets both ValidationSettings and
        ' LoadingPanelImagePosition.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxComboBox
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxComboBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        Me.__BuildControl__control30(__ctrl.ValidationSettings)
        Me.__BuildControl__control33(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control35.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control35(ByVal __ctrl As Global.DevExpress.Web.ASPxDataView.DataViewPagerSettings)
        ' This is a composite format with a single {0} slot and no surrounding text, so only the
        ' number itself is shown: for page 3 the label reads 3.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    '''<summary>
    '''Control __BuildControl__control36.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control36(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading image URL for the data view.
        __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control34.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control34(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxDataView.ASPxDataView
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxDataView.ASPxDataView)
        ' Items are spaced 23px apart. The pager panel spacing set below is explicitly zero,
        ' Unit(0, Pixel), rather than left unset.
        __ctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(23, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.PagerPanelSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        ' PagerSettings goes to the format helper, then LoadingPanelImage goes to the URL helper.
        Me.__BuildControl__control35(__ctrl.PagerSettings)
        Me.__BuildControl__control36(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control39.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control39(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The date edit calendar's footer spacing is 17px, compared with 1px for the header in the
        ' next helper.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(17, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control40.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control40(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The header spacing is 1px. Footer and header share the CalendarHeaderFooterStyle type,
        ' so both values are set through the same kind of object.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control38.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control38(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        ' FooterStyle goes to the 17px helper and HeaderStyle to the 1px helper; swapping these
        ' two calls would swap the spacings.
        Me.__BuildControl__control39(__ctrl.FooterStyle)
        Me.__BuildControl__control40(__ctrl.HeaderStyle)
    End Sub

    '''<summary>
    '''Control __BuildControl__control43.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control43(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' This is the date edit's copy of the 4px error-text left padding.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control42.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control42(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' This is the date edit's copy of the 4px image spacing, followed by its padding helper.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control43(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''Control __BuildControl__control41.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control41(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' This forwards the date edit's ErrorFrameStyle into its own chain.
        Me.__BuildControl__control42(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''Control __BuildControl__control37.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control37(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The date edit builder configures two nested objects: CalendarProperties, which carries
        ' the header and footer spacing, and the validation chain.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxDateEdit
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxDateEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Me.__BuildControl__control38(__ctrl.CalendarProperties)
        Me.__BuildControl__control41(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control46.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control46(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The date navigator's footer spacing is 17px, matching the date edit but set in its own
        ' method.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(17, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control47.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control47(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The date navigator's header spacing is 1px.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control45.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control45(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        ' These are the same 17px footer and 1px header as the date edit calendar, but set through
        ' the separate DateNavigatorProperties type, so the two stay equal only if both are
        ' edited.
        Me.__BuildControl__control46(__ctrl.FooterStyle)
        Me.__BuildControl__control47(__ctrl.HeaderStyle)
    End Sub

    '''<summary>
    '''Control __BuildControl__control44.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control44(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        ' The date navigator sets its theme paths directly and its calendar spacing through
        ' Properties.
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Me.__BuildControl__control45(__ctrl.Properties)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control50.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control50(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading GIF URL for the dock panel's images.
        __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control49.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control49(ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlImages)
        ' On the dock panel, the sprite path is set on the Images object rather than on the
        ' control itself.
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        ' LoadingPanel here is the image object inside PopupControlImages, given the same GIF URL
        ' as elsewhere.
        Me.__BuildControl__control50(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control51.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control51(ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        ' The dock panel's CSS path and postfix live on its Styles object, so the control builder
        ' sets neither directly.
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
    End Sub

    '''<summary>
    '''Control __BuildControl__control48.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control48(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxDocking.ASPxDockPanel
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxDocking.ASPxDockPanel)
        ' The dock panel builder sets only the loading image position itself. Everything else
        ' flows through Images (sprite path and loading GIF) and Styles (CSS path and postfix).
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        Me.__BuildControl__control49(__ctrl.Images)
        Me.__BuildControl__control51(__ctrl.Styles)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control53.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control53(ByVal __ctrl As Global.DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        ' The document viewer's splitter toolbar pane is given a height of 29px.
        __ctrl.ToolbarPaneHeight = New Global.System.Web.UI.WebControls.Unit(29, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control54.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control54(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading image URL for the document viewer.
        __ctrl.Url = "~/App_Themes/RedWine/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control52.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control52(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The document viewer builder sets theme paths, then the splitter styles and the loading
        ' image. It sets no LoadingPanelImagePosition.
        Dim __ctrl As Global.DevExpress.XtraReports.Web.ASPxDocumentViewer
        __ctrl = CType(ctrl,Global.DevExpress.XtraReports.Web.ASPxDocumentViewer)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Me.__BuildControl__control53(__ctrl.StylesSplitter)
        Me.__BuildControl__control54(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control58.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control58(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        ' This is the drop-down edit's copy of the 4px error-text left padding.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control57.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control57(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' This is the drop-down edit's copy of the 4px image spacing.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control58(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''Control __BuildControl__control56.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control56(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' This forwards the drop-down edit's ErrorFrameStyle into its own chain.
        Me.__BuildControl__control57(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''Control __BuildControl__control55.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control55(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The drop-down edit builder sets theme paths and the validation chain only.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Me.__BuildControl__control56(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control60.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control60(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerStyles)
        ' Like the dock panel, the file manager keeps its CSS path and postfix on the Styles
        ' object.
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
    End Sub

    '''<summary>
    '''Control __BuildControl__control61.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control61(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerImages)
        ' Images carries the sprite path plus two loading URLs: the general loading panel uses
        ' Web/Loading.gif, while the folder container node loading panel uses tvNodeLoading.gif.
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/RedWine/Web/tvNodeLoading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control63.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control63(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This image is styled through SpriteProperties.CssClass rather than a Url. The class name
        ' ends in _RedWine, the same text used as CssPostfix elsewhere.
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_RedWine"
    End Sub

    '''<summary>
    '''Control __BuildControl__control64.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control64(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the sprite class for the inactive header filter image.
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_RedWine"
    End Sub

    '''<summary>
    '''Control __BuildControl__control65.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control65(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the sprite class for the sort-down header image.
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortDown_RedWine"
    End Sub

    '''<summary>
    '''Control __BuildControl__control66.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control66(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the sprite class for the sort-up header image.
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortUp_RedWine"
    End Sub

    '''<summary>
    '''Control __BuildControl__control62.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)
        ' Each details-view header image maps to its helper one to one. Passing the wrong property
        ' here would, for example, put the sort-up class on the sort-down image.
        Me.__BuildControl__control63(__ctrl.HeaderActiveFilter)
        Me.__BuildControl__control64(__ctrl.HeaderFilter)
        Me.__BuildControl__control65(__ctrl.HeaderSortDown)
        Me.__BuildControl__control66(__ctrl.HeaderSortUp)
    End Sub

    '''<summary>
    '''Control __BuildControl__control59.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control59(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        ' The file manager builder sets nothing on the control itself. All values go through
        ' Styles, Images and ImagesDetailsView, in that order.
        Dim __ctrl As Global.DevExpress.Web.ASPxFileManager.ASPxFileManager
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxFileManager.ASPxFileManager)
        Me.__BuildControl__control60(__ctrl.Styles)
        Me.__BuildControl__control61(__ctrl.Images)
        Me.__BuildControl__control62(__ctrl.ImagesDetailsView)
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control69.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control69(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This loading URL points into the Editors subfolder, unlike the Web/Loading.gif used by
        ' the other loading images in this class.
        __ctrl.Url = "~/App_Themes/RedWine/Editors/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control68.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.FilterControlImages)
        ' The filter control images get the sprite path and, through the helper above, the Editors
        ' loading GIF.
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Me.__BuildControl__control69(__ctrl.LoadingPanel)
    End Sub
End Class
End Namespace
