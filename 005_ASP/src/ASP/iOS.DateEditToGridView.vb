Namespace ASP
Partial Public Class iOS
    Inherits Global.System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Fills in the calendar drop-down of a date editor in place. It receives the
    ''' CalendarProperties object that control55 takes from the editor, hands its HeaderStyle and
    ''' LoadingPanelImage to their own setters, and returns nothing. The DebuggerNonUserCode
    ''' attribute, repeated on every method here, marks the body as non-user code, so a debugger
    ''' with Just My Code enabled steps over it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control56(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.DateEditCalendarProperties)
        Me.__BuildControl__control57(__ctrl.HeaderStyle)
        Me.__BuildControl__control58(__ctrl.LoadingPanelImage)
        
    End Sub
    
    ''' <summary>
    ''' Applies the iOS look to a date editor and returns the same instance it was given. CType
    ''' raises InvalidCastException for any control that is not an ASPxDateEdit. A Nothing argument
    ''' passes the cast but fails with NullReferenceException at the first property assignment.
    ''' Every Function builder below follows this same cast-mutate-return pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxDateEdit
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxDateEdit)
        ' The "{0}" in these theme paths is a composite-format placeholder and stays in the string
        ' as written. styles.css and sprite.css use the same pattern under ~/App_Themes/iOS, so a
        ' folder rename has to be made in every builder that repeats these strings.
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        ' The postfix "iOS" matches the "_iOS" ending on the literal CSS class names assigned
        ' further down, such as dxeSwitch_iOS. Changing one without the other leaves the names out
        ' of step.
        __ctrl.CssPostfix = "iOS"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        ' Spacing is a plain integer 0 here, unlike the pixel Units used for spacing on style
        ' objects elsewhere in this class.
        __ctrl.Spacing = 0
        ' The calendar is configured after the editor's own paths, through the CalendarProperties
        ' object this editor holds. The function returns only once both levels are set.
        Me.__BuildControl__control56(__ctrl.CalendarProperties)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the date navigator's postfix and both theme paths. No nested style or image object is
    ''' touched, so no helper Sub is involved.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        __ctrl.CssPostfix = "iOS"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Points one loading-panel image at Web/Loading.gif. It is reached only through control61, for
    ''' the dock panel's images.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control62(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
        
    End Sub
    
    ''' <summary>
    ''' Sets the sprite path on the dock panel's image collection, then passes its LoadingPanel
    ''' image to control62 for the GIF URL.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control61(ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Me.__BuildControl__control62(__ctrl.LoadingPanel)
        
    End Sub
    
    ''' <summary>
    ''' Gives the dock panel's loading panel a 5-pixel gap between its image and its text. control78
    ''' and control104 set the same Unit(5, Pixel) on other loading panels, so a change made in only
    ''' one place makes those panels render differently.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control64(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Sets the paths and postfix on the dock panel's style collection, then hands its LoadingPanel
    ''' style to control64.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control63(ByVal __ctrl As Global.DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        Me.__BuildControl__control64(__ctrl.LoadingPanel)
        
    End Sub
    
    ''' <summary>
    ''' Themes a dock panel and returns it. Hot tracking is turned off, and images and styles are
    ''' configured by separate helper chains. There is no control-level CssFilePath here: the theme
    ''' paths are set on the Images and Styles objects instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxDocking.ASPxDockPanel
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxDocking.ASPxDockPanel)
        __ctrl.EnableHotTrack = false
        Me.__BuildControl__control61(__ctrl.Images)
        Me.__BuildControl__control63(__ctrl.Styles)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fixes the document viewer's toolbar pane at 56 pixels tall.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control66(ByVal __ctrl As Global.DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        __ctrl.ToolbarPaneHeight = New Global.System.Web.UI.WebControls.Unit(56, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Adds 35 pixels of extra width to toolbar combo boxes in the document viewer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control67(ByVal __ctrl As Global.DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerReportToolbarStyles)
        __ctrl.ToolbarComboBoxExtraWidth = New Global.System.Web.UI.WebControls.Unit(35, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Same Web/Loading.gif URL as control62, applied here to the document viewer's
    ''' LoadingPanelImage.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control68(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Web/Loading.gif"
        
    End Sub
    
    ''' <summary>
    ''' Themes a document viewer. After the control-level paths and postfix, it sets three nested
    ''' objects in turn: splitter styles (toolbar height), toolbar styles (combo width) and the
    ''' loading image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.XtraReports.Web.ASPxDocumentViewer
        __ctrl = CType(ctrl, Global.DevExpress.XtraReports.Web.ASPxDocumentViewer)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Me.__BuildControl__control66(__ctrl.StylesSplitter)
        Me.__BuildControl__control67(__ctrl.StylesToolbar)
        Me.__BuildControl__control68(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes a drop-down editor with the same four assignments as the date editor in control55.
    ''' There is no calendar step.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.Spacing = 0
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' "Browse..." is the NullText of the file manager's upload settings, so it appears while no
    ''' value has been entered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control71(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerSettingsUpload)
        __ctrl.NullText = "Browse..."
        
    End Sub
    
    ''' <summary>
    ''' The file manager's upload panel gets a fixed height of 71 pixels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control73(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerPanelStyle)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(71, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Sets the paths and postfix on the file manager's style collection, then passes its
    ''' UploadPanel style to control73.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control72(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerStyles)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        Me.__BuildControl__control73(__ctrl.UploadPanel)
        
    End Sub
    
    ''' <summary>
    ''' Sets the image URLs directly through .Url rather than through an ImageProperties helper. Two
    ''' different GIFs are used: Web/Loading.gif for the general loading panel, and
    ''' tvNodeLoading.gif for a folder node that is still loading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control74(ByVal __ctrl As Global.DevExpress.Web.ASPxFileManager.FileManagerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/iOS/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/iOS/Web/tvNodeLoading.gif"
        
    End Sub
    
    ''' <summary>
    ''' Themes a file manager. It runs three helpers in order, for upload settings, styles and
    ''' images, and returns the same control. No path is set on the control itself, only on its
    ''' Styles and Images.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxFileManager.ASPxFileManager
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxFileManager.ASPxFileManager)
        Me.__BuildControl__control71(__ctrl.SettingsUpload)
        Me.__BuildControl__control72(__ctrl.Styles)
        Me.__BuildControl__control74(__ctrl.Images)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The filter control uses the Editors folder's Loading.gif, not the Web folder copy used by
    ''' the dock panel and document viewer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control77(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
        
    End Sub
    
    ''' <summary>
    ''' Sets the sprite path on the filter control's images and hands its LoadingPanel to control77.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control76(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.FilterControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Me.__BuildControl__control77(__ctrl.LoadingPanel)
        
    End Sub
    
    ''' <summary>
    ''' Gives the filter control's loading panel the same 5-pixel image spacing as control64.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control78(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Sets the paths and postfix on the filter control's own styles. No nested style is changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control79(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.FilterControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        
    End Sub
    
    ''' <summary>
    ''' Removes cell spacing around editor buttons inside the filter control. The value is a plain
    ''' integer 0.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control80(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.EditorStyles)
        __ctrl.ButtonEditCellSpacing = 0
        
    End Sub
    
    ''' <summary>
    ''' Themes a filter control through four helpers, each mutating a different property object:
    ''' images, loading-panel style, styles and editor styles. No path is set on the control itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control75(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxFilterControl
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxFilterControl)
        Me.__BuildControl__control76(__ctrl.Images)
        Me.__BuildControl__control78(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control79(__ctrl.Styles)
        Me.__BuildControl__control80(__ctrl.StylesEditors)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Themes a form layout with only its style path and postfix.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control81(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxFormLayout.ASPxFormLayout
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Main loading-panel image for the lookup's embedded grid, taken from the GridView folder.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control84(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/GridView/Loading.gif"
        
    End Sub
    
    ''' <summary>
    ''' A separate status-bar loading animation, gvLoadingOnStatusBar.gif, used for the grid's
    ''' LoadingPanelOnStatusBar slot.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control85(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/GridView/gvLoadingOnStatusBar.gif"
        
    End Sub
    
    ''' <summary>
    ''' Sets the sprite path on the lookup grid's images and fills both loading-image slots through
    ''' control84 and control85.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control83(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Me.__BuildControl__control84(__ctrl.LoadingPanel)
        Me.__BuildControl__control85(__ctrl.LoadingPanelOnStatusBar)
        
    End Sub
    
    ''' <summary>
    ''' Editors/Loading.gif again, here for the filter control that belongs to the lookup's grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control87(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
        
    End Sub
    
    ''' <summary>
    ''' Unlike control76, this sets no sprite path on the filter-control images. Only the loading
    ''' image is assigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control86(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control87(__ctrl.LoadingPanel)
        
    End Sub
    
    ''' <summary>
    ''' With composite formatting, the "{0}" format reduces the current-page label to the bare
    ''' number. For example, page 3 renders as "3" with no surrounding words.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control89(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        
    End Sub
    
    ''' <summary>
    ''' Reaches the pager settings through the lookup's GridViewProperties and applies the
    ''' number-only page format.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control88(ByVal __ctrl As Global.DevExpress.Web.ASPxGridLookup.GridViewProperties)
        Me.__BuildControl__control89(__ctrl.SettingsPager)
        
    End Sub
    
    ''' <summary>
    ''' Leaves 5 pixels between a column header's text and its sorting image in the lookup grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control91(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Only the Header style of the lookup grid's styles is changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control90(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control91(__ctrl.Header)
        
    End Sub
    
    ''' <summary>
    ''' Progress-bar editors in the lookup grid get a 25-pixel height.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control93(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Calendar editors in the lookup grid get 1 pixel of header spacing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control94(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Applies the progress-bar and calendar-header settings to the lookup grid's editor styles.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control92(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control93(__ctrl.ProgressBar)
        Me.__BuildControl__control94(__ctrl.CalendarHeader)
        
    End Sub
    
    ''' <summary>
    ''' Adds 4 pixels of left padding before validation error text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control97(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Sets 4 pixels between the error image and its text, then pads the error text itself through
    ''' control97. Both values are 4 pixels, which keeps the gap and the padding the same size.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control97(__ctrl.ErrorTextPaddings)
        
    End Sub
    
    ''' <summary>
    ''' Only the ErrorFrameStyle of the validation settings is themed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control95(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control96(__ctrl.ErrorFrameStyle)
        
    End Sub
    
    ''' <summary>
    ''' Removes the border of the lookup's drop-down window.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control98(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.DropDownWindowStyle)
        __ctrl.Border.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        
    End Sub
    
    ''' <summary>
    ''' Themes a grid lookup, the deepest chain in this class. After the top-level paths and
    ''' postfix, seven helpers mutate in turn: grid images, filter images, grid properties (pager),
    ''' grid styles, editor styles, validation and drop-down window. Each receives a property object
    ''' of the lookup, and the lookup itself is returned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control82(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxGridLookup.ASPxGridLookup
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        __ctrl.CssPostfix = "iOS"
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        Me.__BuildControl__control83(__ctrl.GridViewImages)
        Me.__BuildControl__control86(__ctrl.GridViewImagesFilterControl)
        Me.__BuildControl__control88(__ctrl.GridViewProperties)
        Me.__BuildControl__control90(__ctrl.GridViewStyles)
        Me.__BuildControl__control92(__ctrl.GridViewStylesEditors)
        Me.__BuildControl__control95(__ctrl.ValidationSettings)
        Me.__BuildControl__control98(__ctrl.DropDownWindowStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Same GridView Loading.gif as control84, applied to a standalone grid rather than the
    ''' lookup's grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control101(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/GridView/Loading.gif"
        
    End Sub
    
    ''' <summary>
    ''' Same status-bar GIF as control85, for the standalone grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control102(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/GridView/gvLoadingOnStatusBar.gif"
        
    End Sub
    
    ''' <summary>
    ''' Sets the sprite path and both loading images for the grid configured in control99.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control100(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Me.__BuildControl__control101(__ctrl.LoadingPanel)
        Me.__BuildControl__control102(__ctrl.LoadingPanelOnStatusBar)
        
    End Sub
    
    ''' <summary>
    ''' Gives the standalone grid's loading panel the same 5-pixel image spacing used elsewhere.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control104(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Only the LoadingPanel style of the grid's styles is changed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control103(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control104(__ctrl.LoadingPanel)
        
    End Sub
    
    ''' <summary>
    ''' Editors/Loading.gif for the standalone grid's filter control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control106(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/iOS/Editors/Loading.gif"
        
    End Sub
    
    ''' <summary>
    ''' Sets only the filter-control loading image. No sprite path is set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control105(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control106(__ctrl.LoadingPanel)
        
    End Sub
    
    ''' <summary>
    ''' Number-only page format again. Page 12 renders as "12".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control107(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        
    End Sub
    
    ''' <summary>
    ''' Shows only horizontal grid lines, so rows are separated and columns are not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control108(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridViewSettings)
        __ctrl.GridLines = Global.System.Web.UI.WebControls.GridLines.Horizontal
        
    End Sub
    
    ''' <summary>
    ''' The header filter popup cannot be made smaller than 250 by 250 pixels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control110(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewHeaderFilterPopupSettings)
        __ctrl.MinWidth = New Global.System.Web.UI.WebControls.Unit(250, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.MinHeight = New Global.System.Web.UI.WebControls.Unit(250, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' The customization window opens 200 pixels wide. This is a fixed width, not a minimum like
    ''' the header filter's.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control111(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewCustomizationWindowPopupSettings)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(200, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Sends the header-filter and customization-window settings of the grid's popup settings to
    ''' their own setters.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control109(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings)
        Me.__BuildControl__control110(__ctrl.HeaderFilter)
        Me.__BuildControl__control111(__ctrl.CustomizationWindow)
        
    End Sub
    
    ''' <summary>
    ''' Themes an ASPxGridView with loading panels, filter images, the pager, horizontal lines and
    ''' popup sizes. control112 also accepts an ASPxGridView but sets a different group of
    ''' properties. Nothing in these methods chooses which one runs for a given grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridView
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxGridView.ASPxGridView)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        Me.__BuildControl__control100(__ctrl.Images)
        Me.__BuildControl__control103(__ctrl.Styles)
        Me.__BuildControl__control105(__ctrl.ImagesFilterControl)
        Me.__BuildControl__control107(__ctrl.SettingsPager)
        Me.__BuildControl__control108(__ctrl.Settings)
        Me.__BuildControl__control109(__ctrl.SettingsPopup)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets only the sprite path on the grid's images. No loading GIFs are assigned, unlike
    ''' control100.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control113(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        
    End Sub
    
    ''' <summary>
    ''' Number-only page format for the grid themed by control112.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control114(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        
    End Sub
    
    ''' <summary>
    ''' Casts SpriteProperties to ImageSpriteProperties to set its CssClass, giving the checked
    ''' checkbox the "switch on" sprite class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control116(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
        CType(__ctrl.SpriteProperties,Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties).CssClass = "dxEditors_edtCheckBoxSwitchOn_iOS"
        
    End Sub
    
    ''' <summary>
    ''' The same cast gives the unchecked checkbox the "switch off" class, so checked and unchecked
    ''' differ only by these two class names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control117(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties)
        CType(__ctrl.SpriteProperties,Global.DevExpress.Web.ASPxClasses.ImageSpriteProperties).CssClass = "dxEditors_edtCheckBoxSwitchOff_iOS"
        
    End Sub
    
    ''' <summary>
    ''' Applies the on and off sprite classes to the grid's CheckBoxChecked and CheckBoxUnchecked
    ''' editor images.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control115(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewEditorImages)
        Me.__BuildControl__control116(__ctrl.CheckBoxChecked)
        Me.__BuildControl__control117(__ctrl.CheckBoxUnchecked)
        
    End Sub
    
    ''' <summary>
    ''' Casts to System.Web Style so that Style.CssClass is the property assigned. It marks a
    ''' focused checkbox with dxeSwitchFocused_iOS.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control119(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.EditorDecorationStyle)
        CType(__ctrl,Global.System.Web.UI.WebControls.Style).CssClass = "dxeSwitchFocused_iOS"
        
    End Sub
    
    ''' <summary>
    ''' The unfocused checkbox gets dxeSwitch_iOS through the same cast.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control120(ByVal __ctrl As Global.DevExpress.Web.ASPxEditors.EditorDecorationStyle)
        CType(__ctrl,Global.System.Web.UI.WebControls.Style).CssClass = "dxeSwitch_iOS"
        
    End Sub
    
    ''' <summary>
    ''' Sets the focused and normal checkbox styles. Together with control115, this renders grid
    ''' checkboxes as switches.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control118(ByVal __ctrl As Global.DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control119(__ctrl.CheckBoxFocused)
        Me.__BuildControl__control120(__ctrl.CheckBox)
        
    End Sub
    
    ''' <summary>
    ''' Themes an ASPxGridView with switch-style checkboxes: the sprite path, number-only pager, on
    ''' and off images and focused and normal classes. It does not set loading panels, grid lines or
    ''' popup sizes, which control99 handles for its grid.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridView
        __ctrl = CType(ctrl, Global.DevExpress.Web.ASPxGridView.ASPxGridView)
        __ctrl.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        __ctrl.CssPostfix = "iOS"
        Me.__BuildControl__control113(__ctrl.Images)
        Me.__BuildControl__control114(__ctrl.SettingsPager)
        Me.__BuildControl__control115(__ctrl.ImagesEditors)
        Me.__BuildControl__control118(__ctrl.StylesEditors)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets 11 pixels of spacing on the headline's date.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control122(ByVal __ctrl As Global.DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(11, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Fixes headline content line height at 16 pixels.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control123(ByVal __ctrl As Global.DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
        __ctrl.LineHeight = New Global.System.Web.UI.WebControls.Unit(16, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
    ''' <summary>
    ''' Sets 20 pixels of spacing on the headline panel style.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control124(ByVal __ctrl As Global.DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)
        
    End Sub
    
End Class
End Namespace
