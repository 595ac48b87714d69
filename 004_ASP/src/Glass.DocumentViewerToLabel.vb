Namespace ASP
Partial Public Class Glass
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Sets the document viewer's loading-panel image. The leading ~ is resolved by ASP.NET against
    ''' the application root, so the URL stays valid whatever the page's own folder is.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control63(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Themes a document viewer. CType throws InvalidCastException if the control is not an
    ''' ASPxDocumentViewer, so this must only be applied to that type. The splitter styles and
    ''' loading image are passed to helper methods after the control-level paths are set, and the
    ''' same instance is returned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim documentViewer As DevExpress.XtraReports.Web.ASPxDocumentViewer
        documentViewer = CType((ctrl),DevExpress.XtraReports.Web.ASPxDocumentViewer)
        ' The {0} in the path is passed through unformatted; nothing in this class fills it, so
        ' the literal braces must stay intact when the path is edited.
        documentViewer.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        ' The postfix Glass matches the _Glass suffix on sprite class names set elsewhere in this
        ' class, such as dxWeb_fmGvHeaderFilter_Glass, so the two should be changed together.
        documentViewer.CssPostfix = "Glass"
        documentViewer.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control62(documentViewer.StylesSplitter)
        Me.__BuildControl__control63(documentViewer.LoadingPanelImage)
        Return documentViewer
    End Function

    ''' <summary>
    ''' Last link in the drop-down edit's validation chain: gives the error text a 4-pixel left
    ''' padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub

    ''' <summary>
    ''' Puts 4 pixels between the error image and its text, then pads the error text through
    ''' control67, so the image gap and the text padding are both 4 pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control66(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control67(__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' Exists only to reach the error-frame style inside the validation settings, passing it on to
    ''' control66.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control66(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Themes a drop-down edit: sets both stylesheet paths and the postfix on the control itself,
    ''' then sends its validation settings down the control65 chain. CType fails for any other
    ''' control type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim dropDownEdit As DevExpress.Web.ASPxEditors.ASPxDropDownEdit
        dropDownEdit = CType((ctrl),DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        dropDownEdit.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        dropDownEdit.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        dropDownEdit.CssPostfix = "Glass"
        Me.__BuildControl__control65(dropDownEdit.ValidationSettings)
        Return dropDownEdit
    End Function

    ''' <summary>
    ''' File manager styles carry their own stylesheet path and postfix rather than having them set
    ''' on the control, with the same values used by the other controls here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
    End Sub

    ''' <summary>
    ''' Sets the sprite sheet and two loading images for the file manager: Loading.gif for the main
    ''' panel and tvNodeLoading.gif for folder-tree nodes, both from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        __ctrl.LoadingPanel.Url = "~/App_Themes/Glass/Web/Loading.gif"
        __ctrl.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/Glass/Web/tvNodeLoading.gif"
    End Sub

    ''' <summary>
    ''' Sprite class for the details-view header filter button while a filter is applied.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_Glass"
    End Sub

    ''' <summary>
    ''' Sprite class for the same header filter button with no filter applied; control72 covers the
    ''' applied state.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_Glass"
    End Sub

    ''' <summary>
    ''' Routes the two header filter image slots of the file manager's details view to control72 and
    ''' control73.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)
        Me.__BuildControl__control72(__ctrl.HeaderActiveFilter)
        Me.__BuildControl__control73(__ctrl.HeaderFilter)
    End Sub

    ''' <summary>
    ''' Themes a file manager. No stylesheet path is set on the control itself; it is set on its
    ''' Styles and Images objects by control69 and control70, while control71 handles the
    ''' details-view images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim fileManager As DevExpress.Web.ASPxFileManager.ASPxFileManager
        fileManager = CType((ctrl),DevExpress.Web.ASPxFileManager.ASPxFileManager)
        Me.__BuildControl__control69(fileManager.Styles)
        Me.__BuildControl__control70(fileManager.Images)
        Me.__BuildControl__control71(fileManager.ImagesDetailsView)
        Return fileManager
    End Function

    ''' <summary>
    ''' Loading image taken from the Editors folder, not the Web folder used by control63.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Gives the filter control's images the shared sprite stylesheet, then its loading panel
    ''' through control76.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control76(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Stylesheet path and Glass postfix for the filter control's styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        __ctrl.CssPostfix = "Glass"
    End Sub

    ''' <summary>
    ''' Themes a filter control. Like the file manager, it gets its stylesheet paths on its Images
    ''' and Styles objects, not on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control74(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim filterControl As DevExpress.Web.ASPxEditors.ASPxFilterControl
        filterControl = CType((ctrl),DevExpress.Web.ASPxEditors.ASPxFilterControl)
        Me.__BuildControl__control75(filterControl.Images)
        Me.__BuildControl__control77(filterControl.Styles)
        Return filterControl
    End Function

    ''' <summary>
    ''' FromArgb with three arguments builds a fully opaque colour from red 104, green 147 and blue
    ''' 152.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(104, Int32), CType(147, Int32), CType(152, Int32))
    End Sub

    ''' <summary>
    ''' Passes the group-box caption style on to control81, which sets the caption text colour.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
        Me.__BuildControl__control81(__ctrl.Caption)
    End Sub

    ''' <summary>
    ''' Reaches the layout group-box style inside the form layout styles and hands it to control80.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
        Me.__BuildControl__control80(__ctrl.LayoutGroupBox)
    End Sub

    ''' <summary>
    ''' Themes a form layout: sets the postfix and stylesheet path, then colours group-box captions
    ''' through the control79 to control81 chain. It sets no sprite path.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim formLayout As DevExpress.Web.ASPxFormLayout.ASPxFormLayout
        formLayout = CType((ctrl),DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        formLayout.CssPostfix = "Glass"
        formLayout.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Me.__BuildControl__control79(formLayout.Styles)
        Return formLayout
    End Function

    ''' <summary>
    ''' Grid loading image for the lookup's embedded grid, from the GridView folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' Separate, smaller loading image shown in the grid's status bar.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite sheet for the lookup's embedded grid images and assigns its two loading
    ''' images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control84(__ctrl.LoadingPanel)
        Me.__BuildControl__control85(__ctrl.LoadingPanelOnStatusBar)
    End Sub

    ''' <summary>
    ''' Loading image for the filter control inside the lookup's grid, taken from the Editors
    ''' folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets only the loading panel; unlike control75, no sprite path is set on these filter-control
    ''' images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control87(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Puts 5 pixels between a header's caption and its sort arrow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub

    ''' <summary>
    ''' Forwards the grid header style to control89.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control89(__ctrl.Header)
    End Sub

    ''' <summary>
    ''' Fixes progress-bar editors in the grid at 25 pixels high.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(25)
    End Sub

    ''' <summary>
    ''' One pixel of spacing for calendar header editors inside the grid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(1)
    End Sub

    ''' <summary>
    ''' Sends the grid's progress-bar and calendar-header editor styles to their helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control91(__ctrl.ProgressBar)
        Me.__BuildControl__control92(__ctrl.CalendarHeader)
    End Sub

    ''' <summary>
    ''' Same 4-pixel left padding as control67, applied here to the grid lookup's validation error
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub

    ''' <summary>
    ''' Same 4-pixel image spacing and padding chain as control66, for the grid lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control95(__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' Starts the grid lookup's validation chain, passing its error-frame style to control94.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control94(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Themes a grid lookup. After the control-level paths and postfix, five helpers theme its
    ''' embedded grid images, its filter-control images, grid styles, grid editor styles and
    ''' validation settings. The values match those used for the standalone grid view below, plus a
    ''' validation chain the grid view lacks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim gridLookup As DevExpress.Web.ASPxGridLookup.ASPxGridLookup
        gridLookup = CType((ctrl),DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        gridLookup.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        gridLookup.CssPostfix = "Glass"
        gridLookup.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Me.__BuildControl__control83(gridLookup.GridViewImages)
        Me.__BuildControl__control86(gridLookup.GridViewImagesFilterControl)
        Me.__BuildControl__control88(gridLookup.GridViewStyles)
        Me.__BuildControl__control90(gridLookup.GridViewStylesEditors)
        Me.__BuildControl__control93(gridLookup.ValidationSettings)
        Return gridLookup
    End Function

    ''' <summary>
    ''' Loading image for the standalone grid view, with the same path as control84.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' Status-bar loading image for the standalone grid view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    ''' <summary>
    ''' Sprite sheet and both loading images for the grid view; this is where the grid view gets its
    ''' sprite path, because control96 sets none on the control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control98(__ctrl.LoadingPanel)
        Me.__BuildControl__control99(__ctrl.LoadingPanelOnStatusBar)
    End Sub

    ''' <summary>
    ''' Loading image for the grid view's filter control, from the Editors folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Only the loading panel is set on the grid view's filter-control images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control101(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Puts 5 pixels between the sort arrow and the header caption, as in control89.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub

    ''' <summary>
    ''' Forwards the grid view's header style to control103.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control103(__ctrl.Header)
    End Sub

    ''' <summary>
    ''' Makes progress-bar editors in the grid view 25 pixels high.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control105(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = System.Web.UI.WebControls.Unit.Pixel(25)
    End Sub

    ''' <summary>
    ''' One-pixel spacing for calendar headers in the grid view's editors.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(1)
    End Sub

    ''' <summary>
    ''' Applies the progress-bar and calendar-header settings to the grid view's editor styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control105(__ctrl.ProgressBar)
        Me.__BuildControl__control106(__ctrl.CalendarHeader)
    End Sub

    ''' <summary>
    ''' Themes a grid view with the same values as the grid lookup's embedded grid, except that no
    ''' sprite path or validation settings are set on the control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim gridView As DevExpress.Web.ASPxGridView.ASPxGridView
        gridView = CType((ctrl),DevExpress.Web.ASPxGridView.ASPxGridView)
        gridView.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        gridView.CssPostfix = "Glass"
        Me.__BuildControl__control97(gridView.Images)
        Me.__BuildControl__control100(gridView.ImagesFilterControl)
        Me.__BuildControl__control102(gridView.Styles)
        Me.__BuildControl__control104(gridView.StylesEditors)
        Return gridView
    End Function

    ''' <summary>
    ''' Sprite class for the headline's tail image; its _Glass suffix pairs with the postfix set in
    ''' control107.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_hlTail_Glass"
    End Sub

    ''' <summary>
    ''' Passes the tail image's sprite properties on to control109.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
        Me.__BuildControl__control109(__ctrl.SpriteProperties)
    End Sub

    ''' <summary>
    ''' Themes a headline: sets both stylesheet paths and the postfix, then the tail-image sprite
    ''' class through control108 and control109.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control107(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim headline As DevExpress.Web.ASPxHeadline.ASPxHeadline
        headline = CType((ctrl),DevExpress.Web.ASPxHeadline.ASPxHeadline)
        headline.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        headline.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        headline.CssPostfix = "Glass"
        Me.__BuildControl__control108(headline.TailImage)
        Return headline
    End Function

    ''' <summary>
    ''' Loading image for the HTML editor, from its own HtmlEditor folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/HtmlEditor/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets the HTML editor's loading panel; the sprite path on the same Images object is set later
    ''' by control120.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        Me.__BuildControl__control112(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Loading image for the file manager used inside the HTML editor, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Loading image for folder-tree nodes in the HTML editor's file manager.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Web/tvNodeLoading.gif"
    End Sub

    ''' <summary>
    ''' Gives the HTML editor's file manager images a main loading image and a tree-node loading
    ''' image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
        Me.__BuildControl__control114(__ctrl.LoadingPanel)
        Me.__BuildControl__control115(__ctrl.FolderContainerNodeLoadingPanel)
    End Sub

    ''' <summary>
    ''' Opaque border colour for the editing area, built from red 73, green 134 and blue 162.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
        __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb(CType(73, Int32), CType(134, Int32), CType(162, Int32))
    End Sub

    ''' <summary>
    ''' Stylesheet path and postfix for the HTML editor are set on its Styles object, along with the
    ''' view-area border through control117.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Me.__BuildControl__control117(__ctrl.ViewArea)
    End Sub

    ''' <summary>
    ''' Zero spacing between the tabs in the editor's status bar.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyle)
        __ctrl.TabSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
    End Sub

    ''' <summary>
    ''' Forwards the status-bar style to control119.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStatusBarStyles)
        Me.__BuildControl__control119(__ctrl.StatusBar)
    End Sub

    ''' <summary>
    ''' Sets the sprite sheet on the HTML editor's images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' Themes an HTML editor and fixes its width at 753 pixels. control111 and control120 both
    ''' receive editor.Images but set different properties, the loading panel and the sprite path,
    ''' so neither overwrites the other. The file manager images, styles and status-bar styles
    ''' follow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control110(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim editor As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
        editor = CType((ctrl),DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        editor.Width = System.Web.UI.WebControls.Unit.Pixel(753)
        Me.__BuildControl__control111(editor.Images)
        Me.__BuildControl__control120(editor.Images)
        Me.__BuildControl__control113(editor.ImagesFileManager)
        Me.__BuildControl__control116(editor.Styles)
        Me.__BuildControl__control118(editor.StylesStatusBar)
        Return editor
    End Function

    ''' <summary>
    ''' Themes a hyperlink with only the stylesheet path and postfix; it has no nested objects to
    ''' configure.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control121(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim hyperLink As DevExpress.Web.ASPxEditors.ASPxHyperLink
        hyperLink = CType((ctrl),DevExpress.Web.ASPxEditors.ASPxHyperLink)
        hyperLink.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        hyperLink.CssPostfix = "Glass"
        Return hyperLink
    End Function

    ''' <summary>
    ''' Loading image for the image gallery, from the Web folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Glass/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sprite sheet and loading panel for the image gallery's images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
        Me.__BuildControl__control124(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Stylesheet path and postfix for the image gallery, set on its Styles object.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Themes an image gallery: removes the pager panel spacing by setting it to 0 pixels, then
    ''' themes its images and styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control122(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim imageGallery As DevExpress.Web.ASPxImageGallery.ASPxImageGallery
        imageGallery = CType((ctrl),DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        imageGallery.PagerPanelSpacing = System.Web.UI.WebControls.Unit.Pixel(0)
        Me.__BuildControl__control123(imageGallery.Images)
        Me.__BuildControl__control125(imageGallery.Styles)
        Return imageGallery
    End Function

    ''' <summary>
    ''' Sprite sheet for the image slider's images; unlike the gallery, no loading image is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Glass/{0}/sprite.css"
    End Sub

    ''' <summary>
    ''' Stylesheet path and postfix for the image slider's styles.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
        __ctrl.CssPostfix = "Glass"
        __ctrl.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Themes an image slider only through its Images and Styles objects; nothing is set on the
    ''' control itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control126(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim slider As DevExpress.Web.ASPxImageSlider.ASPxImageSlider
        slider = CType((ctrl),DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        Me.__BuildControl__control127(slider.Images)
        Me.__BuildControl__control128(slider.Styles)
        Return slider
    End Function

    ''' <summary>
    ''' Themes a label with the Glass postfix and stylesheet path only, returning the same instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control129(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim label As DevExpress.Web.ASPxEditors.ASPxLabel
        label = CType((ctrl),DevExpress.Web.ASPxEditors.ASPxLabel)
        label.CssPostfix = "Glass"
        label.CssFilePath = "~/App_Themes/Glass/{0}/styles.css"
        Return label
    End Function

    ''' <summary>
    ''' Another 4-pixel left padding for validation error text, the same value used by control67 and
    ''' control95.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(4)
    End Sub

    ''' <summary>
    ''' Sets 4 pixels between the error image and text and pads the text through control133, the
    ''' same values as control66 and control94.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(4)
        Me.__BuildControl__control133(__ctrl.ErrorTextPaddings)
    End Sub

End Class
End Namespace
