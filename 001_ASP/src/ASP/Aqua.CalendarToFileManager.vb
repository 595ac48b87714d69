Namespace ASP
Partial Public Class Aqua
    Inherits System.Web.UI.PageTheme

    '''<summary>
    '''__BuildControl__control15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control15(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        ' Gives the loading panel an 8px gap between its image and its text. This is the only
        ' value set on LoadingPanelStyle in this class, and control7 hands the calendar's
        ' LoadingPanelStyle to this helper as its last step.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control7(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Takes the control as the base Control type and returns it, which is the shape of
        ' PageTheme's ControlSkinDelegate. The narrowing cast below is the only way the typed
        ' calendar properties become reachable.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCalendar

        ' CType throws InvalidCastException when ctrl is neither an ASPxCalendar nor a subclass of
        ' it. A Nothing argument casts to Nothing and then fails with NullReferenceException on
        ' the first property set below.
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxCalendar)

        ' The ~ resolves to the application root. This code never formats the {0} placeholder; it
        ' is stored as written, and the same pattern appears unchanged in every builder here.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' Every line in this class that sets CssFilePath is paired with CssPostfix = "Aqua". If
        ' the theme folder or name changes, both must be edited to keep them in step.
        __ctrl.CssPostfix = "Aqua"
        ' Each nested style or settings object is read through its property and passed to a
        ' helper. The helper sets values on the object it receives and returns nothing, so its
        ' effect lives in that object.
        Me.__BuildControl__control8(__ctrl.FooterStyle)
        Me.__BuildControl__control9(__ctrl.HeaderStyle)
        Me.__BuildControl__control10(__ctrl.ValidationSettings)
        Me.__BuildControl__control13(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control14(__ctrl.SettingsLoadingPanel)
        ' The six calls each receive a different property of the calendar: footer, header,
        ' validation, loading image, loading settings and loading style. Because no two helpers
        ' share a target, their relative order does not decide which value wins.
        Me.__BuildControl__control15(__ctrl.LoadingPanelStyle)

        ' Returns the same instance it was given, now configured, not a new control. A caller that
        ' keeps the return value and one that keeps its own reference see the same object.
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control17(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' App-relative image path. The Web folder's Loading.gif serves the callback panel, data
        ' view, dock panel, document viewer and file manager, while the captcha, combo box and
        ' filter control images use Editors/Loading.gif.
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control16(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Configures the callback panel with the shared stylesheet pair and a right-hand image
        ' position. Through control17 it also sets the loading image URL; no validation or spacing
        ' values are involved.
        Dim __ctrl As Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)

        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' ImagePosition.Right puts the loading image to the right of its text. The combo box, data
        ' view and dock panel builders set the same value, and control69 sets it on a
        ' SettingsLoadingPanel.
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        ' LoadingPanelImage is configured only after the position is set, but the two touch
        ' different properties, so swapping these lines would not change the result.
        Me.__BuildControl__control17(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control19(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)

        ' Border width for the generated challenge image. Without it, the BorderColor set below
        ' would have no border to colour.
        __ctrl.BorderWidth = 1
        ' The three-argument FromArgb builds an opaque colour (alpha 255) from red, green and
        ' blue, here 66, 103, 152. The inner CType to Byte makes any constant outside 0–255 a
        ' compile error before it is widened back to the Integer that FromArgb takes.
        __ctrl.ForegroundColor = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(103, Byte), Integer), CType(CType(152, Byte), Integer))
        ' The background 242, 248, 255 is far lighter than the 66, 103, 152 foreground in every
        ' channel. That gap is what keeps the challenge text readable; narrowing it lowers
        ' contrast.
        __ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        ' The border 174, 202, 240 lies between foreground and background in each channel: red 66
        ' < 174 < 242, green 103 < 202 < 248, blue 152 < 240 < 255.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(202, Byte), Integer), CType(CType(240, Byte), Integer))
    End Sub

    '''<summary>
    '''__BuildControl__control20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control20(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' The captcha takes its loading image from the Editors folder, not the Web folder used by
        ' the callback panel.
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control18(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Sets the stylesheet and sprite paths directly, then configures two image sub-objects.
        ' control19 colours the challenge image and control20 sets the loading image.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCaptcha

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxCaptcha)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' ChallengeImage and LoadingPanelImage are separate objects, so the colours set on the
        ' challenge image do not reach the loading image.
        Me.__BuildControl__control19(__ctrl.ChallengeImage)
        Me.__BuildControl__control20(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control21(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Configures the checkbox without any helper calls; every setting is made right here.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCheckBox

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxCheckBox)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        ' The 2px gap between box and caption equals the checkbox list's TextSpacing below. The
        ' two stay visually matched only while both values are edited together.
        __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control22(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Same four settings as the single checkbox builder, applied to ASPxCheckBoxList. The cast
        ' fails if a plain ASPxCheckBox is passed here.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control24(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.DisabledStyle)

        ' Equal red, green and blue (166 each) give a neutral grey. It is the text colour applied
        ' through the cloud control's DisabledStyle.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
    End Sub

    '''<summary>
    '''__BuildControl__control23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control23(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Sets the cloud control's colour range directly, and passes its disabled style to
        ' control24 for the grey text.
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl)

        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' MaxColor 63, 122, 190 and MinColor 190, 218, 255 are the two ends of the colour range.
        ' ValueColor repeats the MinColor triple and ItemBeginEndTextColor repeats the MaxColor
        ' triple, so each end has a twin that must change with it to stay equal.
        __ctrl.MaxColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(190, Byte), Integer))
        __ctrl.MinColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        __ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(255, Byte), Integer))
        __ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(190, Byte), Integer))
        ' DisabledStyle is handled last and only affects the disabled state, so it does not
        ' interact with the range colours above.
        Me.__BuildControl__control24(__ctrl.DisabledStyle)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control28(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        ' Indents error text 4px on the left. The colour edit, combo box, date edit and drop-down
        ' edit chains each set this same 4px through their own helpers (control28, control32,
        ' control43, control58).
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control27(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        ' Sets the error frame's image spacing to 4px first. Then its ErrorTextPaddings object
        ' goes to control28 for the left padding.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control28(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''__BuildControl__control26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control26(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)

        ' Sets nothing on ValidationSettings itself and only passes ErrorFrameStyle down. That
        ' makes the chain control25 → control26 → control27 → control28.
        Me.__BuildControl__control27(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control25(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Colour edit skin: the shared stylesheet pair plus the validation error-frame chain. It
        ' has no loading image and no position setting.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxColorEdit

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxColorEdit)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        Me.__BuildControl__control26(__ctrl.ValidationSettings)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control32(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        ' An independent copy of control28's 4px padding. Editing one copy leaves the other chains
        ' unchanged.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control31(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        ' Mirrors control27 for the combo box's error frame: 4px image spacing, then padding via
        ' control32.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control32(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''__BuildControl__control30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control30(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)

        ' Like control26, it only forwards ErrorFrameStyle, here for the combo box chain.
        Me.__BuildControl__control31(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control33(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' Combo box loading image, from the Editors folder.
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control29(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' The combo box combines two independent branches: the validation chain control30 →
        ' control31 → control32, and the loading image set by control33.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxComboBox

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxComboBox)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' This position setting is independent of the URL set by control33, so either can be
        ' changed alone.
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        Me.__BuildControl__control30(__ctrl.ValidationSettings)
        Me.__BuildControl__control33(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control35(ByVal __ctrl As Global.DevExpress.Web.ASPxDataView.DataViewPagerSettings)

        ' A format holding only {0} shows the current page number with no surrounding text, so
        ' page 3 displays as "3".
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    '''<summary>
    '''__BuildControl__control36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control36(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control34(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Sets spacing, paths and image position on the data view directly. It then delegates
        ' pager text to control35 and the loading image to control36.
        Dim __ctrl As Global.DevExpress.Web.ASPxDataView.ASPxDataView

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxDataView.ASPxDataView)

        ' Items are spaced 23px apart, while the pager panel below gets 0px. Unit(0, Pixel) is an
        ' explicit zero, which is not the same as an empty Unit left unset.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(23, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        ' PagerSettings and LoadingPanelImage are separate objects, so these two calls can run in
        ' either order.
        Me.__BuildControl__control35(__ctrl.PagerSettings)
        Me.__BuildControl__control36(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control39(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        ' Calendar footer spacing is 17px and header spacing is 1px (control40). control46 and
        ' control47 repeat the same 17/1 pair for the date navigator.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control40(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control38(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.DateEditCalendarProperties)

        ' Footer and header are both CalendarHeaderFooterStyle objects but take different
        ' spacings, 17 and 1, so each has its own helper call.
        Me.__BuildControl__control39(__ctrl.FooterStyle)
        Me.__BuildControl__control40(__ctrl.HeaderStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control43(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        ' The date edit's copy of the 4px error-text padding.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control42(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        ' Date edit error frame: 4px image spacing, then padding via control43.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control43(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control41(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)

        ' Forwards only ErrorFrameStyle for the date edit chain control41 → control42 → control43.
        Me.__BuildControl__control42(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control37(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' The date edit has two branches. CalendarProperties sets the drop-down calendar's header
        ' and footer spacing, and ValidationSettings sets the error frame. Neither branch reads
        ' the other.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxDateEdit

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxDateEdit)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        ' The calendar branch runs through control38, which has the same 17/1 spacings as the
        ' standalone ASPxCalendar would need if it used the same values.
        Me.__BuildControl__control38(__ctrl.CalendarProperties)
        Me.__BuildControl__control41(__ctrl.ValidationSettings)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control46(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        ' The date navigator's footer spacing, the same 17px as control39.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(17, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control47(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        ' The date navigator's header spacing, the same 1px as control40.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control45(ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.DateNavigatorProperties)

        ' Reaches the header and footer styles through DateNavigatorProperties, not through the
        ' navigator control itself.
        Me.__BuildControl__control46(__ctrl.FooterStyle)
        Me.__BuildControl__control47(__ctrl.HeaderStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Sets the stylesheet pair and sprite path on the navigator directly, then passes its
        ' Properties to control45.
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator)

        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control45(__ctrl.Properties)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control50(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' Dock panel loading image, reached through PopupControlImages.LoadingPanel rather than a
        ' LoadingPanelImage property.
        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control49(ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlImages)

        ' The dock panel builder sets no sprite or stylesheet path on the panel itself. The sprite
        ' path arrives here on the Images object, and the stylesheet pair arrives in control51.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control50(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control51(ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlStyles)

        ' The dock panel's stylesheet pair is set on its Styles object, not on the control.
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
    End Sub

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control48(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Only the image position is set on the dock panel directly. Everything else goes through
        ' the Images and Styles sub-objects in the two calls below.
        Dim __ctrl As Global.DevExpress.Web.ASPxDocking.ASPxDockPanel

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxDocking.ASPxDockPanel)

        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        Me.__BuildControl__control49(__ctrl.Images)
        Me.__BuildControl__control51(__ctrl.Styles)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control53(ByVal __ctrl As Global.DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)

        ' Fixes the document viewer's toolbar pane in the splitter styles at 28px high.
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(28, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control54(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Aqua/Web/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Sets the viewer's stylesheet pair and sprite path, then its splitter toolbar height
        ' (control53) and loading image (control54).
        Dim __ctrl As Global.DevExpress.XtraReports.Web.ASPxDocumentViewer

        __ctrl = CType(ctrl, Global.DevExpress.XtraReports.Web.ASPxDocumentViewer)

        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control53(__ctrl.StylesSplitter)
        Me.__BuildControl__control54(__ctrl.LoadingPanelImage)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control58(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)

        ' The drop-down edit's copy of the 4px error-text padding.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control57(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        ' Drop-down edit error frame: 4px image spacing, then padding via control58.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control58(__ctrl.ErrorTextPaddings)
    End Sub

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control56(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)

        ' Forwards only ErrorFrameStyle, completing the chain control55 → control56 → control57 →
        ' control58.
        Me.__BuildControl__control57(__ctrl.ErrorFrameStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        ' Drop-down edit skin: the shared stylesheet pair plus the validation chain. It has no
        ' loading image.
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
        Me.__BuildControl__control56(__ctrl.ValidationSettings)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control60(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerStyles)

        ' The file manager gets its stylesheet pair through its Styles object, since control59
        ' sets nothing on the control directly.
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
    End Sub

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control61(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerImages)

        ' Sets the images directly, with no further helpers. The general loading image comes from
        ' the Web folder, and a separate tvNodeLoading.gif is used for the folder container node
        ' loading panel.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/Aqua/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Aqua/Web/tvNodeLoading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control63(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' The sprite class names include the _Aqua suffix written out in full. They do not follow
        ' CssPostfix, so a theme rename has to edit them as well.
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_Aqua"
    End Sub

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control64(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' The inactive header filter uses the same naming pattern as the active one above, without
        ' "Active".
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_Aqua"
    End Sub

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)

        ' The active and inactive header filter images are separate ImageProperties objects, each
        ' given its own sprite class.
        Me.__BuildControl__control63(__ctrl.HeaderActiveFilter)
        Me.__BuildControl__control64(__ctrl.HeaderFilter)
    End Sub

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control

        Dim __ctrl As Global.DevExpress.Web.ASPxFileManager.ASPxFileManager

        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxFileManager.ASPxFileManager)

        ' The file manager is configured only through three sub-objects, Styles, Images and
        ' ImagesDetailsView, each handled by its own helper.
        Me.__BuildControl__control60(__ctrl.Styles)
        Me.__BuildControl__control61(__ctrl.Images)
        Me.__BuildControl__control62(__ctrl.ImagesDetailsView)

        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control67(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)

        ' Filter control loading image, from the Editors folder.
        __ctrl.Url = "~/App_Themes/Aqua/Editors/Loading.gif"
    End Sub

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control66(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.FilterControlImages)

        ' Sets the sprite path on FilterControlImages, then the loading image through control67.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Aqua/{0}/sprite.css"
        Me.__BuildControl__control67(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.FilterControlStyles)

        ' The filter control's stylesheet pair is set on its Styles object, the same way as the
        ' dock panel and file manager.
        __ctrl.CssFilePath = "~/App_Themes/Aqua/{0}/styles.css"
        __ctrl.CssPostfix = "Aqua"
    End Sub

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control69(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.SettingsLoadingPanel)

        ' Sets only the image position on a SettingsLoadingPanel object, with the same Right value
        ' the other builders give their loading images.
        __ctrl.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
    End Sub

End Class
End Namespace
