' Applies a fixed iOS look to DevExpress web controls as part of an ASP.NET page theme: calendar,
' callback panel, captcha, two check box variants, check box list, cloud control, color edit,
' combo box and data view. Each Function takes a Control, casts it to the expected DevExpress
' type, sets its CSS paths and postfix and scalar properties, then passes its style, image and
' settings sub-objects to small helper Subs that each fill in one such object. No state is kept
' between calls; every method only writes the object it receives and returns the same control. The
' CSS path patterns, the "iOS" postfix and the loading image paths are repeated literally in many
' methods, so a theme-wide change has to be made in each copy.
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxCallbackPanel
Imports DevExpress.Web.ASPxEditors.Captcha

Namespace ASP
    Partial Public Class iOS
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' Sets up an ASPxCalendar: the shared styles and sprite paths and the "iOS" postfix, then
        ''' its header, footer, loading panel, loading image and fast navigation objects, each
        ''' through its own helper in the order shown.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' DirectCast does no conversion, so passing any control that is not an ASPxCalendar
            ' (or derived from it) throws InvalidCastException here, before any property is set.
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxCalendar)
            ' This path pattern and its {0} placeholder appear unchanged in every control method
            ' in this class, so all the controls draw on the same theme CSS layout.
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __ctrl.CssPostfix = "iOS"
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            __BuildControl__control5(__ctrl.HeaderStyle)
            __BuildControl__control6(__ctrl.FooterStyle)
            __BuildControl__control7(__ctrl.LoadingPanelStyle)
            __BuildControl__control8(__ctrl.LoadingPanelImage)
            __BuildControl__control9(__ctrl.FastNavStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Loading image for the callback panel. It points at the Web folder, while the captcha,
        ''' combo box and data editor helpers use Editors/Loading.gif or Web/Loading.gif as shown in
        ''' each one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            ' 5 px gap between the loading image and its text. The same value is set in each
            ' LoadingPanelStyle helper here (12, 18, 45, 54).
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Sets up an ASPxCallbackPanel with the shared styles path and postfix, then its loading
        ''' image and loading panel style. Unlike the calendar it sets no sprite CSS path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel = DirectCast(ctrl, DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __ctrl.CssPostfix = "iOS"
            __BuildControl__control11(__ctrl.LoadingPanelImage)
            __BuildControl__control12(__ctrl.LoadingPanelStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fixes the captcha challenge image at 390 by 115 with a 1-pixel border and explicit
        ''' border, text and background colours.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
            __ctrl.Width = 390
            __ctrl.Height = 115
            ' FromArgb with three arguments takes red, green and blue and gives a fully opaque
            ' colour.
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(175, 177, 182)
            __ctrl.BorderWidth = 1
            __ctrl.ForegroundColor = System.Drawing.Color.FromArgb(132, 139, 154)
            __ctrl.BackgroundColor = System.Drawing.Color.FromArgb(240, 242, 244)
        End Sub

        ''' <summary>
        ''' Places the refresh button below the challenge image and sets its text to an empty
        ''' string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.RefreshButtonProperties)
            __ctrl.Position = DevExpress.Web.ASPxEditors.Captcha.ControlPosition.Bottom
            __ctrl.Text = ""
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control16(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaTextBoxProperties)
            ' NullText is the hint shown while the box is empty; the box sits to the right of the
            ' image and its label text is set to an empty string.
            __ctrl.NullText = "Type the code shown"
            __ctrl.Position = DevExpress.Web.ASPxEditors.Captcha.ControlPosition.Right
            __ctrl.LabelText = ""
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaTextBoxStyle)
            ' 392 px equals the 390 px challenge image width plus its 1 px border on each side, so
            ' changing the image width or border in control14 means changing this value too.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(392.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control19(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Sets up an ASPxCaptcha: theme paths first, then the challenge image, refresh button,
        ''' text box, text box style and loading panel, each filled by its own helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            __ctrl.CssPostfix = "iOS"
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __BuildControl__control14(__ctrl.ChallengeImage)
            __BuildControl__control15(__ctrl.RefreshButton)
            __BuildControl__control16(__ctrl.TextBox)
            __BuildControl__control17(__ctrl.TextBoxStyle)
            __BuildControl__control18(__ctrl.LoadingPanelStyle)
            __BuildControl__control19(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Plain check box styling: only the theme paths and a 5 px gap between box and text, with
        ''' no custom images. Compare control21, which casts to the same type but gives it switch
        ''' images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
            __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            __ctrl.CssPostfix = "iOS"
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' On-state sprite classes for the switch-style check box, with a separate class for the
        ''' disabled state. control27 sets the same two values for the check box list, so the two
        ''' must be kept in step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control22(ByVal __ctrl As DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxEditors_edtCheckBoxSwitchOn_iOS"
            __ctrl.SpriteProperties.DisabledCssClass = "dxEditors_edtCheckBoxSwitchOnDisabled_iOS"
        End Sub

        ''' <summary>
        ''' Off-state counterpart of control22; control28 repeats it for the check box list.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control23(ByVal __ctrl As DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxEditors_edtCheckBoxSwitchOff_iOS"
            __ctrl.SpriteProperties.DisabledCssClass = "dxEditors_edtCheckBoxSwitchOffDisabled_iOS"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorDecorationStyle)
            __ctrl.CssClass = "dxeSwitchFocused_iOS"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorDecorationStyle)
            __ctrl.CssClass = "dxeSwitch_iOS"
        End Sub

        ''' <summary>
        ''' Turns an ASPxCheckBox into a switch: theme paths, two-state behaviour, text on the left,
        ''' then on and off sprites and the normal and focused switch classes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control21(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            __ctrl.CssPostfix = "iOS"
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            ' With AllowGrayed off the box has only checked and unchecked states, which matches
            ' there being only an on image and an off image below.
            __ctrl.AllowGrayed = False
            __ctrl.TextAlign = System.Web.UI.WebControls.TextAlign.Left
            __BuildControl__control22(__ctrl.CheckedImage)
            __BuildControl__control23(__ctrl.UncheckedImage)
            __BuildControl__control24(__ctrl.CheckBoxFocusedStyle)
            __BuildControl__control25(__ctrl.CheckBoxStyle)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control27(ByVal __ctrl As DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxEditors_edtCheckBoxSwitchOn_iOS"
            __ctrl.SpriteProperties.DisabledCssClass = "dxEditors_edtCheckBoxSwitchOnDisabled_iOS"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
            __ctrl.SpriteProperties.CssClass = "dxEditors_edtCheckBoxSwitchOff_iOS"
            __ctrl.SpriteProperties.DisabledCssClass = "dxEditors_edtCheckBoxSwitchOffDisabled_iOS"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorDecorationStyle)
            __ctrl.CssClass = "dxeSwitchFocused_iOS"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control30(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorDecorationStyle)
            __ctrl.CssClass = "dxeSwitch_iOS"
        End Sub

        ''' <summary>
        ''' Gives an ASPxCheckBoxList the same switch look as control21 through its own copies of
        ''' the image and style helpers (27 to 30), with text on the left.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            __ctrl.CssPostfix = "iOS"
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __ctrl.TextAlign = System.Web.UI.WebControls.TextAlign.Left
            ' 30 px between each switch and its text, against 5 px on the plain check box in
            ' control20.
            __ctrl.TextSpacing = New System.Web.UI.WebControls.Unit(30.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control27(__ctrl.CheckedImage)
            __BuildControl__control28(__ctrl.UncheckedImage)
            __BuildControl__control29(__ctrl.CheckBoxFocusedStyle)
            __BuildControl__control30(__ctrl.CheckBoxStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' First of seven rank entries (control33 to control39). They differ only in CssClass,
        ''' dxccRank1 to dxccRank7, and all share a 17 px font.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
            ' FontUnit is built from a pixel Unit, so the size is an absolute 17 px.
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.CssClass = "dxccRank1"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.CssClass = "dxccRank2"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.CssClass = "dxccRank3"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.CssClass = "dxccRank4"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.CssClass = "dxccRank5"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.CssClass = "dxccRank6"
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As DevExpress.Web.ASPxCloudControl.RankProperties
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.RankProperties = New DevExpress.Web.ASPxCloudControl.RankProperties()
            __ctrl.Font.Size = New System.Web.UI.WebControls.FontUnit(New System.Web.UI.WebControls.Unit(17.0R, System.Web.UI.WebControls.UnitType.Pixel))
            __ctrl.CssClass = "dxccRank7"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds the seven rank entries in order, so index 0 holds dxccRank1 and index 6 holds
        ''' dxccRank7. Reordering these calls changes which class goes with which rank position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
            Dim __child As DevExpress.Web.ASPxCloudControl.RankProperties
            __child = __BuildControl__control33()
            __ctrl.Add(__child)
            __child = __BuildControl__control34()
            __ctrl.Add(__child)
            __child = __BuildControl__control35()
            __ctrl.Add(__child)
            __child = __BuildControl__control36()
            __ctrl.Add(__child)
            __child = __BuildControl__control37()
            __ctrl.Add(__child)
            __child = __BuildControl__control38()
            __ctrl.Add(__child)
            __child = __BuildControl__control39()
            __ctrl.Add(__child)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            ' A single 33 px Padding value instead of separate per-side values.
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(33.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control42(ByVal __ctrl As DevExpress.Web.ASPxClasses.LinkStyle)
            __ctrl.Color = System.Drawing.Color.White
        End Sub

        ''' <summary>
        ''' Sets up an ASPxCloudControl: theme paths, white for every colour property, left
        ''' alignment, then a rebuilt rank list, padding, disabled style and link colour.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = DirectCast(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __ctrl.CssPostfix = "iOS"
            ' Max and min colours are set to the same white, as are the value and item begin/end
            ' text colours.
            __ctrl.MaxColor = System.Drawing.Color.White
            __ctrl.MinColor = System.Drawing.Color.White
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
            __ctrl.ValueColor = System.Drawing.Color.White
            __ctrl.ItemBeginEndTextColor = System.Drawing.Color.White
            ' The collection is cleared first so that it ends up with exactly the seven entries
            ' from control32, not those entries added after whatever it already held.
            __ctrl.RankProperties.Clear()
            __BuildControl__control32(__ctrl.RankProperties)
            __BuildControl__control40(__ctrl.Paddings)
            __BuildControl__control41(__ctrl.DisabledStyle)
            __BuildControl__control42(__ctrl.LinkStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Color edit styling: theme paths and zero spacing, with no loading panel settings, unlike
        ''' the combo box below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __ctrl.CssPostfix = "iOS"
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            __ctrl.Spacing = 0
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control45(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Combo box styling: the same theme paths and zero spacing as the color edit, plus a 5 px
        ''' loading panel gap and the Editors loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = DirectCast(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __ctrl.CssPostfix = "iOS"
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            __ctrl.Spacing = 0
            __BuildControl__control45(__ctrl.LoadingPanelStyle)
            __BuildControl__control46(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
            ' Hides the first-page button. Together with control50 and control51 this leaves the
            ' numbered buttons that control48 turns on as the main way to move between pages.
            __ctrl.Visible = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
            __ctrl.Visible = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
            __ctrl.Visible = False
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
            ' The summary is hidden, but its position is still set to the right.
            __ctrl.Visible = False
            __ctrl.Position = DevExpress.Web.ASPxPager.PagerButtonPosition.Right
        End Sub

        ''' <summary>
        ''' Pager for the data view: numbered buttons on, current page shown as a bare number, and
        ''' first, last and all buttons plus the summary hidden.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewPagerSettings)
            __ctrl.ShowNumericButtons = True
            ' Composite format string with one slot; for page 3 it yields "3" with no surrounding
            ' text.
            __ctrl.CurrentPageNumberFormat = "{0}"
            __BuildControl__control49(__ctrl.FirstPageButton)
            __BuildControl__control50(__ctrl.LastPageButton)
            __BuildControl__control51(__ctrl.AllButton)
            __BuildControl__control52(__ctrl.Summary)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control53(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Sets up an ASPxDataView: theme paths, 1 px spacing between items and between pager and
        ''' items, justified pager, then pager settings, loading image and loading panel style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control47(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = DirectCast(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)
            __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
            __ctrl.CssPostfix = "iOS"
            ' Both spacings are 1 px, so changing one without the other makes the gap above the
            ' pager differ from the gaps between items.
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(1.0R, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
            ' Justify spreads the pager across the full width instead of grouping it to one side.
            __ctrl.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Justify
            __BuildControl__control48(__ctrl.PagerSettings)
            __BuildControl__control53(__ctrl.LoadingPanelImage)
            __BuildControl__control54(__ctrl.LoadingPanelStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets 20 px spacing on a calendar header/footer style object passed in.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(20.0R, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Points an image object at the Editors loading image, the same path used by control19 and
        ''' control46.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
        End Sub
    End Class
End Namespace
