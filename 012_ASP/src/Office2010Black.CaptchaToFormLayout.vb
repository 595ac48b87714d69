' Applies the Office2010Black look to DevExpress web controls. Each Function that takes a Control
' casts it to one concrete control type, sets its stylesheet paths and theme postfix, and returns
' the same instance. Nested objects such as styles, images and pager settings are handled by small
' Subs. Each Function calls those Subs with the object read from the control's property, so a Sub
' never sees the control itself. No state is shared between methods; what ties them together is
' the repeated theme folder and the Office2010Black postfix, which also ends the file manager's
' sprite class names. A Function handed the wrong control type fails at its CType with an
' InvalidCastException before any property is set.
Option Infer On

Imports Microsoft.VisualBasic
Imports System
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxPager
Imports DevExpress.Web.ASPxTreeList
Imports DevExpress.Web.ASPxDataView
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.Web
Imports DevExpress.XtraCharts.Web
Imports DevExpress.XtraCharts
Imports DevExpress.Web.ASPxPopupControl
Imports DevExpress.Web.ASPxCallback
Imports DevExpress.Web.ASPxTabControl
Imports DevExpress.Web.ASPxCallbackPanel
Imports DevExpress.Web.ASPxDocking
Imports DevExpress.Web.ASPxRoundPanel
Imports DevExpress.Web.ASPxSpellChecker
Imports DevExpress.Web.ASPxUploadControl
Imports DevExpress.Web.ASPxPivotGrid
Imports DevExpress.Web.ASPxCloudControl
Imports DevExpress.Web.ASPxFormLayout
Imports DevExpress.XtraReports.Web
Imports DevExpress.Web.ASPxFileManager
Imports DevExpress.XtraReports

Namespace ASP
Partial Public Class Office2010Black
    Inherits System.Web.UI.PageTheme
    ''' <summary>
    ''' Points the captcha challenge background at a PNG in the theme's Editors folder. The ~ prefix
    ''' makes the path relative to the application root rather than to the page.
    ''' </summary>
    Private Sub __BuildControl__control13(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)
        __ctrl.ImageUrl = "~/App_Themes/Office2010Black/Editors/caChallengeImageBack.png"
    End Sub
    ''' <summary>
    ''' Styles the captcha challenge picture with a 1px dark grey border (64,64,64) and white
    ''' glyphs, then sets its background image through the helper above. FromArgb with three values
    ''' gives a fully opaque colour.
    ''' </summary>
    Private Sub __BuildControl__control12(ByVal __ctrl As DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties)
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        __ctrl.BorderWidth = 1
        __ctrl.ForegroundColor = System.Drawing.Color.White
        __BuildControl__control13(__ctrl.BackgroundImage)
    End Sub
    ''' <summary>
    ''' Loading image for the captcha comes from the Editors folder, like the combo box and filter
    ''' control, not the Web folder used by the data view and dock panel.
    ''' </summary>
    Private Sub __BuildControl__control14(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Captcha skin: casts, sets the two stylesheet paths and the postfix, then passes the nested
    ''' ChallengeImage and LoadingPanelImage objects to their helpers.
    ''' </summary>
    Private Function __BuildControl__control11(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCaptcha = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCaptcha)
        ' The {0} in the path is left unformatted; nothing in this class substitutes it, so the
        ' control receives the placeholder as written.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __BuildControl__control12(__ctrl.ChallengeImage)
        __BuildControl__control14(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Check box needs only the shared stylesheet trio; it has no nested style objects, so no
    ''' helper is called.
    ''' </summary>
    Private Function __BuildControl__control15(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        Return __ctrl
    End Function
    ''' <summary>
    ''' Check box list gets the same three settings as the check box, with no further nesting.
    ''' </summary>
    Private Function __BuildControl__control16(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxCheckBoxList = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxCheckBoxList)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        Return __ctrl
    End Function
    ''' <summary>
    ''' Disabled cloud text is a light grey (194 per channel), lighter than any colour the cloud
    ''' control sets for enabled items.
    ''' </summary>
    Private Sub __BuildControl__control18(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(194, 194, 194)
    End Sub
    ''' <summary>
    ''' Cloud control: MaxColor (108 per channel) is darker than MinColor (134), and
    ''' ItemBeginEndTextColor reuses the MinColor value. Unlike most controls here, no sprite path
    ''' is set.
    ''' </summary>
    Private Function __BuildControl__control17(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxCloudControl.ASPxCloudControl = CType(ctrl, DevExpress.Web.ASPxCloudControl.ASPxCloudControl)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.ItemBeginEndTextColor = System.Drawing.Color.FromArgb(134, 134, 134)
        __ctrl.MaxColor = System.Drawing.Color.FromArgb(108, 108, 108)
        __ctrl.MinColor = System.Drawing.Color.FromArgb(134, 134, 134)
        __BuildControl__control18(__ctrl.DisabledStyle)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Color edit: stylesheet trio plus Spacing = 0, the same zero spacing given to the combo box,
    ''' date edit and drop-down edit.
    ''' </summary>
    Private Function __BuildControl__control19(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxColorEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxColorEdit)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.Spacing = 0
        Return __ctrl
    End Function
    ''' <summary>
    ''' Puts 5px between the loading image and its text; every loading panel style in this class
    ''' uses this same 5px value.
    ''' </summary>
    Private Sub __BuildControl__control21(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        DirectCast(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control22(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Combo box: stylesheet trio and zero spacing, then the loading panel style and its
    ''' Editors-folder image.
    ''' </summary>
    Private Function __BuildControl__control20(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxComboBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxComboBox)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.Spacing = 0
        __BuildControl__control21(__ctrl.LoadingPanelStyle)
        __BuildControl__control22(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Hides the pager summary text; DirectCast reaches Visible through the ButtonProperties type.
    ''' </summary>
    Private Sub __BuildControl__control25(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        DirectCast(__ctrl, DevExpress.Web.ASPxPager.ButtonProperties).Visible = False
    End Sub
    ''' <summary>
    ''' Counterpart to the helper above: the All button is explicitly made visible while the summary
    ''' is hidden.
    ''' </summary>
    Private Sub __BuildControl__control26(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        DirectCast(__ctrl, DevExpress.Web.ASPxPager.ButtonProperties).Visible = True
    End Sub
    ''' <summary>
    ''' Data view pager turns numeric page buttons on. It formats the current page with "{0}", so
    ''' page 3 reads just "3" with no surrounding text.
    ''' </summary>
    Private Sub __BuildControl__control24(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewPagerSettings)
        __ctrl.ShowNumericButtons = True
        __ctrl.CurrentPageNumberFormat = "{0}"
        __BuildControl__control25(__ctrl.Summary)
        __BuildControl__control26(__ctrl.AllButton)
    End Sub
    ''' <summary>
    ''' Data view loading image comes from the Web folder.
    ''' </summary>
    Private Sub __BuildControl__control27(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
    End Sub
    Private Sub __BuildControl__control28(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        DirectCast(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Pager text is white, while the next two helpers set the current page number and the page
    ''' size combo box to black.
    ''' </summary>
    Private Sub __BuildControl__control29(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
        DirectCast(__ctrl, System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.White
    End Sub
    Private Sub __BuildControl__control30(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
        DirectCast(__ctrl, System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.Black
    End Sub
    Private Sub __BuildControl__control32(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerComboBoxStyle)
        DirectCast(__ctrl, System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.Black
    End Sub
    ''' <summary>
    ''' Only the nested ComboBoxStyle of the page size item changes; the item style itself gets no
    ''' colour here.
    ''' </summary>
    Private Sub __BuildControl__control31(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
        __BuildControl__control32(__ctrl.ComboBoxStyle)
    End Sub
    ''' <summary>
    ''' Disabled data view content is a pale grey of 199,202,207, which leans slightly blue because
    ''' the blue channel is highest.
    ''' </summary>
    Private Sub __BuildControl__control33(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        DirectCast(__ctrl, System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.FromArgb(199, 202, 207)
    End Sub
    ''' <summary>
    ''' Data view skin, the widest chain in this class. After the stylesheet paths and two spacings,
    ''' it configures pager settings, the loading image and style, three pager styles and the
    ''' disabled style, each through its own helper.
    ''' </summary>
    Private Function __BuildControl__control23(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxDataView.ASPxDataView = CType(ctrl, DevExpress.Web.ASPxDataView.ASPxDataView)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        ' Items are 21px apart, while the pager panel spacing set below is 0px.
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(21, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __BuildControl__control24(__ctrl.PagerSettings)
        __BuildControl__control27(__ctrl.LoadingPanelImage)
        __BuildControl__control28(__ctrl.LoadingPanelStyle)
        __BuildControl__control29(__ctrl.PagerStyle)
        __BuildControl__control30(__ctrl.PagerCurrentPageNumberStyle)
        __BuildControl__control31(__ctrl.PagerPageSizeItemStyle)
        __BuildControl__control33(__ctrl.DisabledStyle)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Sets one pixel of spacing inside the header of the date edit's drop-down calendar.
    ''' </summary>
    Private Sub __BuildControl__control36(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        DirectCast(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control35(ByVal __ctrl As DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        __BuildControl__control36(__ctrl.HeaderStyle)
    End Sub
    ''' <summary>
    ''' Date edit reaches its calendar header through CalendarProperties, two helper levels deep.
    ''' The header helper is duplicated further down for the date navigator.
    ''' </summary>
    Private Function __BuildControl__control34(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDateEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDateEdit)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.Spacing = 0
        __BuildControl__control35(__ctrl.CalendarProperties)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Same 1px header spacing as the date edit calendar, applied to the date navigator's header.
    ''' </summary>
    Private Sub __BuildControl__control39(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        DirectCast(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control38(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        __BuildControl__control39(__ctrl.HeaderStyle)
    End Sub
    ''' <summary>
    ''' Date navigator: stylesheet trio, then Properties to HeaderStyle through the two helpers
    ''' above. No Spacing is set on the navigator itself.
    ''' </summary>
    Private Function __BuildControl__control37(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl, DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __BuildControl__control38(__ctrl.Properties)
        Return __ctrl
    End Function
    Private Sub __BuildControl__control42(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
    End Sub
    ''' <summary>
    ''' Dock panel images: sprite path plus the Web-folder loading image.
    ''' </summary>
    Private Sub __BuildControl__control41(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __BuildControl__control42(__ctrl.LoadingPanel)
    End Sub
    Private Sub __BuildControl__control44(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        DirectCast(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Dock panel's stylesheet path and postfix live on its Styles object, not on the control,
    ''' together with the 5px loading panel spacing.
    ''' </summary>
    Private Sub __BuildControl__control43(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __BuildControl__control44(__ctrl.LoadingPanel)
    End Sub
    ''' <summary>
    ''' Dock panel turns hot tracking off. All theme paths then arrive through Images and Styles
    ''' rather than through CssFilePath and CssPostfix on the panel itself.
    ''' </summary>
    Private Function __BuildControl__control40(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl, DevExpress.Web.ASPxDocking.ASPxDockPanel)
        __ctrl.EnableHotTrack = False
        __BuildControl__control41(__ctrl.Images)
        __BuildControl__control43(__ctrl.Styles)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Fixes the document viewer's toolbar pane at 28px tall.
    ''' </summary>
    Private Sub __BuildControl__control46(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(28, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control47(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
    End Sub
    ''' <summary>
    ''' Document viewer: stylesheet trio on the control, then the splitter styles and the Web-folder
    ''' loading image.
    ''' </summary>
    Private Function __BuildControl__control45(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __BuildControl__control46(__ctrl.StylesSplitter)
        __BuildControl__control47(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Drop-down edit: stylesheet trio and zero spacing, with no nested objects.
    ''' </summary>
    Private Function __BuildControl__control48(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.Spacing = 0
        Return __ctrl
    End Function
    Private Sub __BuildControl__control51(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        DirectCast(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' File manager's stylesheet path and postfix are set on its Styles object, along with the 5px
    ''' loading spacing.
    ''' </summary>
    Private Sub __BuildControl__control50(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __BuildControl__control51(__ctrl.LoadingPanel)
    End Sub
    ''' <summary>
    ''' File manager images: sprite path and the general loading image. A separate tvNodeLoading
    ''' image is used for folder container nodes while they load.
    ''' </summary>
    Private Sub __BuildControl__control52(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Office2010Black/Web/tvNodeLoading.gif"
    End Sub
    ''' <summary>
    ''' This helper and the three after it pick a sprite by CSS class instead of an image URL. Their
    ''' class names end in _Office2010Black, matching the CssPostfix used throughout.
    ''' </summary>
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_Office2010Black"
    End Sub
    Private Sub __BuildControl__control55(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_Office2010Black"
    End Sub
    Private Sub __BuildControl__control56(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortDown_Office2010Black"
    End Sub
    Private Sub __BuildControl__control57(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortUp_Office2010Black"
    End Sub
    ''' <summary>
    ''' Details view header icons for active filter, filter, sort down and sort up, each mapped to
    ''' its own sprite class.
    ''' </summary>
    Private Sub __BuildControl__control53(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)
        __BuildControl__control54(__ctrl.HeaderActiveFilter)
        __BuildControl__control55(__ctrl.HeaderFilter)
        __BuildControl__control56(__ctrl.HeaderSortDown)
        __BuildControl__control57(__ctrl.HeaderSortUp)
    End Sub
    ''' <summary>
    ''' File manager: styles, images and details view images, with no property set directly on the
    ''' control.
    ''' </summary>
    Private Function __BuildControl__control49(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)
        __BuildControl__control50(__ctrl.Styles)
        __BuildControl__control52(__ctrl.Images)
        __BuildControl__control53(__ctrl.ImagesDetailsView)
        Return __ctrl
    End Function
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Filter control images: sprite path and the Editors-folder loading image.
    ''' </summary>
    Private Sub __BuildControl__control59(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __BuildControl__control60(__ctrl.LoadingPanel)
    End Sub
    Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        DirectCast(__ctrl, DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
    End Sub
    ''' <summary>
    ''' Zero button-edit cell spacing on the editor styles the filter control holds in
    ''' StylesEditors.
    ''' </summary>
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
        __ctrl.ButtonEditCellSpacing = 0
    End Sub
    ''' <summary>
    ''' Like the dock panel and file manager, the filter control sets no stylesheet path on the
    ''' control; paths come from Images and Styles. The loading panel style and editor styles are
    ''' configured as separate objects.
    ''' </summary>
    Private Function __BuildControl__control58(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)
        __BuildControl__control59(__ctrl.Images)
        __BuildControl__control61(__ctrl.LoadingPanelStyle)
        __BuildControl__control62(__ctrl.Styles)
        __BuildControl__control63(__ctrl.StylesEditors)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Group box captions are bold and mid grey (106 per channel).
    ''' </summary>
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
        DirectCast(__ctrl, System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.FromArgb(106, 106, 106)
        DirectCast(__ctrl, System.Web.UI.WebControls.Style).Font.Bold = True
    End Sub
    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
        __BuildControl__control67(__ctrl.Caption)
    End Sub
    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
        __BuildControl__control66(__ctrl.LayoutGroupBox)
    End Sub
    ''' <summary>
    ''' Form layout: stylesheet path and postfix, then Styles to LayoutGroupBox to Caption through
    ''' three nested helpers. No sprite path is set.
    ''' </summary>
    Private Function __BuildControl__control64(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Black"
        __BuildControl__control65(__ctrl.Styles)
        Return __ctrl
    End Function
    ''' <summary>
    ''' Grid view loading images come from the GridView folder rather than the Web or Editors
    ''' folders.
    ''' </summary>
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/GridView/Loading.gif"
    End Sub
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/GridView/Loading.gif"
    End Sub
    ''' <summary>
    ''' Grid images: sprite path, then the same GridView loading image for both the main loading
    ''' panel and the status bar loading panel.
    ''' </summary>
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
        __BuildControl__control70(__ctrl.LoadingPanel)
        __BuildControl__control71(__ctrl.LoadingPanelOnStatusBar)
    End Sub
    ''' <summary>
    ''' Another setter for the same GridView loading image; it takes any ImageProperties and changes
    ''' only its Url.
    ''' </summary>
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Black/GridView/Loading.gif"
    End Sub
End Class
End Namespace
