' Applies the BlackGlass look to DevExpress web controls by setting style-sheet paths, a CSS class
' postfix, loading-image URLs, pixel sizes and colours. Each Function takes a general Control,
' casts it to one concrete DevExpress control type, and passes that control's nested style, image,
' pager or validation objects to small Sub helpers. Each helper sets only a few values. The
' helpers share no state and read nothing back, so calls within a builder depend on each other
' only through the objects they are handed. Each Function returns the same instance it received.
' Every path points under ~/App_Themes/BlackGlass, so moving or renaming the theme folder means
' changing each literal here.
Namespace ASP
Partial Public Class BlackGlass
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Sets only the toolbar pane height of the viewer's splitter styles, to 28 pixels; the other
    ''' splitter values are not touched here.
    ''' </summary>
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(28, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Points the viewer's loading-panel image at Web/Loading.gif, the same file the file manager,
    ''' HTML editor file manager and image gallery helpers use.
    ''' </summary>
    Private Sub __BuildControl__control64(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxDocumentViewer; CType throws InvalidCastException if the control
    ''' passed in is another type. The style sheet paths keep a {0} placeholder where the
    ''' loading-image URLs name a fixed folder such as Web or Editors.
    ''' </summary>
    Private Function __BuildControl__control62(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl, DevExpress.XtraReports.Web.ASPxDocumentViewer)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        ' The splitter styles and the loading image are separate sub-objects, so these two calls
        ' can run in either order.
        Me.__BuildControl__control63(__ctrl.StylesSplitter)
        Me.__BuildControl__control64(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds 4 pixels of left padding before the validation error text, matching the 4-pixel image
    ''' spacing the caller sets on the same error frame.
    ''' </summary>
    Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control68(__ctrl.ErrorTextPaddings)
    End Sub
    ''' <summary>
    ''' Gives the drop-down edit's validation the fixed English message Error has occurred, then
    ''' styles the frame around it.
    ''' </summary>
    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
        Me.__BuildControl__control67(__ctrl.ErrorFrameStyle)
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxDropDownEdit. It sets the same three theme values as the viewer in a
    ''' different order, which has no effect because each is an independent property. It then passes
    ''' the validation settings down a three-level chain: settings, error frame, then error text
    ''' paddings.
    ''' </summary>
    Private Function __BuildControl__control65(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control66(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Here the style sheet path and postfix go on the file manager's Styles object, not on the
    ''' control itself as in the viewer and drop-down builders.
    ''' </summary>
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
    End Sub
    ''' <summary>
    ''' Sets two loading images from the Web folder: Loading.gif for the general panel and
    ''' tvNodeLoading.gif for folder-tree nodes.
    ''' </summary>
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/BlackGlass/Web/tvNodeLoading.gif"
    End Sub
    ''' <summary>
    ''' Each of the four header image helpers sets only a sprite CSS class, not a URL, so the
    ''' picture comes from the sprite sheet named by SpriteCssFilePath. Every class ends in
    ''' _BlackGlass, the same text used as CssPostfix.
    ''' </summary>
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_BlackGlass"
    End Sub
    Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_BlackGlass"
    End Sub
    Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortDown_BlackGlass"
    End Sub
    Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortUp_BlackGlass"
    End Sub
    ''' <summary>
    ''' Maps each details-view header image to its own helper: active filter, filter, sort down and
    ''' sort up. Swapping two of these calls would swap the icons.
    ''' </summary>
    Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)
        Me.__BuildControl__control73(__ctrl.HeaderActiveFilter)
        Me.__BuildControl__control74(__ctrl.HeaderFilter)
        Me.__BuildControl__control75(__ctrl.HeaderSortDown)
        Me.__BuildControl__control76(__ctrl.HeaderSortUp)
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxFileManager. It sets nothing on the control directly and does all its
    ''' work through Styles, Images and ImagesDetailsView.
    ''' </summary>
    Private Function __BuildControl__control69(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl, DevExpress.Web.ASPxFileManager.ASPxFileManager)
        Me.__BuildControl__control70(__ctrl.Styles)
        Me.__BuildControl__control71(__ctrl.Images)
        Me.__BuildControl__control72(__ctrl.ImagesDetailsView)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The filter control's loading image comes from the Editors folder, not the Web folder the
    ''' viewer uses.
    ''' </summary>
    Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub
    Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control79(__ctrl.LoadingPanel)
    End Sub
    Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxFilterControl: images first (sprite sheet and loading panel), then
    ''' styles.
    ''' </summary>
    Private Function __BuildControl__control77(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxFilterControl)
        Me.__BuildControl__control78(__ctrl.Images)
        Me.__BuildControl__control80(__ctrl.Styles)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Color.FromArgb with three arguments gives an opaque colour. Equal red, green and blue of 109
    ''' make a neutral mid grey for group box captions.
    ''' </summary>
    Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(109, 109, 109)
    End Sub
    Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
        Me.__BuildControl__control84(__ctrl.Caption)
    End Sub
    Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
        Me.__BuildControl__control83(__ctrl.LayoutGroupBox)
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxFormLayout. Besides the theme paths, it sets only the group box
    ''' caption colour, reached through Styles, LayoutGroupBox and Caption in turn.
    ''' </summary>
    Private Function __BuildControl__control81(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl, DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        Me.__BuildControl__control82(__ctrl.Styles)
        Return __ctrl
    End Function

    ''' <summary>
    ''' The lookup's grid uses two loading images from the GridView folder: Loading.gif for the main
    ''' panel and gvLoadingOnStatusBar.gif for the status-bar variant.
    ''' </summary>
    Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/GridView/Loading.gif"
    End Sub
    Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/GridView/gvLoadingOnStatusBar.gif"
    End Sub
    Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control87(__ctrl.LoadingPanel)
        Me.__BuildControl__control88(__ctrl.LoadingPanelOnStatusBar)
    End Sub
    Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Unlike the filter control's own images helper, this one sets no sprite path, only the
    ''' loading panel URL.
    ''' </summary>
    Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control90(__ctrl.LoadingPanel)
    End Sub
    ''' <summary>
    ''' Header images get 5 pixels of spacing, for sorting glyphs and for other images alike.
    ''' </summary>
    Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        Me.__BuildControl__control92(__ctrl.Header)
    End Sub
    ''' <summary>
    ''' Forces the first-page button to be visible; the helper below does the same for the last-page
    ''' button.
    ''' </summary>
    Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Visible = True
    End Sub
    Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = True
    End Sub
    ''' <summary>
    ''' With {0} as the whole format, the current page number is shown bare, so page 3 reads as 3
    ''' with no text around it.
    ''' </summary>
    Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        Me.__BuildControl__control95(__ctrl.FirstPageButton)
        Me.__BuildControl__control96(__ctrl.LastPageButton)
    End Sub
    ''' <summary>
    ''' The lookup reaches its pager through GridViewProperties.SettingsPager, whereas the grid
    ''' builder uses SettingsPager on the grid itself.
    ''' </summary>
    Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
        Me.__BuildControl__control94(__ctrl.SettingsPager)
    End Sub
    ''' <summary>
    ''' Sets a 25-pixel progress bar height for editors inside the lookup's grid.
    ''' </summary>
    Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Sets 1 pixel of spacing in the calendar header of the lookup grid's editors.
    ''' </summary>
    Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control98(__ctrl.ProgressBar)
        Me.__BuildControl__control99(__ctrl.CalendarHeader)
    End Sub
    ''' <summary>
    ''' Uses the same message as the drop-down edit, but without the error frame and padding
    ''' styling.
    ''' </summary>
    Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        __ctrl.ErrorText = "Error has occurred"
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxGridLookup. It repeats almost every value the ASPxGridView builder
    ''' below sets, but through its own copy of each helper. A change to the grid's look must
    ''' therefore be made in both chains to keep them alike. Unlike the grid, it also sets a sprite
    ''' path on the control itself and a validation message.
    ''' </summary>
    Private Function __BuildControl__control85(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl, DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control86(__ctrl.GridViewImages)
        Me.__BuildControl__control89(__ctrl.GridViewImagesFilterControl)
        Me.__BuildControl__control91(__ctrl.GridViewStyles)
        Me.__BuildControl__control93(__ctrl.GridViewProperties)
        Me.__BuildControl__control97(__ctrl.GridViewStylesEditors)
        Me.__BuildControl__control100(__ctrl.ValidationSettings)
        Return __ctrl
    End Function

    Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/GridView/Loading.gif"
    End Sub
    Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/GridView/gvLoadingOnStatusBar.gif"
    End Sub
    ''' <summary>
    ''' Mirrors the lookup's images helper: the same sprite path and the same two GridView loading
    ''' images.
    ''' </summary>
    Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control103(__ctrl.LoadingPanel)
        Me.__BuildControl__control104(__ctrl.LoadingPanelOnStatusBar)
    End Sub
    Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
    End Sub
    ''' <summary>
    ''' Like the lookup's filter-control helper, this sets only the loading panel URL, with no
    ''' sprite path.
    ''' </summary>
    Private Sub __BuildControl__control105(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control106(__ctrl.LoadingPanel)
    End Sub
    Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        Me.__BuildControl__control108(__ctrl.Header)
    End Sub
    Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Visible = True
    End Sub
    Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = True
    End Sub
    ''' <summary>
    ''' Uses the same pager settings as the lookup: a bare page number, and first and last buttons
    ''' forced visible.
    ''' </summary>
    Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        Me.__BuildControl__control110(__ctrl.FirstPageButton)
        Me.__BuildControl__control111(__ctrl.LastPageButton)
    End Sub
    Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Uses the same editor sizes as the lookup: a 25-pixel progress bar and 1-pixel calendar
    ''' header spacing.
    ''' </summary>
    Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control113(__ctrl.ProgressBar)
        Me.__BuildControl__control114(__ctrl.CalendarHeader)
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxGridView. It sets the theme paths on the control, then images,
    ''' filter-control images, styles, pager and editor styles, each through a helper that mirrors
    ''' the lookup's. It sets no validation message and no sprite path on the control itself.
    ''' </summary>
    Private Function __BuildControl__control101(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl, DevExpress.Web.ASPxGridView.ASPxGridView)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control102(__ctrl.Images)
        Me.__BuildControl__control105(__ctrl.ImagesFilterControl)
        Me.__BuildControl__control107(__ctrl.Styles)
        Me.__BuildControl__control109(__ctrl.SettingsPager)
        Me.__BuildControl__control112(__ctrl.StylesEditors)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets 8 pixels of spacing on the headline's left panel.
    ''' </summary>
    Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxHeadline. Besides the theme paths, it sets only the left panel
    ''' spacing.
    ''' </summary>
    Private Function __BuildControl__control115(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl, DevExpress.Web.ASPxHeadline.ASPxHeadline)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Me.__BuildControl__control116(__ctrl.LeftPanelStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the view area's border to red 78, green 79, blue 81, an opaque dark grey with a slight
    ''' blue tint.
    ''' </summary>
    Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
        __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(78, 79, 81)
    End Sub
    Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        Me.__BuildControl__control119(__ctrl.ViewArea)
    End Sub
    ''' <summary>
    ''' The HTML editor's loading image has its own copy in the HtmlEditor folder rather than the
    ''' shared Web one.
    ''' </summary>
    Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/HtmlEditor/Loading.gif"
    End Sub
    Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control121(__ctrl.LoadingPanel)
    End Sub
    Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub
    Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/tvNodeLoading.gif"
    End Sub
    ''' <summary>
    ''' The editor's built-in file manager gets the same two Web loading images as the stand-alone
    ''' file manager, but no sprite path.
    ''' </summary>
    Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
        Me.__BuildControl__control123(__ctrl.LoadingPanel)
        Me.__BuildControl__control124(__ctrl.FolderContainerNodeLoadingPanel)
    End Sub
    ''' <summary>
    ''' Entry point for an ASPxHtmlEditor. It fixes the width at 765 pixels, an absolute unit rather
    ''' than a percentage. The theme paths go on Styles, not on the control.
    ''' </summary>
    Private Function __BuildControl__control117(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl, DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        __ctrl.Width = New System.Web.UI.WebControls.Unit(765, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control118(__ctrl.Styles)
        Me.__BuildControl__control120(__ctrl.Images)
        Me.__BuildControl__control122(__ctrl.ImagesFileManager)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Entry point for an ASPxHyperLink, the simplest builder here: only the style sheet path and
    ''' postfix, with no images or nested objects.
    ''' </summary>
    Private Function __BuildControl__control125(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxHyperLink)
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        __ctrl.CssPostfix = "BlackGlass"
        Return __ctrl
    End Function

    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
    End Sub
    ''' <summary>
    ''' Sets the image gallery's sprite sheet and points its loading panel at the shared Web loading
    ''' image.
    ''' </summary>
    Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        Me.__BuildControl__control128(__ctrl.LoadingPanel)
    End Sub
    ''' <summary>
    ''' Gives the image gallery styles the same postfix and style sheet path as the other controls.
    ''' </summary>
    Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        __ctrl.CssPostfix = "BlackGlass"
        __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
    End Sub
End Class
End Namespace
