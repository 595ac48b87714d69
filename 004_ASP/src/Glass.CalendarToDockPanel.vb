Namespace ASP
Partial Public Class Glass
    Inherits System.Web.UI.PageTheme

    '''<summary>
    '''__BuildControl__control14 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' Gives the calendar's fast-navigation footer 4 pixels of spacing; a Unit built with
        ' UnitType.Pixel renders as "4px". This sub sets a field on the style object it is handed
        ' and assigns nothing back, so it must receive the live FastNavFooterStyle instance.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control15 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Points the calendar's loading-panel image at the Web subfolder of the Glass theme; the
        ' leading "~/" is resolved against the application root, not the page's folder.
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    
    End Sub

    '''<summary>
    '''__BuildControl__control7 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control7(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Declares the typed local that the incoming Control is narrowed to, so the
        ' calendar-specific properties below can be reached.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar
        ' CType throws InvalidCastException if ctrl is not an ASPxCalendar or a subclass of it. If
        ' ctrl is Nothing, the cast yields Nothing and the next line fails with
        ' NullReferenceException.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCalendar)
        ' The {0} in the path is a format placeholder that the control fills in, not this code.
        ' The same pattern string is reused by every editor builder in this class.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        ' CssPostfix "Glass" ties the control's class names to the rules loaded from the
        ' styles.css path above. The two values are set together in every builder here and should
        ' be changed together.
        __ctrl.CssPostfix = "Glass"
        ' Sprite sheet path, using the same {0} placeholder convention as CssFilePath.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' The nested builders run in a fixed order: validation settings, header, footer, fast-nav
        ' style, fast-nav footer, then loading image. Each one receives a sub-object read from the
        ' calendar's properties and configures it in place.
        Me.__BuildControl__control8(__ctrl.ValidationSettings)
        Me.__BuildControl__control11(__ctrl.HeaderStyle)
        Me.__BuildControl__control12(__ctrl.FooterStyle)
        Me.__BuildControl__control13(__ctrl.FastNavStyle)
        ' The fast-nav footer gets the same 4px spacing that the date editors later give their
        ' calendar footers.
        Me.__BuildControl__control14(__ctrl.FastNavFooterStyle)
        Me.__BuildControl__control15(__ctrl.LoadingPanelImage)
        ' Returns the same instance it was given, now styled. The Control-in, Control-out
        ' signature matches System.Web.UI.ControlSkinDelegate, so all the control-level builders
        ' in this class share one shape.
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control17 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control17(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading image for the callback panel, using the same Web/Loading.gif as the calendar and
        ' data view. The captcha and combo box instead take theirs from the Editors subfolder.
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    
    End Sub

    '''<summary>
    '''__BuildControl__control16 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control16(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows the skinned control to ASPxCallbackPanel; a mismatched type throws
        ' InvalidCastException here, before any property is touched.
        Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' The only nested step for the callback panel is its loading image. No sprite path is set
        ' for this control, unlike the editors.
        Me.__BuildControl__control17(__ctrl.LoadingPanelImage)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control20 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control20(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)
        ' Background image drawn behind the captcha challenge, taken from the Editors subfolder of
        ' the theme.
        __ctrl.ImageUrl = "~/App_Themes/Glass/Editors/caChallengeImageBack.png"
    
    End Sub

    '''<summary>
    '''__BuildControl__control19 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control19(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        ' A 1-pixel border around the challenge image; the colour comes two lines below.
        __ctrl.BorderWidth = 1
        ' Color.FromArgb with three channels gives an opaque colour (alpha 255), here RGB
        ' 135,184,199. The inner Byte casts keep each literal within 0–255 before it is widened
        ' back to Integer.
        __ctrl.ForegroundColor = System.Drawing.Color.FromArgb(CType(CType(135,Byte),Integer), CType(CType(184,Byte),Integer), CType(CType(199,Byte),Integer))
        ' A transparent background lets the background image set just below show through behind
        ' the challenge text.
        __ctrl.BackgroundColor = System.Drawing.Color.Transparent
        ' The border reuses exactly the foreground RGB 135,184,199, so text and frame match.
        ' Changing one without the other breaks that pairing.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(135,Byte),Integer), CType(CType(184,Byte),Integer), CType(CType(199,Byte),Integer))
        ' Called after the colours are set; it only touches the nested BackgroundImage object, so
        ' the order relative to the lines above does not affect the result.
        Me.__BuildControl__control20(__ctrl.BackgroundImage)
    
    End Sub

    '''<summary>
    '''__BuildControl__control21 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control21(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Editors/Loading.gif"
    
    End Sub

    '''<summary>
    '''__BuildControl__control18 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control18(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxCaptcha. Its CSS and sprite paths follow the same {0} pattern as the
        ' other editors, only assigned in a different order, which has no effect on the outcome.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCaptcha)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        ' Styles the challenge picture: border, colours and background image, via control19 and
        ' then control20.
        Me.__BuildControl__control19(__ctrl.ChallengeImage)
        ' The captcha's loading image comes from the Editors subfolder rather than Web.
        Me.__BuildControl__control21(__ctrl.LoadingPanelImage)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control22 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control22(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' A check box needs only the three shared theme settings and no nested builders.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control23 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxCheckBoxList. It sets the same three theme settings as the check box plus
        ' CssClass.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' Only the check box list also sets CssClass to "Glass". Its postfix and class therefore
        ' both carry the theme name, whereas the single check box relies on the postfix alone.
        __ctrl.CssClass = "Glass"
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control26 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control26() As DevExpress.Web.ASPxCloudControl.RankProperties
        ' Builds a brand-new RankProperties instead of configuring an existing one. This is why it
        ' takes no argument and returns the object for the caller to add to a collection.
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        ' Rank 1 colour, RGB 180,207,236. It is identical to the cloud control's MinColor set in
        ' control24, so the lowest rank and the minimum colour agree.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(236,Byte),Integer))
        ' FontUnit wraps a pixel Unit, so rank 1 text renders at 10px, the smallest of the eight
        ' sizes.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control27 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control27() As DevExpress.Web.ASPxCloudControl.RankProperties
        ' Rank 2 entry, built the same way as rank 1 and returned unattached.
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(173,Byte),Integer), CType(CType(204,Byte),Integer), CType(CType(234,Byte),Integer))
        ' Rank 2 is 13px with colour RGB 173,204,234, a step up from rank 1's 10px.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(13, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control28 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control28() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(118,Byte),Integer), CType(CType(165,Byte),Integer), CType(CType(216,Byte),Integer))
        ' Rank 3 is 16px. Across ranks 1–8 the sizes run 10, 13, 16, 21, 25, 25, 27, 28, never
        ' decreasing.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control29 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control29() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(108,Byte),Integer), CType(CType(159,Byte),Integer), CType(CType(213,Byte),Integer))
        ' Rank 4 is 21px, the largest single jump in the sequence (16 to 21).
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control30 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control30() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(99,Byte),Integer), CType(CType(153,Byte),Integer), CType(CType(211,Byte),Integer))
        ' Rank 5 is 25px; the colour below is RGB 99,153,211.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control31 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control31() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(89,Byte),Integer), CType(CType(147,Byte),Integer), CType(CType(208,Byte),Integer))
        ' Rank 6 repeats rank 5's 25px size. Only its colour, RGB 89,147,208, sets it apart from
        ' rank 5.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control32 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control32() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30,Byte),Integer), CType(CType(139,Byte),Integer), CType(CType(191,Byte),Integer))
        ' Rank 7 is 27px with RGB 30,139,191. Its red channel is the lowest of all eight ranks,
        ' lower even than rank 8's 82.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(27, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control33 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control33() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82,Byte),Integer), CType(CType(135,Byte),Integer), CType(CType(194,Byte),Integer))
        ' Rank 8, the last entry, is 28px with RGB 82,135,194.
        __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(28, System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control25 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
        ' Fills the passed collection with eight entries in the fixed order control26 through
        ' control33, so collection index 0 holds the 10px entry and index 7 the 28px one.
        ' Reordering these calls reorders the ranks.
        Dim __child1 As DevExpress.Web.ASPxCloudControl.RankProperties
        ' Calls the parameterless builder through Me without parentheses; VB treats this as a
        ' method call and stores the fresh RankProperties it returns.
        __child1 = Me.__BuildControl__control26
        __ctrl.Add(__child1)
        Dim __child2 As DevExpress.Web.ASPxCloudControl.RankProperties
        __child2 = Me.__BuildControl__control27
        __ctrl.Add(__child2)
        Dim __child3 As DevExpress.Web.ASPxCloudControl.RankProperties
        __child3 = Me.__BuildControl__control28
        __ctrl.Add(__child3)
        Dim __child4 As DevExpress.Web.ASPxCloudControl.RankProperties
        __child4 = Me.__BuildControl__control29
        __ctrl.Add(__child4)
        Dim __child5 As DevExpress.Web.ASPxCloudControl.RankProperties
        __child5 = Me.__BuildControl__control30
        __ctrl.Add(__child5)
        Dim __child6 As DevExpress.Web.ASPxCloudControl.RankProperties
        __child6 = Me.__BuildControl__control31
        __ctrl.Add(__child6)
        Dim __child7 As DevExpress.Web.ASPxCloudControl.RankProperties
        __child7 = Me.__BuildControl__control32
        __ctrl.Add(__child7)
        Dim __child8 As DevExpress.Web.ASPxCloudControl.RankProperties
        __child8 = Me.__BuildControl__control33
        ' After this eighth Add, the collection has gained exactly eight entries. It ends with
        ' eight in total only because the caller clears it first.
        __ctrl.Add(__child8)
    
    End Sub

    '''<summary>
    '''__BuildControl__control34 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control34(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        ' Disabled cloud items are drawn in RGB 147,161,164.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(147,Byte),Integer), CType(CType(161,Byte),Integer), CType(CType(164,Byte),Integer))
    
    End Sub

    '''<summary>
    '''__BuildControl__control24 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control24(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxCloudControl. Its colour range and rank list are configured here rather
        ' than in CSS.
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        ' MaxColor RGB 6,138,184 marks the top of the colour range; MinColor two lines below marks
        ' the bottom.
        __ctrl.MaxColor = System.Drawing.Color.FromArgb(CType(CType(6,Byte),Integer), CType(CType(138,Byte),Integer), CType(CType(184,Byte),Integer))
        __ctrl.CssPostfix = "Glass"
        ' MinColor RGB 180,207,236 matches rank 1's ForeColor exactly.
        __ctrl.MinColor = System.Drawing.Color.FromArgb(CType(CType(180,Byte),Integer), CType(CType(207,Byte),Integer), CType(CType(236,Byte),Integer))
        ' Left-aligns the cloud's items.
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        ' Clear must come before control25. Without it, the eight theme ranks would be appended
        ' after whatever entries the collection already held, and the count and ordering would
        ' differ.
        __ctrl.RankProperties.Clear
        ' Repopulates the just-emptied collection with the eight ranks, in order from 10px to
        ' 28px.
        Me.__BuildControl__control25(__ctrl.RankProperties)
        ' Disabled styling is applied last. It is independent of the rank list, so its position
        ' here is not significant.
        Me.__BuildControl__control34(__ctrl.DisabledStyle)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control38 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Adds 4px of left padding to the error text, separating it from the error image.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control37 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' 4px between the error image and its text. The same 4px appears in the error text padding
        ' set by control38.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        ' Calls the nested builder without Me, which in VB resolves to the same instance method.
        __BuildControl__control38(__ctrl.ErrorTextPaddings)
    
    End Sub

    '''<summary>
    '''__BuildControl__control36 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        ' Validation settings are only reached to style their error frame. Nothing about
        ' validation rules is set here.
        __BuildControl__control37(__ctrl.ErrorFrameStyle)
    
    End Sub

    '''<summary>
    '''__BuildControl__control35 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control35(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxColorEdit, then applies the shared paths, the postfix and the validation
        ' error-frame chain (control36, control37, control38).
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxColorEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' Starts the three-level chain: ValidationSettings, then ErrorFrameStyle, then
        ' ErrorTextPaddings.
        __BuildControl__control36(__ctrl.ValidationSettings)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control42 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control42(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Same 4px left padding as control38, here for the combo box's error text.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control41 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' The combo box's error frame gets the same 4px image spacing as the colour editor.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control42(__ctrl.ErrorTextPaddings)
    
    End Sub

    '''<summary>
    '''__BuildControl__control40 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        ' Forwards to the error-frame builder for the combo box.
        __BuildControl__control41(__ctrl.ErrorFrameStyle)
    
    End Sub

    '''<summary>
    '''__BuildControl__control43 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The combo box's loading image comes from the Editors subfolder, like the captcha's.
        __ctrl.Url = "~/App_Themes/Glass/Editors/Loading.gif"
    
    End Sub

    '''<summary>
    '''__BuildControl__control39 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control39(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxComboBox. Beyond the shared settings it has two nested steps: validation
        ' styling and the loading image.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxComboBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' Runs the combo box's own copy of the validation error-frame chain (control40, control41,
        ' control42).
        Me.__BuildControl__control40(__ctrl.ValidationSettings)
        Me.__BuildControl__control43(__ctrl.LoadingPanelImage)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control45 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The data view's loading image comes from the Web subfolder.
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    
    End Sub

    '''<summary>
    '''__BuildControl__control44 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control44(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxDataView, which sets two spacing values besides the shared theme
        ' settings.
        Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView
        __ctrl = CType(ctrl,DevExpress.Web.ASPxDataView.ASPxDataView)
        ' 5px of space between data view items.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        ' A zero-width Unit still carries the Pixel type, so it renders as "0px" and explicitly
        ' removes any space around the pager panel.
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "Glass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control45(__ctrl.LoadingPanelImage)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control48 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The drop-down calendar's footer gets 4px of spacing, matching the standalone calendar's
        ' fast-nav footer.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control49 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The header gets only 1px, versus 4px for the footer; the date navigator below uses the
        ' same 4 and 1 split.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control47 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        ' Footer is set before header here. Each call touches a separate style object, so the
        ' order does not change the result.
        Me.__BuildControl__control48(__ctrl.FooterStyle)
        Me.__BuildControl__control49(__ctrl.HeaderStyle)
    
    End Sub

    '''<summary>
    '''__BuildControl__control52 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' 4px left padding for the date editor's error text, consistent with the other editors.
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control51 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' Same 4px image spacing as the colour editor and combo box error frames.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control52(__ctrl.ErrorTextPaddings)
    
    End Sub

    '''<summary>
    '''__BuildControl__control50 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        ' Forwards to the date editor's error-frame builder.
        __BuildControl__control51(__ctrl.ErrorFrameStyle)
    
    End Sub

    '''<summary>
    '''__BuildControl__control46 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control46(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxDateEdit. It styles both its pop-up calendar and its validation frame.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDateEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        ' The embedded calendar is styled through CalendarProperties, not through the standalone
        ' calendar builder, so changes to control7 do not reach it.
        Me.__BuildControl__control47(__ctrl.CalendarProperties)
        ' Validation styling runs after the calendar properties.
        Me.__BuildControl__control50(__ctrl.ValidationSettings)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control55 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The date navigator's footer spacing, 4px, mirrors control48.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control56 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The date navigator's header spacing, 1px, mirrors control49.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control54 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        ' Applies the footer and header spacing to the navigator's Properties object.
        Me.__BuildControl__control55(__ctrl.FooterStyle)
        Me.__BuildControl__control56(__ctrl.HeaderStyle)
    
    End Sub

    '''<summary>
    '''__BuildControl__control53 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control53(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxDateNavigator from the scheduler namespace. It follows the same theme
        ' pattern as the editors.
        Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator
        __ctrl = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' The navigator keeps its calendar styles under Properties rather than on the control
        ' itself, so the spacing is set one level down.
        Me.__BuildControl__control54(__ctrl.Properties)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control59 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control59(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The dock panel's loading image comes from the Web subfolder.
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    
    End Sub

    '''<summary>
    '''__BuildControl__control58 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
        ' The dock panel keeps its sprite path on its Images object instead of on the control.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        ' The loading image is reached through Images.LoadingPanel, one level deeper than the
        ' other controls' LoadingPanelImage.
        Me.__BuildControl__control59(__ctrl.LoadingPanel)
    
    End Sub

    '''<summary>
    '''__BuildControl__control60 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        ' The dock panel's CSS path and postfix live on its Styles object. Together with the
        ' Images object above, this gives the same three theme settings that other controls hold
        ' directly.
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
    
    End Sub

    '''<summary>
    '''__BuildControl__control57 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control57(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' Narrows to ASPxDockPanel. It sets nothing on the control itself and delegates everything
        ' to the Images and Styles sub-objects.
        Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxDocking.ASPxDockPanel)
        ' Images first, giving the sprite path and loading image.
        Me.__BuildControl__control58(__ctrl.Images)
        ' Styles second, giving the CSS path and postfix. The two calls are independent of each
        ' other.
        Me.__BuildControl__control60(__ctrl.Styles)
        Return __ctrl
    
    End Function

    '''<summary>
    '''__BuildControl__control62 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        ' Fixes the document viewer splitter's toolbar pane at 28px; this builder sets no other
        ' property.
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(28, System.Web.UI.WebControls.UnitType.Pixel)
    
    End Sub

End Class
End Namespace
