Namespace ASP
Partial Public Class BlackGlass
    Inherits Global.System.Web.UI.PageTheme

    ''' <summary>
    ''' Applies the BlackGlass look to an ASPxCalendar and returns the same instance it was given.
    ''' CType throws InvalidCastException if a control of another type is passed. If Nothing is
    ''' passed, the first property assignment throws NullReferenceException.
    ''' DebuggerNonUserCodeAttribute makes the debugger step over this body, and every builder in
    ''' this class carries it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control5](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCalendar
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCalendar)
        ' No code here formats these path strings, so the literal {0} slot reaches the control
        ' unchanged. The same three strings are repeated in most builders below, so moving the
        ' theme folder means editing every copy.
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        ' The calendar's style, settings and image objects are read from its properties and passed
        ' on to be set in place. The calendar sees those values without any reassignment.
        Me.[__BuildControl__control6](__ctrl.FooterStyle)
        Me.[__BuildControl__control7](__ctrl.ValidationSettings)
        Me.[__BuildControl__control10](__ctrl.HeaderStyle)
        Me.[__BuildControl__control11](__ctrl.FastNavFooterStyle)
        Me.[__BuildControl__control12](__ctrl.FastNavStyle)
        Me.[__BuildControl__control13](__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Points a loading image at the Web folder's Loading.gif. Only the callback panel builder
    ''' below uses this helper. The captcha and combo box builders point at the Editors folder's
    ''' copy instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control15](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Themes an ASPxCallbackPanel with the same cast-and-return shape as the calendar builder.
    ''' Unlike the calendar it sets no sprite CSS path, only the styles path, the postfix and the
    ''' loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control14](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.[__BuildControl__control15](__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the captcha's loading image to the Editors folder's Loading.gif. The combo box gets the
    ''' same URL through its own separate helper, so the two can be changed independently.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control17](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Supplies the background picture behind the captcha's challenge text. The challenge image
    ''' builder below calls this last, after the colours are set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control19](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.BackgroundImage)
        __ctrl.ImageUrl = "~/App_Themes/BlackGlass/Editors/caChallengeImageBack.png"
    End Sub

    ''' <summary>
    ''' Styles the captcha challenge image with a 1-pixel black border and white foreground on a
    ''' transparent fill, then sets its background image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control18](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        ' The Integer literal 1 is narrowed to Short because that is the type this property takes.
        __ctrl.BorderWidth = CType(1,Short)
        __ctrl.ForegroundColor = Global.System.Drawing.Color.White
        __ctrl.BackgroundColor = Global.System.Drawing.Color.Transparent
        __ctrl.BorderColor = Global.System.Drawing.Color.Black
        Me.[__BuildControl__control19](__ctrl.BackgroundImage)
    End Sub

    ''' <summary>
    ''' Themes an ASPxCaptcha by setting its sprite, styles and postfix, then its loading image and
    ''' challenge image. The last two helpers change different objects, so their order does not
    ''' affect the result.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control16](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCaptcha
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCaptcha)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        Me.[__BuildControl__control17](__ctrl.LoadingPanelImage)
        Me.[__BuildControl__control18](__ctrl.ChallengeImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Gives the check box's validation settings their error message. This string is separate from
    ''' the one used for the check box list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control21](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has ocurredd"
    End Sub

    ''' <summary>
    ''' Themes an ASPxCheckBox with the two CSS paths and postfix, then the error text above. It
    ''' sets nothing about the validation error frame, unlike the colour and combo box editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control20](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCheckBox
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.[__BuildControl__control21](__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the error message for the check box list. It is the same text the colour edit and combo
    ''' box use, but kept in its own helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control23](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
    End Sub

    ''' <summary>
    ''' Themes an ASPxCheckBoxList with the same shape as the check box builder: paths, postfix,
    ''' then validation text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control22](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.[__BuildControl__control23](__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Creates the first and lightest cloud rank: colour (170,207,236) at 10 px. Each call returns
    ''' a new RankProperties, so no rank object is shared between cloud controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control26]() As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New Global.DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(170,207,236)
        ' The FontUnit wraps a pixel Unit, so the size is an absolute 10 px rather than a named
        ' size such as Medium.
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(10,Global.System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second rank: colour (134,180,216) at 13 px, one step darker and 3 px larger than the first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control27]() As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New Global.DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(134,180,216)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(13,Global.System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third rank: colour (78,140,188) at 16 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control28]() As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New Global.DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(78,140,188)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(16,Global.System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fourth rank: colour (62,107,150) at 21 px, the largest size jump in the series at 5 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control29]() As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New Global.DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(62,107,150)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(21,Global.System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fifth rank: colour (50,86,120) at 25 px. From here on the colour no longer changes, and this
    ''' value equals the cloud's MaxColor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control30]() As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New Global.DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(50,86,120)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(25,Global.System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sixth rank: the same darkest colour as the fifth at 27 px. It differs from its neighbours
    ''' only by font size.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control31]() As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New Global.DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(50,86,120)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(27,Global.System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Seventh and largest rank: the darkest colour at 28 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control32]() As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        __ctrl = New Global.DevExpress.Web.ASPxCloudControl.RankProperties()
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(50,86,120)
        __ctrl.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(28,Global.System.Web.UI.WebControls.UnitType.Pixel))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the cloud's rank collection from the seven builders above, in call order. Call order
    ''' is collection order, so index 0 holds the 10 px lightest entry and index 6 the 28 px one.
    ''' Sizes run 10, 13, 16, 21, 25, 27, 28 px. To add or move a rank, add a builder and place its
    ''' Add call at the matching position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control25](ByVal __ctrl As Global.DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
        Dim dTemp1 As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        dTemp1 = Me.[__BuildControl__control26]
        __ctrl.Add(dTemp1)
        Dim dTemp2 As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        dTemp2 = Me.[__BuildControl__control27]
        __ctrl.Add(dTemp2)
        Dim dTemp3 As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        dTemp3 = Me.[__BuildControl__control28]
        __ctrl.Add(dTemp3)
        Dim dTemp4 As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        dTemp4 = Me.[__BuildControl__control29]
        __ctrl.Add(dTemp4)
        Dim dTemp5 As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        dTemp5 = Me.[__BuildControl__control30]
        __ctrl.Add(dTemp5)
        Dim dTemp6 As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        dTemp6 = Me.[__BuildControl__control31]
        __ctrl.Add(dTemp6)
        Dim dTemp7 As Global.DevExpress.Web.ASPxCloudControl.RankProperties
        dTemp7 = Me.[__BuildControl__control32]
        __ctrl.Add(dTemp7)
    End Sub

    ''' <summary>
    ''' Draws disabled cloud text in grey (190,190,190), lighter than every rank colour.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control33](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = Global.System.Drawing.Color.FromArgb(190,190,190)
    End Sub

    ''' <summary>
    ''' Themes an ASPxCloudControl. It sets CSS and postfix, a colour range and justified alignment,
    ''' then replaces the rank list and sets the disabled style. It sets no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control24](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        ' MinColor (181,213,239) is slightly lighter than the first rank's (170,207,236). MaxColor
        ' matches the last three ranks exactly.
        __ctrl.MinColor = Global.System.Drawing.Color.FromArgb(181,213,239)
        __ctrl.MaxColor = Global.System.Drawing.Color.FromArgb(50,86,120)
        __ctrl.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Justify
        ' Clear has to run before the Add calls in the rank builder. Without it, the seven theme
        ' ranks would be appended after any existing entries, changing the count and which index
        ' gets which style.
        __ctrl.RankProperties.Clear
        Me.[__BuildControl__control25](__ctrl.RankProperties)
        Me.[__BuildControl__control33](__ctrl.DisabledStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Gives the colour edit's error text 4 px of left padding. This is the innermost step of its
    ''' validation chain.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control37](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets 4 px between the error image and text in the colour edit's error frame, then its text
    ''' padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control36](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.[__BuildControl__control37](__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' Sets the colour edit's error message and then its error frame style. Each call goes one
    ''' level deeper: settings, then frame, then paddings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control35](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
        Me.[__BuildControl__control36](__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Themes an ASPxColorEdit with sprite, styles and postfix, then the three-level validation
    ''' chain above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control34](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxColorEdit
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxColorEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.[__BuildControl__control35](__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The combo box's own copy of the 4 px left error-text padding. Changing it leaves the colour
    ''' edit and date edit untouched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control41](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets the combo box error frame's 4 px image spacing, then its text padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control40](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.[__BuildControl__control41](__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' Sets the combo box's error message and passes its error frame to the style helper above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control39](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
        Me.[__BuildControl__control40](__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Sets the combo box's loading image to the Editors folder's Loading.gif.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control42](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Themes an ASPxComboBox like the colour edit. It also sets a loading image after the
    ''' validation chain, and the two touch different objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control38](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxComboBox
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxComboBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.[__BuildControl__control39](__ctrl.ValidationSettings)
        Me.[__BuildControl__control42](__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the data view's loading image to the Web folder's Loading.gif.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control44](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Themes an ASPxDataView. It sets 23 px between items and 0 px pager panel spacing, plus CSS
    ''' and sprite paths, then the loading image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control43](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxDataView.ASPxDataView
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxDataView.ASPxDataView)
        __ctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(23,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.PagerPanelSpacing = New Global.System.Web.UI.WebControls.Unit(0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.[__BuildControl__control44](__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The date edit's own 4 px left padding for error text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control48](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets the date edit error frame's 4 px image spacing, then its text padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control47](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.[__BuildControl__control48](__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' Sets only the error frame style. Unlike the other editors, no ErrorText is assigned, so the
    ''' date edit keeps whatever message it already has.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control46](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.[__BuildControl__control47](__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Gives the drop-down calendar's footer 4 px spacing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control50](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Gives the drop-down calendar's header 1 px spacing, tighter than the footer's 4 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control51](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Styles the date edit's drop-down calendar by setting its footer, then its header.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control49](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        Me.[__BuildControl__control50](__ctrl.FooterStyle)
        Me.[__BuildControl__control51](__ctrl.HeaderStyle)
    End Sub

    ''' <summary>
    ''' Themes an ASPxDateEdit with paths and postfix, then its validation frame and its calendar
    ''' properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control45](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxDateEdit
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxDateEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.[__BuildControl__control46](__ctrl.ValidationSettings)
        Me.[__BuildControl__control49](__ctrl.CalendarProperties)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the date navigator's footer spacing to 4 px, matching the date edit calendar's footer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control54](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets the date navigator's header spacing to 1 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control55](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets the fast navigation footer spacing to 4 px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control56](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Puts 4 px between the month and year parts of the fast navigation panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control57](ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarFastNavStyle)
        __ctrl.MonthYearSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Styles the date navigator's properties: footer, header, fast-nav footer and fast-nav panel.
    ''' Each call targets a different object, so their order is free.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control53](ByVal __ctrl As Global.DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        Me.[__BuildControl__control54](__ctrl.FooterStyle)
        Me.[__BuildControl__control55](__ctrl.HeaderStyle)
        Me.[__BuildControl__control56](__ctrl.FastNavFooterStyle)
        Me.[__BuildControl__control57](__ctrl.FastNavStyle)
    End Sub

    ''' <summary>
    ''' Themes an ASPxDateNavigator. It casts the control, sets the shared paths and postfix, then
    ''' styles its Properties object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control52](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.[__BuildControl__control53](__ctrl.Properties)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the dock panel's loading image to the Web folder's Loading.gif.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control60](ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' The dock panel's sprite path is set on its Images object rather than on the control. The
    ''' loading-panel image is set on the same object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control59](ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.[__BuildControl__control60](__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' The dock panel's CSS path and postfix are set on its Styles object rather than on the
    ''' control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub [__BuildControl__control61](ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
    End Sub

    ''' <summary>
    ''' Themes an ASPxDockPanel only through its Images and Styles objects. It assigns no path
    ''' property directly on the panel, unlike every other builder here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function [__BuildControl__control58](ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxDocking.ASPxDockPanel
        __ctrl = CType(ctrl,Global.DevExpress.Web.ASPxDocking.ASPxDockPanel)
        Me.[__BuildControl__control59](__ctrl.Images)
        Me.[__BuildControl__control61](__ctrl.Styles)
        Return __ctrl
    End Function

End Class
End Namespace
