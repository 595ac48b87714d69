Namespace ASP
Partial Public Class Moderno
    Inherits Global.System.Web.UI.PageTheme

    '''<summary>
    '''Control __BuildControl__control184.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Points the navigation bar's loading-panel image at the Web folder of the Moderno theme.
        ' ASP.NET resolves the leading "~" against the application root, so the path does not
        ' depend on which page uses the control. Four more image helpers in this class set this
        ' same URL string, each for a different control, so renaming the folder means editing
        ' every copy.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control183.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control183(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar
        ' CType on a reference type is a checked conversion. A control that is not an ASPxNavBar
        ' raises InvalidCastException here, before any property is set. A Nothing argument
        ' converts to Nothing and then fails on the first assignment below.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        ' The {0} token stays in the string as written. The sprite.css and styles.css paths use
        ' the same folder pattern, here and in every other builder in this class, so a change to
        ' the theme's folder layout has to be made in each path.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        ' An explicit zero-pixel Unit leaves no gap between groups. Unlike Unit.Empty, Unit(0,
        ' Pixel) reports IsEmpty as False, so it counts as a real value of zero.
        __ctrl.GroupSpacing = New Global.System.Web.UI.WebControls.Unit(0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The postfix repeats the theme folder name used in the paths, but the two are separate
        ' literals, so renaming the theme needs both changed.
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Hands the bar's own LoadingPanelImage object to the helper, which sets its Url in place
        ' and returns nothing. Its effect therefore exists only on the object passed here.
        Me.__BuildControl__control184(__ctrl.LoadingPanelImage)
        ' Assigning to the function name sets the return value: the instance that came in, now
        ' configured, typed back as Control.
        __BuildControl__control183 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control187.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        ' The All button stays visible but its Text is set to an empty string. The parent turns on
        ' ShowDefaultImages before it calls this helper.
        __ctrl.Text = ""
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control188.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control188(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        ' Same two settings as the All button: shown, with the caption cleared. Each button type
        ' has its own helper, so changing one leaves the others as they are.
        __ctrl.Text = ""
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control189.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        ' The Last button keeps the same empty caption and visible state as the First button, so
        ' the pager's two ends stay matched.
        __ctrl.Text = ""
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control190.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        ' The Next button follows the same empty-caption, visible rule.
        __ctrl.Text = ""
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control191.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        ' The Prev button mirrors the Next button. Edit them together to keep forward and back
        ' symmetric.
        __ctrl.Text = ""
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control192.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        ' Hides the summary for the news control's pager only. The standalone pager built in
        ' __BuildControl__control199 hides its own summary through a separate helper.
        __ctrl.Visible = false
    End Sub

    '''<summary>
    '''Control __BuildControl__control186.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        ' Default images are switched on before the per-button helpers run, so the buttons whose
        ' captions are cleared below still have images enabled.
        __ctrl.ShowDefaultImages = true
        ' With "{0}" as the format, the current page number appears with no surrounding text, so
        ' page 3 formats as "3".
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Each pager button object is reached through its PagerSettings property and passed to its
        ' own helper. Five helpers show the buttons with blank text, and the last one hides the
        ' summary.
        Me.__BuildControl__control187(__ctrl.AllButton)
        Me.__BuildControl__control188(__ctrl.FirstPageButton)
        Me.__BuildControl__control189(__ctrl.LastPageButton)
        Me.__BuildControl__control190(__ctrl.NextPageButton)
        Me.__BuildControl__control191(__ctrl.PrevPageButton)
        ' The summary is the one pager part in this group that ends up hidden.
        Me.__BuildControl__control192(__ctrl.Summary)
    End Sub

    '''<summary>
    '''Control __BuildControl__control193.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control193(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        ' Sets a 5-pixel spacing on the item date style.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(5,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control194.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control194(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        ' The left item panel gets 25 pixels of spacing. The right panel gets the same value from
        ' its own helper, so the two stay equal only if both are edited together.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(25,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control195.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control195(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        ' Matches the 25 pixels set for the left panel.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(25,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control196.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control196(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Same Web/Loading.gif path as the other Web-folder loading images, here for the news
        ' control.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control185.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control185(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
        ' The same checked cast as in the other builders: the wrong control type raises
        ' InvalidCastException before any setting is applied.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        ' The PagerAlign value comes from the DevExpress.Web.ASPxDataView namespace, not the
        ' news-control one, even though the target is an ASPxNewsControl.
        __ctrl.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Center
        ' Zero pixels of pager panel spacing, given as an explicit pixel Unit.
        __ctrl.PagerPanelSpacing = New Global.System.Web.UI.WebControls.Unit(0,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Configures the pager through its nested button helpers. That includes clearing captions,
        ' which the standalone pager below does not do.
        Me.__BuildControl__control186(__ctrl.PagerSettings)
        ' The date style gets 5 pixels and the two side panels get 25 each, from the calls that
        ' follow.
        Me.__BuildControl__control193(__ctrl.ItemDateStyle)
        Me.__BuildControl__control194(__ctrl.ItemLeftPanelStyle)
        Me.__BuildControl__control195(__ctrl.ItemRightPanelStyle)
        ' The loading image is set last, after styles and pager, from a helper used only here.
        Me.__BuildControl__control196(__ctrl.LoadingPanelImage)
        ' Returns the same instance that was passed in, now styled.
        __BuildControl__control185 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control198.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control198(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading image for the page control. It repeats the Web-folder path used by the other
        ' general controls.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control197.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control197(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl
        ' Checked conversion to ASPxPageControl. Any other control type throws here.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        ' Puts 3 pixels between tabs. This is the only tab spacing set in this class.
        __ctrl.TabSpacing = New Global.System.Web.UI.WebControls.Unit(3,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' The loading panel image is configured after the CSS paths, on the control's own
        ' LoadingPanelImage object.
        Me.__BuildControl__control198(__ctrl.LoadingPanelImage)
        ' Returns the configured control as a plain Control.
        __BuildControl__control197 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control200.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control200(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        ' Hides the standalone pager's summary, independently of the news control's pager.
        __ctrl.Visible = false
    End Sub

    '''<summary>
    '''Control __BuildControl__control201.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control201(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        ' Only Visible is set here. Unlike the news pager helpers, the button's Text is left
        ' unchanged.
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control202.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control202(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        ' The Prev button is shown and its caption is left as is.
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control203.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control203(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        ' The First button is shown with its caption left as is.
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control204.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control204(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        ' The Last button is shown, which completes the four navigation buttons made visible for
        ' this pager.
        __ctrl.Visible = true
    End Sub

    '''<summary>
    '''Control __BuildControl__control199.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control199(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager
        ' Checked conversion to ASPxPager. The wrong type raises InvalidCastException.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
        ' The CSS path is set before the postfix here, while most builders set the postfix first.
        ' Each is a plain property assignment.
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        ' "{0}" shows the bare page number, the same format as the news pager.
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' Numeric page buttons are turned on explicitly, alongside the first, prev, next and last
        ' buttons shown below.
        __ctrl.ShowNumericButtons = true
        ' The summary is hidden first, then the four navigation buttons are shown, each through
        ' its own helper.
        Me.__BuildControl__control200(__ctrl.Summary)
        Me.__BuildControl__control201(__ctrl.NextPageButton)
        Me.__BuildControl__control202(__ctrl.PrevPageButton)
        Me.__BuildControl__control203(__ctrl.FirstPageButton)
        Me.__BuildControl__control204(__ctrl.LastPageButton)
        ' Returns the configured pager.
        __BuildControl__control199 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control206.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control206(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
        ' The pivot grid's pager uses the same bare "{0}" page-number format as the other pagers.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    '''<summary>
    '''Control __BuildControl__control207.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control207(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsCustomization)
        ' The width and height are converted to Short. Both 200 and 220 fall within the Short
        ' range of -32768 to 32767, but a constant outside that range cannot be converted.
        __ctrl.CustomizationWindowWidth = CType(200,Short)
        ' The customization window's height, 220, is 20 more than its width, 200.
        __ctrl.CustomizationWindowHeight = CType(220,Short)
    End Sub

    '''<summary>
    '''Control __BuildControl__control209.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control209(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The pivot grid takes its loading image from the PivotGrid folder, not the Web folder the
        ' other controls use.
        __ctrl.Url = "~/App_Themes/Moderno/PivotGrid/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control208.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control208(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsLoadingPanel)
        ' The loading-panel options hold their image in a nested Image object, so an extra helper
        ' level is needed to reach its Url.
        Me.__BuildControl__control209(__ctrl.Image)
    End Sub

    '''<summary>
    '''Control __BuildControl__control211.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control211(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        ' A separate image is used while a tree view node is loading, distinct from the general
        ' loading panel image.
        __ctrl.Url = "~/App_Themes/Moderno/PivotGrid/tvNodeLoading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control212.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control212(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Same URL as the options loading image, but set on Images.LoadingPanel instead of
        ' OptionsLoadingPanel.Image. Both must be updated to change it.
        __ctrl.Url = "~/App_Themes/Moderno/PivotGrid/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control210.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control210(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        ' Only the sprite path is set on the pivot grid's images; its styles object gets the CSS
        ' path separately.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        ' The node-loading image is set before the general loading panel image, each through its
        ' own helper.
        Me.__BuildControl__control211(__ctrl.TreeViewNodeLoadingPanel)
        Me.__BuildControl__control212(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control214.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control214(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The pivot grid's editor images use the Editors folder's loading image.
        __ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control213.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control213(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorImages)
        ' The editor image set holds its loading image under LoadingPanel, reached through this
        ' one helper.
        Me.__BuildControl__control214(__ctrl.LoadingPanel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control215.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control215(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        ' The pivot grid sets its postfix and CSS path on the Styles object rather than on the
        ' control itself.
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
    End Sub

    '''<summary>
    '''Control __BuildControl__control205.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control205(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
        ' Checked conversion to ASPxPivotGrid. A different control type throws before any option
        ' is applied.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        ' All pivot settings go through nested option and style objects: pager, customization,
        ' loading panel, images, editor images, then styles.
        Me.__BuildControl__control206(__ctrl.OptionsPager)
        Me.__BuildControl__control207(__ctrl.OptionsCustomization)
        Me.__BuildControl__control208(__ctrl.OptionsLoadingPanel)
        Me.__BuildControl__control210(__ctrl.Images)
        Me.__BuildControl__control213(__ctrl.ImagesEditors)
        Me.__BuildControl__control215(__ctrl.Styles)
        ' Returns the configured pivot grid.
        __BuildControl__control205 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control217.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control217(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Popup control loading image, the same Web-folder path as the other general controls.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control216.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control216(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl
        ' Checked conversion to ASPxPopupControl.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' The loading image is the only nested setting for the popup. The rest are path and
        ' postfix strings.
        Me.__BuildControl__control217(__ctrl.LoadingPanelImage)
        ' Returns the configured popup.
        __BuildControl__control216 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control219.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control219(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' Loading image for the popup menu.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control220.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control220(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' Offsets are Short values. First, last and every other item all get X = 1 and Y = -2, so
        ' one setting for all three cases.
        __ctrl.FirstItemX = CType(1,Short)
        __ctrl.FirstItemY = CType(-2,Short)
        __ctrl.LastItemX = CType(1,Short)
        __ctrl.LastItemY = CType(-2,Short)
        __ctrl.X = CType(1,Short)
        __ctrl.Y = CType(-2,Short)
    End Sub

    '''<summary>
    '''Control __BuildControl__control221.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control221(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' Identical values to the root-item offsets, but set through a separate helper, so the two
        ' stay matched only if both are edited.
        __ctrl.FirstItemX = CType(1,Short)
        __ctrl.FirstItemY = CType(-2,Short)
        __ctrl.LastItemX = CType(1,Short)
        __ctrl.LastItemY = CType(-2,Short)
        __ctrl.X = CType(1,Short)
        __ctrl.Y = CType(-2,Short)
    End Sub

    '''<summary>
    '''Control __BuildControl__control218.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control218(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxPopupMenu
        ' Checked conversion to ASPxPopupMenu.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxPopupMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control219(__ctrl.LoadingPanelImage)
        ' Root items and nested items get their sub-menu offsets from two different helpers with
        ' the same numbers.
        Me.__BuildControl__control220(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control221(__ctrl.ItemSubMenuOffset)
        ' Returns the configured popup menu.
        __BuildControl__control218 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control222.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control222(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxProgressBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxProgressBar)
        ' Fixes the progress bar height at 36 pixels.
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(36,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Returns the progress bar with its height and CSS settings applied.
        __BuildControl__control222 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control223.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control223(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButton
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButton)
        ' Puts 4 pixels between the radio button and its text. The radio button list below uses
        ' the same value from its own literal.
        __ctrl.TextSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        __BuildControl__control223 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control224.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control224(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxRadioButtonList
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxRadioButtonList)
        ' Matches the single radio button's 4-pixel text spacing.
        __ctrl.TextSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        __BuildControl__control224 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control225.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control225(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxRatingControl.ASPxRatingControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRatingControl.ASPxRatingControl)
        ' The rating control uses an image map from the Web folder, and each item is 32 by 32.
        __ctrl.ImageMapUrl = "~/App_Themes/Moderno/Web/rcMapImage.png"
        ' Width and height are converted to Short. 32 fits well within that range.
        __ctrl.ItemWidth = CType(32,Short)
        __ctrl.ItemHeight = CType(32,Short)
        __BuildControl__control225 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control227.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control227(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonImages)
        ' The ribbon's image object only gets the sprite CSS path.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
    End Sub

    '''<summary>
    '''Control __BuildControl__control228.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control228(ByVal __ctrl As DevExpress.Web.ASPxRibbon.RibbonStyles)
        ' The ribbon's styles hold the CSS path and postfix. The ribbon control itself receives
        ' neither directly.
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        __ctrl.CssPostfix = "Moderno"
    End Sub

    '''<summary>
    '''Control __BuildControl__control226.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control226(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxRibbon.ASPxRibbon
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRibbon.ASPxRibbon)
        ' The ribbon is configured only through its Images and Styles objects.
        Me.__BuildControl__control227(__ctrl.Images)
        Me.__BuildControl__control228(__ctrl.Styles)
        ' Returns the configured ribbon.
        __BuildControl__control226 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control231.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control231(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        ' Adds 6 pixels of padding on the left and right. Top and bottom padding are not set here.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(6,Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New Global.System.Web.UI.WebControls.Unit(6,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control230.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control230(ByVal __ctrl As DevExpress.Web.ASPxRoundPanel.GroupBoxHeaderStyle)
        ' The group box header style reaches its padding through a nested Paddings object.
        Me.__BuildControl__control231(__ctrl.Paddings)
    End Sub

    '''<summary>
    '''Control __BuildControl__control229.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control229(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxRoundPanel.ASPxRoundPanel)
        ' Default images are turned off for the round panel, the opposite of the news control's
        ' pager setting.
        __ctrl.ShowDefaultImages = false
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Header padding is applied after the CSS settings, through two helper levels.
        Me.__BuildControl__control230(__ctrl.GroupBoxHeaderStyle)
        ' Returns the configured round panel.
        __BuildControl__control229 = __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control234.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control234(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ResourceNavigatorStyles)
        ' The resource navigator gets 4 pixels between buttons.
        __ctrl.ButtonSpacing = New Global.System.Web.UI.WebControls.Unit(4,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control235.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control235(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewSelectorStyles)
        ' The view selector uses 2 pixels between buttons, half the resource navigator's spacing.
        __ctrl.ButtonSpacing = New Global.System.Web.UI.WebControls.Unit(2,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control236.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control236(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ViewNavigatorStyles)
        ' The view navigator matches the view selector's 2 pixels.
        __ctrl.ButtonSpacing = New Global.System.Web.UI.WebControls.Unit(2,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control238.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control238(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The calendar header spacing is 1 pixel.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control239.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control239(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        ' The calendar footer spacing is 16 pixels, set separately from the header's 1 pixel.
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(16,Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    '''<summary>
    '''Control __BuildControl__control237.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control237(ByVal __ctrl As DevExpress.Web.ASPxScheduler.SchedulerEditorStyles)
        ' The button-edit cell spacing is a Short set to zero. The calendar header and footer are
        ' then styled by their own helpers.
        __ctrl.ButtonEditCellSpacing = CType(0,Short)
        Me.__BuildControl__control238(__ctrl.CalendarHeader)
        Me.__BuildControl__control239(__ctrl.CalendarFooter)
    End Sub

    '''<summary>
    '''Control __BuildControl__control233.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control233(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerStyles)
        ' Gainsboro is a named System.Drawing.Color used as the scheduler's selection color.
        __ctrl.SelectionColor = System.Drawing.Color.Gainsboro
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Each scheduler style group, the resource navigator, view selector, view navigator and
        ' form editors, is passed to its own helper after the CSS settings.
        Me.__BuildControl__control234(__ctrl.ResourceNavigator)
        Me.__BuildControl__control235(__ctrl.ViewSelector)
        Me.__BuildControl__control236(__ctrl.ViewNavigator)
        Me.__BuildControl__control237(__ctrl.FormEditors)
    End Sub

    '''<summary>
    '''Control __BuildControl__control241.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control241(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        ' The scheduler uses the loading image from its own Scheduler folder.
        __ctrl.Url = "~/App_Themes/Moderno/Scheduler/Loading.gif"
    End Sub

    '''<summary>
    '''Control __BuildControl__control240.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control240(ByVal __ctrl As DevExpress.Web.ASPxScheduler.ASPxSchedulerImages)
        ' Scheduler images get the sprite path, then the loading panel image through a nested
        ' helper.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control241(__ctrl.LoadingPanel)
    End Sub

End Class
End Namespace
