' Applies the Moderno look to DevExpress web controls. Each Function that takes a Control casts it
' to one concrete DevExpress type and points its CssFilePath, SpriteCssFilePath and CssPostfix at
' the Moderno theme folder. It then hands the control's nested settings objects (loading image,
' validation settings, calendar header and footer styles, pager, splitter and toolbar styles) to
' small Subs that set a pixel size, colour or image URL on them. The Subs change the instances the
' control already exposes, so every setting lands on the control that was passed in, and that same
' reference is returned. The cloud-control path is the one place here that builds new objects, and
' it clears the rank collection before refilling it.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web
Namespace ASP
Partial Public Class Moderno
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Passes the calendar's ErrorFrameStyle, reached through its validation settings, on to
    ''' __BuildControl__control13, so the calendar's error-frame settings are decided there and not
    ''' in this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control13(__ctrl.ErrorFrameStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCalendar
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCalendar)
        ' The casts up to ASPxEdit and ASPxEditBase are widening and cannot fail; they only pick
        ' the member as declared on that base class. The {0} slot in each theme path is left
        ' unformatted by this code.
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Each helper receives a different property object of the calendar and changes it in
        ' place, so none of these calls reads what another wrote.
        Me.__BuildControl__control8(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control9(__ctrl.HeaderStyle)
        Me.__BuildControl__control10(__ctrl.FooterStyle)
        Me.__BuildControl__control11(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control12(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control16(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control15(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel
        __ctrl = CType(ctrl, DevExpress.Web.ASPxCallbackPanel.ASPxCallbackPanel)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control16(__ctrl.LoadingPanelImage)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Moderno/Editors/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control19(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaTextBoxProperties)
        __ctrl.Position = DevExpress.Web.ASPxEditors.Captcha.ControlPosition.Bottom
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control20(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        __ctrl.BorderWidth = 0
        __ctrl.ForegroundColor = System.Drawing.Color.White
        ' FromArgb with three arguments yields an opaque colour. Each channel passes through Byte,
        ' which holds it within 0..255: red 18, green 121, blue 192.
        __ctrl.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(192, Byte), Integer))
        __ctrl.BorderColor = System.Drawing.Color.Empty
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control18(__ctrl.LoadingPanelImage)
        ' The text box properties and the challenge image are configured after the loading image.
        ' The three helpers touch separate objects, so their order could change without effect.
        Me.__BuildControl__control19(__ctrl.TextBox)
        Me.__BuildControl__control20(__ctrl.ChallengeImage)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control21(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.TextSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.TextSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control25() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim result As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __obj As New DevExpress.Web.ASPxCloudControl.RankProperties()
        result = __obj
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim result As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __obj As New DevExpress.Web.ASPxCloudControl.RankProperties()
        result = __obj
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim result As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __obj As New DevExpress.Web.ASPxCloudControl.RankProperties()
        result = __obj
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim result As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __obj As New DevExpress.Web.ASPxCloudControl.RankProperties()
        result = __obj
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim result As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __obj As New DevExpress.Web.ASPxCloudControl.RankProperties()
        result = __obj
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim result As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __obj As New DevExpress.Web.ASPxCloudControl.RankProperties()
        result = __obj
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim result As DevExpress.Web.ASPxCloudControl.RankProperties
        Dim __obj As New DevExpress.Web.ASPxCloudControl.RankProperties()
        result = __obj
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxCloudControl.RankPropertiesCollection)
        Dim __item As DevExpress.Web.ASPxCloudControl.RankProperties
        __item = Me.__BuildControl__control25()
        CType(__ctrl, DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item)
        __item = Me.__BuildControl__control26()
        CType(__ctrl, DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item)
        __item = Me.__BuildControl__control27()
        CType(__ctrl, DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item)
        __item = Me.__BuildControl__control28()
        CType(__ctrl, DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item)
        __item = Me.__BuildControl__control29()
        CType(__ctrl, DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item)
        __item = Me.__BuildControl__control30()
        CType(__ctrl, DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item)
        __item = Me.__BuildControl__control31()
        CType(__ctrl, DevExpress.Web.ASPxClasses.Collection(Of DevExpress.Web.ASPxCloudControl.RankProperties)).Add(__item)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        CType(__ctrl, System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.FromArgb(CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(166, Byte), Integer))
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl
        __ctrl = CType(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        ' MaxColor and MinColor are given Color.Empty rather than a concrete colour, while
        ' ValueColor is the grey 185, 185, 185.
        __ctrl.MaxColor = System.Drawing.Color.Empty
        __ctrl.MinColor = System.Drawing.Color.Empty
        __ctrl.ValueColor = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(185, Byte), Integer))
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Clearing before refilling keeps repeated styling of the same control at seven ranks.
        ' Without the Clear, a control that already had seven entries would end with 7 + 7 = 14.
        CType(__ctrl.RankProperties, DevExpress.Web.ASPxClasses.StateManagedCollectionBase).Clear()
        Me.__BuildControl__control24(__ctrl.RankProperties)
        ' DisabledStyle is declared on ASPxWebControl, so the control is cast up to reach it; the
        ' helper then casts the style to the WebControls Style to set ForeColor.
        Me.__BuildControl__control32(CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).DisabledStyle)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control36(__ctrl.ErrorTextPaddings)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control34(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control35(__ctrl.ErrorFrameStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)
        ' Spacing of 0 on ASPxButtonEditBase is also set for the combo box and date edit.
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEditBase).Spacing = 0
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control34(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Moderno/Editors/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control41(__ctrl.ErrorTextPaddings)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control40(__ctrl.ErrorFrameStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEditBase).Spacing = 0
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control38(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxAutoCompleteBoxBase).LoadingPanelImage)
        Me.__BuildControl__control39(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewPagerSettings)
        __ctrl.ShowNumericButtons = False
        ' CurrentPageNumberFormat is declared on PagerSettingsEx, hence the cast up from
        ' DataViewPagerSettings.
        CType(__ctrl, DevExpress.Web.ASPxPager.PagerSettingsEx).CurrentPageNumberFormat = "{0}"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView
        __ctrl = CType(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)
        __ctrl.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(23)
        __ctrl.PagerPanelSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
        CType(__ctrl, DevExpress.Web.ASPxDataView.ASPxDataViewBase).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' The pager is configured before the loading image. The two calls touch different objects,
        ' so their order has no effect on the result.
        Me.__BuildControl__control43(__ctrl.PagerSettings)
        Me.__BuildControl__control44(CType(__ctrl, DevExpress.Web.ASPxDataView.ASPxDataViewBase).LoadingPanelImage)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(10)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(1)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        Me.__BuildControl__control47(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).FooterStyle)
        Me.__BuildControl__control48(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).HeaderStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control51(__ctrl.ErrorTextPaddings)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control49(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control50(__ctrl.ErrorFrameStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit
        __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDateEdit)
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxButtonEditBase).Spacing = 0
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Moderno"
        ' The drop-down calendar's properties are reached through CalendarProperties on the date
        ' edit itself, not through a separate calendar control.
        Me.__BuildControl__control46(__ctrl.CalendarProperties)
        Me.__BuildControl__control49(CType(__ctrl, DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(10)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(1)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control53(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        Me.__BuildControl__control54(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).FooterStyle)
        Me.__BuildControl__control55(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).HeaderStyle)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator
        __ctrl = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Moderno"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control53(__ctrl.Properties)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control58(CType(__ctrl, DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control59(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        CType(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "Moderno"
        CType(__ctrl, DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel
        __ctrl = CType(ctrl, DevExpress.Web.ASPxDocking.ASPxDockPanel)
        Me.__BuildControl__control57(__ctrl.Images)
        Me.__BuildControl__control59(__ctrl.Styles)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        __ctrl.ToolbarPaneHeight = System.Web.UI.WebControls.Unit.Pixel(37)
        __ctrl.RightPaneMinWidth = System.Web.UI.WebControls.Unit.Pixel(230)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerReportToolbarStyles)
        __ctrl.ToolbarComboBoxExtraWidth = System.Web.UI.WebControls.Unit.Pixel(15)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60(ByVal ctrl As Control) As Control
        Dim result As Control
        Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer
        __ctrl = CType(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Moderno"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control61(__ctrl.StylesSplitter)
        Me.__BuildControl__control62(__ctrl.StylesToolbar)
        Me.__BuildControl__control63(__ctrl.LoadingPanelImage)
        result = __ctrl
        Return result
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control67(__ctrl.ErrorTextPaddings)
    End Sub
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control66(__ctrl.ErrorFrameStyle)
    End Sub
End Class
End Namespace
