Namespace ASP
Partial Public Class SoftOrange
    Inherits System.Web.UI.PageTheme

    '''<summary>
    '''__BuildControl__control14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
        ' The calendar's loading-panel image is placed above its text through the
        ' SettingsLoadingPanel sub-object. The callback panel, combo box, data view and dock panel
        ' set the same position with LoadingPanelImagePosition on the control itself.
        __ctrl.ImagePosition = global.DevExpress.Web.ASPxClasses.ImagePosition.Top
    End Sub

    '''<summary>
    '''__BuildControl__control15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control15(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' CType from Integer to Unit goes through Unit's implicit conversion, which makes a pixel
        ' unit, so this puts 8px between the loading image and its text. Every CType(n, Unit) in
        ' this class is read the same way: the bare number is a pixel count.
        __ctrl.ImageSpacing = CType(8,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control7(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxEditors.ASPxCalendar

        ' The builder gets the control typed only as Control and casts it to ASPxCalendar. CType
        ' throws InvalidCastException if the caller passes any other control type, so each builder
        ' must be paired with the matching control class.
        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxEditors.ASPxCalendar)
        ' The {0} placeholder stays in the string as written, because nothing in this class
        ' formats it. The same two patterns are repeated verbatim in every builder, so renaming
        ' the theme folder means editing each copy.
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        ' The postfix repeats the folder name used in the paths above. Every full-control builder
        ' sets both, so a theme rename has to change the paths and this value together in each
        ' builder.
        __ctrl.CssPostfix = "SoftOrange"
        __BuildControl__control8(__ctrl.FooterStyle)
        __BuildControl__control9(__ctrl.HeaderStyle)
        __BuildControl__control10(__ctrl.ValidationSettings)
        __BuildControl__control13(__ctrl.LoadingPanelImage)
        __BuildControl__control14(__ctrl.SettingsLoadingPanel)
        __BuildControl__control15(__ctrl.LoadingPanelStyle)

        ' The return value is the same instance that was passed in, already changed, not a new or
        ' copied control.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control17(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The callback panel's loading image comes from the Web subfolder. The captcha and combo
        ' box builders point their loading images at the Editors subfolder instead.
        __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control16(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel

        ' The same cast-and-return pattern as the calendar builder applies: the wrong control type
        ' throws, and the input object is what comes back.
        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        ' The image position is set directly on the panel here. The image URL is then filled in
        ' through the LoadingPanelImage sub-object on the next line.
        __ctrl.LoadingPanelImagePosition = global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __BuildControl__control17(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control19(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        ' BorderWidth takes a plain integer here, not a Unit, unlike the spacing and width
        ' settings elsewhere in this class.
        __ctrl.BorderWidth = 4
        ' Integer.Parse runs on these literal strings at every call. Each string must parse, or
        ' FormatException is thrown, and each value must lie in 0–255, or FromArgb throws
        ' ArgumentException. The three values are red, green and blue, and alpha is fully opaque.
        __ctrl.ForegroundColor = System.Drawing.Color.FromArgb(Integer.Parse("241"),Integer.Parse("94"),Integer.Parse("52"))
        __ctrl.BackgroundColor = System.Drawing.Color.White
        __ctrl.BorderColor = System.Drawing.Color.LightGray
    End Sub

    '''<summary>
    '''__BuildControl__control20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control20(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' Captcha is grouped with the editor controls, so its loading image uses the Editors
        ' subfolder, not the Web subfolder used by the panels.
        __ctrl.Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control18(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxEditors.ASPxCaptcha

        ' The captcha uses the same cast as the other builders. Unlike the calendar, it has no
        ' validation or header/footer helpers, only its challenge image and loading image.
        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxEditors.ASPxCaptcha)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        ' The challenge image gets the border and colors set in control19, and the loading image
        ' gets only a URL. These two sub-objects are configured independently of each other.
        __BuildControl__control19(__ctrl.ChallengeImage)
        __BuildControl__control20(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control21(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxEditors.ASPxCheckBox

        ' The check box gets only the three theme strings and no sub-object settings. The check
        ' box list builder that follows does exactly the same.
        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control22(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList

        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control25() as global.DevExpress.Web.ASPxCloudControl.RankProperties
        ' Unlike the other builders, the five rank builders create a fresh RankProperties object
        ' rather than receiving an existing one. control24 then adds each new instance to the
        ' cloud control's collection.
        Dim __ctrl as global.DevExpress.Web.ASPxCloudControl.RankProperties = new global.DevExpress.Web.ASPxCloudControl.RankProperties()

        ' This is the first rank. Its color, 229,181,171, is the same as the MinColor set in
        ' control23, and its 12px font is the smallest of the five ranks.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(Integer.Parse("229"),Integer.Parse("181"),Integer.Parse("171"))
        ' The font size is built from an explicit pixel Unit and wrapped in a FontUnit. This is
        ' the form Font.Size and SpacerFontSize expect, instead of the implicit integer conversion
        ' used for the other Unit values.
        __ctrl.Font.Size = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(12, System.Web.UI.WebControls.UnitType.Pixel))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control26() as global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as global.DevExpress.Web.ASPxCloudControl.RankProperties = new global.DevExpress.Web.ASPxCloudControl.RankProperties()

        ' The second rank steps to a darker red tone and a 16px font. Across the five ranks the
        ' sizes go 12, 16, 20, 26, 36, so the gaps widen as 4, 4, 6, 10.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(Integer.Parse("212"),Integer.Parse("131"),Integer.Parse("115"))
        __ctrl.Font.Size = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control27() as global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as global.DevExpress.Web.ASPxCloudControl.RankProperties = new global.DevExpress.Web.ASPxCloudControl.RankProperties()

        ' The middle rank uses 20px, the same size control23 gives SpacerFontSize, so the spacing
        ' text matches the middle rank's size.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(Integer.Parse("188"),Integer.Parse("63"),Integer.Parse("38"))
        __ctrl.Font.Size = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(20, System.Web.UI.WebControls.UnitType.Pixel))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control28() as global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as global.DevExpress.Web.ASPxCloudControl.RankProperties = new global.DevExpress.Web.ASPxCloudControl.RankProperties()

        ' The fourth rank is 26px and darker again. Each rank's red, green and blue values all
        ' fall compared with the rank before it.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(Integer.Parse("166"),Integer.Parse("46"),Integer.Parse("23"))
        __ctrl.Font.Size = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(26, System.Web.UI.WebControls.UnitType.Pixel))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control29() as global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl as global.DevExpress.Web.ASPxCloudControl.RankProperties = new global.DevExpress.Web.ASPxCloudControl.RankProperties()

        ' The last rank uses 146,17,14, the same as MaxColor in control23, and the largest font,
        ' 36px. Changing either side without the other makes the endpoint color disagree with the
        ' rank list.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(Integer.Parse("146"),Integer.Parse("17"),Integer.Parse("14"))
        __ctrl.Font.Size = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(36, System.Web.UI.WebControls.UnitType.Pixel))

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control24(ByVal __ctrl As global.DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)

        ' Add order sets rank order: index 0 is the smallest and lightest, and index 4 is the
        ' largest and darkest. Swapping any of these pairs changes which rank gets which look.
        Dim __ctrl0 as global.DevExpress.Web.ASPxCloudControl.RankProperties = __BuildControl__control25()
        __ctrl.Add(__ctrl0)
        Dim __ctrl1 as global.DevExpress.Web.ASPxCloudControl.RankProperties = __BuildControl__control26()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 as global.DevExpress.Web.ASPxCloudControl.RankProperties = __BuildControl__control27()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 as global.DevExpress.Web.ASPxCloudControl.RankProperties = __BuildControl__control28()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 as global.DevExpress.Web.ASPxCloudControl.RankProperties = __BuildControl__control29()
        __ctrl.Add(__ctrl4)
    End Sub

    '''<summary>
    '''__BuildControl__control30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control30(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.DisabledStyle)
        ' With equal red, green and blue components, disabled text turns a neutral gray, with no
        ' orange tint.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(Integer.Parse("171"),Integer.Parse("171"),Integer.Parse("171"))
    End Sub

    '''<summary>
    '''__BuildControl__control23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control23(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl

        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        ' MaxColor and MinColor repeat the colors of the last and first ranks. Keep them in step
        ' with control29 and control25 when changing the palette.
        __ctrl.MaxColor = System.Drawing.Color.FromArgb(Integer.Parse("146"),Integer.Parse("17"),Integer.Parse("14"))
        __ctrl.CssPostfix = "SoftOrange"
        ' The spacer font size of 20px is the same as the third rank's font size in control27.
        __ctrl.SpacerFontSize = new System.Web.UI.WebControls.FontUnit(new System.Web.UI.WebControls.Unit(20, System.Web.UI.WebControls.UnitType.Pixel))
        __ctrl.MinColor = System.Drawing.Color.FromArgb(Integer.Parse("229"),Integer.Parse("181"),Integer.Parse("171"))
        ' Clear empties whatever the collection already holds. After control24 runs, it then
        ' contains exactly the five ranks added there; without Clear, those Add calls would append
        ' after any existing entries.
        __ctrl.RankProperties.Clear()
        __BuildControl__control24(__ctrl.RankProperties)
        ' The disabled style helper sets only the foreground color; every other disabled-style
        ' property is left as it was.
        __BuildControl__control30(__ctrl.DisabledStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control34(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.Paddings)
        ' Only the left padding of the error text is set, to 4px. The other sides keep whatever
        ' values they already had.
        __ctrl.PaddingLeft = CType(4,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control33(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' The image spacing matches the 4px left padding. This ColorEdit chain (control32 to
        ' control33 to control34) is repeated for the combo box and the date edit, so a uniform
        ' change must be made in all three copies.
        __ctrl.ImageSpacing = CType(4,System.Web.UI.WebControls.Unit)
        __BuildControl__control34(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''__BuildControl__control32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control32(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' The validation-settings helper does nothing itself except pass its ErrorFrameStyle on to
        ' the next helper.
        __BuildControl__control33(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control35(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.EditButtonStyle)
        ' Cursor takes a CSS cursor keyword as a string, and the button width is 11px. The combo
        ' box and date edit builders repeat this same pair of values in their own helpers.
        __ctrl.Cursor = "pointer"
        __ctrl.Width = CType(11,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control31(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxEditors.ASPxColorEdit

        ' The color editor gets the theme strings, then its validation chain, then its button
        ' style. Each helper changes a different sub-object, so their order has no effect on the
        ' result.
        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxEditors.ASPxColorEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        __BuildControl__control32(__ctrl.ValidationSettings)
        __BuildControl__control35(__ctrl.ButtonStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control39(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.Paddings)
        ' This is the combo box's copy of the 4px left error-text padding. It is separate from the
        ' ColorEdit copy in control34, so changing one does not change the other.
        __ctrl.PaddingLeft = CType(4,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control38(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' This is the combo box's error-frame image spacing of 4px, kept in a helper separate from
        ' the ColorEdit and DateEdit chains.
        __ctrl.ImageSpacing = CType(4,System.Web.UI.WebControls.Unit)
        __BuildControl__control39(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''__BuildControl__control37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control37(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __BuildControl__control38(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control40(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.EditButtonStyle)
        ' These are the combo box button settings, identical in value to control35 but kept in
        ' their own helper.
        __ctrl.Cursor = "pointer"
        __ctrl.Width = CType(11,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control41(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The combo box loading image comes from the Editors subfolder, the same file as the
        ' captcha's loading image.
        __ctrl.Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxEditors.ASPxComboBox

        ' The combo box is the only editor builder here that also sets a loading-panel position
        ' and image, in addition to its validation and button styles.
        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxEditors.ASPxComboBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.LoadingPanelImagePosition = global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        ' Validation settings, button style and loading image are three separate sub-objects. Each
        ' helper touches only its own sub-object.
        __BuildControl__control37(__ctrl.ValidationSettings)
        __BuildControl__control40(__ctrl.ButtonStyle)
        __BuildControl__control41(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control43(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The data view uses the Web subfolder's loading image, like the callback panel and dock
        ' panel.
        __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control44(ByVal __ctrl As global.DevExpress.Web.ASPxDataView.DataViewPagerSettings)
        ' The format string holds only the {0} placeholder, so the current-page text shows the
        ' page number alone, with no surrounding words.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxDataView.ASPxDataView

        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxDataView.ASPxDataView)
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.LoadingPanelImagePosition = global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        ' Setting the pager panel spacing to zero leaves no gap between the pager and the items.
        __ctrl.PagerPanelSpacing = CType(0,System.Web.UI.WebControls.Unit)
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __BuildControl__control43(__ctrl.LoadingPanelImage)
        ' The loading image URL and the pager format go to two different sub-objects of the data
        ' view.
        __BuildControl__control44(__ctrl.PagerSettings)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control48(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.Paddings)
        ' This is the third copy of the 4px left error-text padding, belonging to the date edit
        ' chain (control46 to control47 to control48).
        __ctrl.PaddingLeft = CType(4,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control47(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = CType(4,System.Web.UI.WebControls.Unit)
        __BuildControl__control48(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control46(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __BuildControl__control47(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control49(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.EditButtonStyle)
        __ctrl.Cursor = "pointer"
        ' The date edit's button width and cursor are the same as those of the color editor and
        ' combo box.
        __ctrl.Width = CType(11,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control51(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The drop-down calendar footer gets 17px spacing. Its header, set next, gets only 1px.
        __ctrl.Spacing = CType(17,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control52(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The header uses 1px spacing, against the footer's 17px. The date navigator repeats the
        ' same pair in control55 and control56.
        __ctrl.Spacing = CType(1,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control50(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        ' The footer and header are separate style objects, and each helper sets only its own
        ' object.
        __BuildControl__control51(__ctrl.FooterStyle)
        __BuildControl__control52(__ctrl.HeaderStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxEditors.ASPxDateEdit

        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxEditors.ASPxDateEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        __BuildControl__control46(__ctrl.ValidationSettings)
        __BuildControl__control49(__ctrl.ButtonStyle)
        ' The calendar shown by the date edit is configured through CalendarProperties, not
        ' through the standalone calendar's FooterStyle and HeaderStyle used in control7.
        __BuildControl__control50(__ctrl.CalendarProperties)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control55(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The date navigator's footer spacing of 17px copies control51. The two are independent,
        ' so keep them equal by hand if the look should match.
        __ctrl.Spacing = CType(17,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control56(ByVal __ctrl As global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = CType(1,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control54(ByVal __ctrl As global.DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        ' The date navigator keeps its calendar styles under Properties, which is why it has its
        ' own footer and header helpers.
        __BuildControl__control55(__ctrl.FooterStyle)
        __BuildControl__control56(__ctrl.HeaderStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator

        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        ' The theme strings are set on the navigator itself, and the header and footer spacing go
        ' through its Properties object.
        __BuildControl__control54(__ctrl.Properties)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control59(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' The dock panel's loading image comes from the Web subfolder.
        __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control58(ByVal __ctrl As global.DevExpress.Web.ASPxPopupControl.PopupControlImages)
        ' Here the sprite path lives on the Images sub-object, because the dock panel builder sets
        ' no theme strings on the control itself.
        __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        __BuildControl__control59(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control60(ByVal __ctrl As global.DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        ' The CSS path and postfix are placed on the Styles sub-object rather than on the panel.
        ' Together with control58, this covers the same three theme strings other builders set
        ' directly.
        __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        __ctrl.CssPostfix = "SoftOrange"
    End Sub

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57(ByVal ctrl as global.System.Web.UI.Control) as Global.System.Web.UI.Control
        Dim __ctrl as global.DevExpress.Web.ASPxDocking.ASPxDockPanel

        __ctrl = CType(ctrl,global.DevExpress.Web.ASPxDocking.ASPxDockPanel)
        ' The dock panel's only direct setting is the loading image position. Everything else
        ' reaches it through Images and Styles.
        __ctrl.LoadingPanelImagePosition = global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __BuildControl__control58(__ctrl.Images)
        __BuildControl__control60(__ctrl.Styles)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control62(ByVal __ctrl As global.DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        ' The toolbar pane of the document viewer's splitter is given a height of 33px.
        __ctrl.ToolbarPaneHeight = CType(33,System.Web.UI.WebControls.Unit)
    End Sub

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control63(ByVal __ctrl As global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This points at the Web subfolder's Loading.gif, the same URL used in control17,
        ' control43 and control59.
        __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
    End Sub

End Class
End Namespace
