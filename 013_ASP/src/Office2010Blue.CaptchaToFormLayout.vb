' Applies fixed Office2010Blue skin settings to DevExpress web controls as part of a PageTheme.
' Each Function takes a control typed as System.Web.UI.Control, casts it to one DevExpress control
' class, and sets its CSS file path, sprite file path and CSS postfix. It then hands nested style,
' image and settings objects to small Subs that set one or two values each, and returns the same
' control. The Subs keep no state and only write to the object passed to them, so the calls are
' independent of each other. Every path starts with "~/App_Themes/Office2010Blue/" so it resolves
' from the application root, and the values are written out as separate literals per control
' rather than shared.
Imports System.Web.UI
Imports DevExpress.Web.ASPxEditors
Imports System.Web
Imports DevExpress.Web.ASPxClasses

Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' DebuggerNonUserCode marks the method as non-user code, so with Just My Code enabled the
    ''' debugger steps over it rather than into it; every member below carries the same attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)

        ' Only the background image URL of the captcha challenge image is set; moving the theme
        ' folder means editing this string and each of the other literal paths in the class.
        __ctrl.ImageUrl = "~/App_Themes/Office2010Blue/Editors/caChallengeImageBack.png"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)

        ' FromArgb with three integers builds an opaque color from red, green and blue components,
        ' here 133, 158 and 191; each must lie in 0 to 255, otherwise FromArgb throws
        ' ArgumentException.
        __ctrl.BorderColor = System.Drawing.Color.FromArgb((CType(133, Integer)), (CType(158, Integer)), (CType(191, Integer)))
        __ctrl.BorderWidth = 1
        ' The foreground repeats the border's 133, 158, 191 as a second literal, so changing one
        ' leaves the other as it was.
        __ctrl.ForegroundColor = System.Drawing.Color.FromArgb((CType(133, Integer)), (CType(158, Integer)), (CType(191, Integer)))
        ' The background goes through its own Sub, which receives the BackgroundImage object that
        ' the challenge image properties expose.
        Me.__BuildControl__control13(__ctrl.BackgroundImage)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Blue/Editors/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control11(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' CType throws InvalidCastException if the control is not an ASPxCaptcha or a subclass of
        ' it, so each builder Function must be given only its own control type; a Nothing argument
        ' casts to Nothing and then fails with NullReferenceException on the next line.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)

        ' The {0} segment stays in the string as a placeholder and is not filled here; the same
        ' sprite.css and styles.css pair is written by most of the builders below.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' The postfix is set next to the two file paths so the CSS files and the postfix change
        ' together for this control.
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        ' The challenge image and the loading panel image are set through their own Subs after the
        ' top-level theme properties.
        Me.__BuildControl__control12(__ctrl.ChallengeImage)
        Me.__BuildControl__control14(__ctrl.LoadingPanelImage)

        ' Returns the instance it received, typed back as Control; no new control is created.
        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control15(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Only the three theme file properties are set for the check box; it has no nested objects
        ' to configure.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control16(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' These are the same three settings as the check box, written in a different order; each
        ' line assigns a different property, so the order has no effect.
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)

        ' Disabled text uses RGB 178, 183, 189; the same value is written again separately for the
        ' data view's disabled style further down.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb((CType(178, Integer)), (CType(183, Integer)), (CType(189, Integer)))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control17(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        ' Unlike the editor builders around it, no SpriteCssFilePath is set for the cloud control.
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        ' ItemBeginEndTextColor and MinColor share 155, 185, 211, while MaxColor and ValueColor
        ' share 106, 136, 161; all four are independent literals.
        __ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb((CType(155, Integer)), (CType(185, Integer)), (CType(211, Integer)))
        __ctrl.MaxColor = System.Drawing.Color.FromArgb((CType(106, Integer)), (CType(136, Integer)), (CType(161, Integer)))
        __ctrl.MinColor = System.Drawing.Color.FromArgb((CType(155, Integer)), (CType(185, Integer)), (CType(211, Integer)))
        __ctrl.ValueColor = System.Drawing.Color.FromArgb((CType(106, Integer)), (CType(136, Integer)), (CType(161, Integer)))
        ' The disabled style is handed to its own Sub, which sets only ForeColor.
        Me.__BuildControl__control18(__ctrl.DisabledStyle)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control19(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' Spacing of 0 is set on the color edit, as on the combo box, date edit and drop-down edit
        ' builders below.
        __ctrl.Spacing = 0

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control21(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        ' A Unit built from 5 and UnitType.Pixel renders as 5px; the same 5-pixel loading panel
        ' image spacing is repeated in several separate Subs below.
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control22(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Blue/Editors/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control20(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.Spacing = 0
        ' The loading panel style and its image are configured separately, the style for spacing
        ' and the image for its URL.
        Me.__BuildControl__control21(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control22(__ctrl.LoadingPanelImage)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)

        ' The pager summary is hidden for the data view.
        __ctrl.Visible = False

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control26(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)

        ' The All button is turned on, so the pager offers it next to the numeric buttons set in
        ' the calling Sub.
        __ctrl.Visible = True

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewPagerSettings)

        __ctrl.ShowNumericButtons = True
        ' CurrentPageNumberFormat is a composite format string with the page number at {0}, so
        ' page 3 is shown as just "3"; text added around the placeholder would appear in the pager
        ' too.
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Summary and AllButton are nested objects of the pager settings and are set through their
        ' own Subs.
        Me.__BuildControl__control25(__ctrl.Summary)
        Me.__BuildControl__control26(__ctrl.AllButton)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control27(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        ' This loading image comes from the Web folder, whereas the captcha and combo box take
        ' theirs from the Editors folder.
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)

        __ctrl.ForeColor = System.Drawing.Color.FromArgb((CType(178, Integer)), (CType(183, Integer)), (CType(189, Integer)))

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' Items are spaced 21 pixels apart, while the pager panel spacing further down is set to 0
        ' pixels.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' Pager settings, loading image, loading style and disabled style are four separate nested
        ' objects, each set by its own Sub.
        Me.__BuildControl__control24(__ctrl.PagerSettings)
        Me.__BuildControl__control27(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control28(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control29(__ctrl.DisabledStyle)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        ' The calendar header spacing is 1 pixel; the date navigator's header below gets its own
        ' 1-pixel setting through a separate Sub.
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control31(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)

        ' Only the header style of the calendar properties is changed.
        Me.__BuildControl__control32(__ctrl.HeaderStyle)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control30(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDateEdit)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.Spacing = 0
        ' The calendar shown by the date edit is configured through CalendarProperties after the
        ' top-level theme settings.
        Me.__BuildControl__control31(__ctrl.CalendarProperties)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)

        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control34(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)

        ' The date navigator reaches its header style through Properties rather than
        ' CalendarProperties, but sets the same 1-pixel spacing.
        Me.__BuildControl__control35(__ctrl.HeaderStyle)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control33(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxDateNavigator)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        Me.__BuildControl__control34(__ctrl.Properties)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control37(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' The sprite path is set on the dock panel's Images object, not on the panel itself.
        Me.__BuildControl__control38(__ctrl.LoadingPanel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control40(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        ' The styles object carries the CSS file path and postfix, and its loading panel style
        ' gets the 5-pixel image spacing.
        Me.__BuildControl__control40(__ctrl.LoadingPanel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl, DevExpress.Web.ASPxDocking.ASPxDockPanel)

        ' Hot tracking is turned off for the dock panel, and all theme paths for it are set
        ' through its Images and Styles objects.
        __ctrl.EnableHotTrack = False
        Me.__BuildControl__control37(__ctrl.Images)
        Me.__BuildControl__control39(__ctrl.Styles)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control42(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)

        ' The splitter's toolbar pane is fixed at 27 pixels high.
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(27, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control41(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        Me.__BuildControl__control42(__ctrl.StylesSplitter)
        ' The document viewer's loading image is taken from the Web folder.
        Me.__BuildControl__control43(__ctrl.LoadingPanelImage)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' The drop-down edit gets the same theme paths and zero spacing as the other button
        ' editors here.
        __ctrl.Spacing = 0

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        ' The file manager's loading panel style gets the 5-pixel image spacing next to the CSS
        ' settings.
        Me.__BuildControl__control47(__ctrl.LoadingPanel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control48(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' Two loading images are set: the general loading panel and the one used while a folder
        ' node loads, which points to tvNodeLoading.gif.
        __ctrl.LoadingPanel.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Office2010Blue/Web/tvNodeLoading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)

        ' The file manager's theme settings go only through its Styles and Images objects; nothing
        ' is set on the control directly.
        Me.__BuildControl__control46(__ctrl.Styles)
        Me.__BuildControl__control48(__ctrl.Images)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Blue/Editors/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' The filter control's loading image comes from the Editors folder, unlike the grid's
        ' filter image below, which uses the GridView folder.
        Me.__BuildControl__control51(__ctrl.LoadingPanel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control53(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        ' Only the CSS path and postfix are set on the filter control styles; their loading panel
        ' style is set separately from the control's own LoadingPanelStyle.
        __ctrl.CssPostfix = "Office2010Blue"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)

        ' Zero cell spacing for button editors is applied to the editors shown inside the filter
        ' control.
        __ctrl.ButtonEditCellSpacing = 0

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)

        ' Images, loading style, styles and editor styles are four separate objects, each set by
        ' its own Sub.
        Me.__BuildControl__control50(__ctrl.Images)
        Me.__BuildControl__control52(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control53(__ctrl.Styles)
        Me.__BuildControl__control54(__ctrl.StylesEditors)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control58(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)

        ' Group box captions use RGB 139, 160, 188 in bold.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb((CType(139, Integer)), (CType(160, Integer)), (CType(188, Integer)))
        ' Only the Bold flag of the font is set; the other font settings are left as they are.
        __ctrl.Font.Bold = True

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)

        ' The group box style passes only its Caption object on; nothing else on the group box is
        ' changed.
        Me.__BuildControl__control58(__ctrl.Caption)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)

        ' The form layout styles reach the caption through two nested Subs, from LayoutGroupBox to
        ' Caption.
        Me.__BuildControl__control57(__ctrl.LayoutGroupBox)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control55(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)

        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        ' The form layout sets its CSS path and postfix directly and its group box captions
        ' through Styles.
        Me.__BuildControl__control56(__ctrl.Styles)

        Return __ctrl

    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        ' The grid's loading images are taken from the GridView folder.
        __ctrl.Url = "~/App_Themes/Office2010Blue/GridView/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Blue/GridView/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' The loading panel and the status bar loading panel are set by separate Subs that both
        ' point to the same GridView Loading.gif.
        Me.__BuildControl__control61(__ctrl.LoadingPanel)
        Me.__BuildControl__control62(__ctrl.LoadingPanelOnStatusBar)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control64(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Office2010Blue/GridView/Loading.gif"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)

        ' Only the loading image of the filter control images is set here.
        Me.__BuildControl__control64(__ctrl.LoadingPanel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)

        ' As with the data view pager, "{0}" shows the current page number with no surrounding
        ' text.
        __ctrl.CurrentPageNumberFormat = "{0}"

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)

        ' Only the pager settings of the grid view properties are changed.
        Me.__BuildControl__control66(__ctrl.SettingsPager)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)

        ' The header's sorting image is spaced 5 pixels.
        __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)

        Me.__BuildControl__control68(__ctrl.Header)
        ' The header style and the loading panel style are configured separately, both with
        ' 5-pixel spacing.
        Me.__BuildControl__control69(__ctrl.LoadingPanel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)

        ' The progress bar is set to a height of 21 pixels.
        __ctrl.Height = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)

        ' Button edit cells and spin buttons both get zero spacing before the progress bar style
        ' is set.
        __ctrl.ButtonEditCellSpacing = 0
        __ctrl.SpinButtonsHorizontalSpacing = 0
        Me.__BuildControl__control71(__ctrl.ProgressBar)

    End Sub

End Class
End Namespace
