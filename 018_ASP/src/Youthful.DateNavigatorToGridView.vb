Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web
Imports DevExpress.Web.ASPxScheduler
Imports DevExpress.Web.ASPxPopupControl
Imports DevExpress.Web.ASPxDocking
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.XtraReports.Web.DocumentViewer
Imports DevExpress.XtraReports.Web
Imports DevExpress.Web.ASPxEditors
Imports DevExpress.Web.ASPxFileManager
Imports DevExpress.Web.ASPxFormLayout
Imports DevExpress.Web.ASPxGridView
Imports DevExpress.Web.ASPxGridLookup
Imports DevExpress.Web.ASPxPager
Imports DevExpress.Web.ASPxHeadline

Namespace ASP
Partial Public Class Youthful
    Inherits System.Web.UI.PageTheme
    #Region "#SchedulerDateNavigator"
    ''' <summary>
    ''' Views the navigator's properties as CalendarProperties to reach four calendar styles:
    ''' footer, header, fast-navigation and fast-navigation footer. Each style goes to its own
    ''' builder, so a change to one calendar part stays within that builder.
    ''' </summary>
    Private Sub __BuildControl__control54(ByVal __ctrl As DevExpress.Web.ASPxScheduler.DateNavigatorProperties)
        Me.__BuildControl__control55(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).FooterStyle)
        Me.__BuildControl__control56(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).HeaderStyle)
        Me.__BuildControl__control57(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).FastNavStyle)
        Me.__BuildControl__control58(CType(__ctrl, DevExpress.Web.ASPxEditors.CalendarProperties).FastNavFooterStyle)
    End Sub

    ''' <summary>
    ''' Root for ASPxDateNavigator. CType throws InvalidCastException if ctrl is another control
    ''' type. If ctrl is Nothing, the cast yields Nothing and the first property assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Private Function __BuildControl__control53(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxScheduler.ASPxDateNavigator = CType(ctrl,DevExpress.Web.ASPxScheduler.ASPxDateNavigator)
        ' The path keeps a {0} format slot rather than a fixed folder, the same pattern every root
        ' builder here uses. CssPostfix "Youthful" matches the _Youthful suffix on the sprite
        ' class names set later in this class.
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Youthful"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        ' The nested calendar styles are set only after the control-level paths. The same instance
        ' is then returned, so the caller gets back the control it passed in.
        Me.__BuildControl__control54(__ctrl.Properties)
        Return __ctrl
    End Function

#End Region

#Region "#DockPanel"
    ''' <summary>
    ''' Points the dock panel's loading image at the Web folder's Loading.gif. The leading ~ makes
    ''' the path application-relative.
    ''' </summary>
    Private Sub __BuildControl__control61(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' The sprite stylesheet is set on the image collection itself. Only the LoadingPanel image is
    ''' passed on to get an explicit file.
    ''' </summary>
    Private Sub __BuildControl__control60(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control61(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
    End Sub

    ''' <summary>
    ''' The dock panel takes its stylesheet and postfix through its Styles object, because its root
    ''' builder sets neither on the control.
    ''' </summary>
    Private Sub __BuildControl__control62(ByVal __ctrl As DevExpress.Web.ASPxPopupControl.PopupControlStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "Youthful"
    End Sub

    ''' <summary>
    ''' Root for ASPxDockPanel. The loading image is placed at the bottom of the loading panel.
    ''' Images and Styles are then set in that order by their two builders.
    ''' </summary>
    Private Function __BuildControl__control59(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxDocking.ASPxDockPanel = CType(ctrl,DevExpress.Web.ASPxDocking.ASPxDockPanel)
        CType(__ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControlBase).LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        Me.__BuildControl__control60(__ctrl.Images)
        Me.__BuildControl__control62(__ctrl.Styles)
        Return __ctrl
    End Function

#End Region

#Region "#DocumentViewer"
    ''' <summary>
    ''' Fixes the viewer splitter's toolbar pane at 27 pixels, which renders as 27px.
    ''' </summary>
    Private Sub __BuildControl__control64(ByVal __ctrl As DevExpress.XtraReports.Web.DocumentViewer.DocumentViewerSplitterStyles)
        __ctrl.ToolbarPaneHeight = New System.Web.UI.WebControls.Unit(27.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control65(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Root for ASPxDocumentViewer. It sets the control-level style and sprite paths like the date
    ''' navigator. It then sizes the toolbar pane and points the loading image at the Web folder's
    ''' Loading.gif.
    ''' </summary>
    Private Function __BuildControl__control63(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.XtraReports.Web.ASPxDocumentViewer = CType(ctrl,DevExpress.XtraReports.Web.ASPxDocumentViewer)
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        CType(__ctrl, DevExpress.Web.ASPxClasses.ASPxWebControl).CssPostfix = "Youthful"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control64(__ctrl.StylesSplitter)
        Me.__BuildControl__control65(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function

#End Region

#Region "#DropDownEdit"
    ''' <summary>
    ''' Indents validation error text 4 pixels from its left edge.
    ''' </summary>
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Uses 4 pixels as the error frame's image spacing and as its text's left padding, so both
    ''' gaps stay equal unless one is edited alone.
    ''' </summary>
    Private Sub __BuildControl__control68(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control69(__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' ValidationSettings is only a path to ErrorFrameStyle; nothing else in the validation
    ''' settings is changed.
    ''' </summary>
    Private Sub __BuildControl__control67(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control68(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Root for ASPxDropDownEdit. The sprite path is reached through ASPxEdit, while the stylesheet
    ''' and postfix are reached through ASPxEditBase. The validation error styling is set last.
    ''' </summary>
    Private Function __BuildControl__control66(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Youthful"
        Me.__BuildControl__control67(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        Return __ctrl
    End Function

#End Region

#Region "#FileManager"
    ''' <summary>
    ''' The file manager gets its stylesheet and postfix here, on its Styles object, because its
    ''' root sets no paths on the control itself.
    ''' </summary>
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "Youthful"
    End Sub

    ''' <summary>
    ''' Two loading images differ here. The main LoadingPanel uses Loading.gif, while the folder
    ''' tree's node loading panel uses tvNodeLoading.gif, both from the Web folder.
    ''' </summary>
    Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        CType(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/Web/Loading.gif"
        CType(__ctrl.FolderContainerNodeLoadingPanel,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/Web/tvNodeLoading.gif"
    End Sub

    ''' <summary>
    ''' The four builders below each set one sprite CSS class on a details-view header image. Each
    ''' name ends in _Youthful, the same postfix the stylesheets use, so the classes line up with
    ''' the themed sprite file.
    ''' </summary>
    Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImageProperties).SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilterActive_Youthful"
    End Sub

    Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImageProperties).SpriteProperties.CssClass = "dxWeb_fmGvHeaderFilter_Youthful"
    End Sub

    Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImageProperties).SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortDown_Youthful"
    End Sub

    Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImageProperties).SpriteProperties.CssClass = "dxWeb_fmGvHeaderSortUp_Youthful"
    End Sub

    ''' <summary>
    ''' Views the details-view images as GridViewImages to reach four header images: active filter,
    ''' filter, sort down and sort up. Each one goes to its own builder.
    ''' </summary>
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerDetailsViewImages)
        Me.__BuildControl__control74(CType(__ctrl,DevExpress.Web.ASPxGridView.GridViewImages).HeaderActiveFilter)
        Me.__BuildControl__control75(CType(__ctrl,DevExpress.Web.ASPxGridView.GridViewImages).HeaderFilter)
        Me.__BuildControl__control76(CType(__ctrl,DevExpress.Web.ASPxGridView.GridViewImages).HeaderSortDown)
        Me.__BuildControl__control77(CType(__ctrl,DevExpress.Web.ASPxGridView.GridViewImages).HeaderSortUp)
    End Sub

    ''' <summary>
    ''' Root for ASPxFileManager. It configures styles, then general images, then details-view
    ''' images, and returns the control unchanged in identity.
    ''' </summary>
    Private Function __BuildControl__control70(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl,DevExpress.Web.ASPxFileManager.ASPxFileManager)
        Me.__BuildControl__control71(__ctrl.Styles)
        Me.__BuildControl__control72(__ctrl.Images)
        Me.__BuildControl__control73(__ctrl.ImagesDetailsView)
        Return __ctrl
    End Function

#End Region

#Region "#FilterControl"
    ''' <summary>
    ''' The filter control's loading image comes from the Editors folder, not the Web folder used by
    ''' the dock panel and document viewer.
    ''' </summary>
    Private Sub __BuildControl__control80(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite stylesheet on the filter control's image collection, then gives its loading
    ''' panel an explicit image file.
    ''' </summary>
    Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control80(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
    End Sub

    Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "Youthful"
    End Sub

    ''' <summary>
    ''' Sets the loading panel caption to an empty string.
    ''' </summary>
    Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxClasses.SettingsLoadingPanel)
        __ctrl.Text = ""
    End Sub

    ''' <summary>
    ''' Root for ASPxFilterControl. It sets images, then styles, then loading-panel settings.
    ''' </summary>
    Private Function __BuildControl__control78(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxFilterControl)
        Me.__BuildControl__control79(__ctrl.Images)
        Me.__BuildControl__control81(__ctrl.Styles)
        Me.__BuildControl__control82(__ctrl.SettingsLoadingPanel)
        Return __ctrl
    End Function

#End Region

#Region "#FormLayout"
    ''' <summary>
    ''' Group box captions are drawn bold in RGB 175, 193, 133. FromArgb with three arguments leaves
    ''' alpha at 255, so the color is fully opaque.
    ''' </summary>
    Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxCaptionStyle)
        CType(__ctrl,System.Web.UI.WebControls.Style).ForeColor = System.Drawing.Color.FromArgb(CType(175,Integer), CType(193,Integer), CType(133,Integer))
        CType(__ctrl,System.Web.UI.WebControls.Style).Font.Bold = true
    End Sub

    ''' <summary>
    ''' One link in the chain FormLayoutStyles, then LayoutGroupBox, then Caption. Only the caption
    ''' style at the end is changed.
    ''' </summary>
    Private Sub __BuildControl__control85(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.LayoutGroupBoxStyle)
        Me.__BuildControl__control86(__ctrl.Caption)
    End Sub

    Private Sub __BuildControl__control84(ByVal __ctrl As DevExpress.Web.ASPxFormLayout.FormLayoutStyles)
        Me.__BuildControl__control85(__ctrl.LayoutGroupBox)
    End Sub

    ''' <summary>
    ''' Root for ASPxFormLayout. It assigns the postfix before the path, the reverse of most roots
    ''' here. The two are plain property sets with no visible dependency on order.
    ''' </summary>
    Private Function __BuildControl__control83(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl,DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        Me.__BuildControl__control84(__ctrl.Styles)
        Return __ctrl
    End Function

#End Region

#Region "#GridLookup"
    ''' <summary>
    ''' Sets the lookup's embedded grid loading-panel caption to an empty string.
    ''' </summary>
    Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings)
        CType(__ctrl,DevExpress.Web.ASPxClasses.SettingsLoadingPanel).Text = ""
    End Sub

    ''' <summary>
    ''' The format holds only the {0} slot, so the current page number is shown with no surrounding
    ''' text; for example, page 3 shows as 3.
    ''' </summary>
    Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).CurrentPageNumberFormat = "{0}"
    End Sub

    ''' <summary>
    ''' Sets loading-panel text and pager format on the grid embedded in the lookup, not on the
    ''' lookup's own editor.
    ''' </summary>
    Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
        Me.__BuildControl__control89(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control90(__ctrl.SettingsPager)
    End Sub

    ''' <summary>
    ''' The grid's loading images come from the GridView folder: one for the main panel and one for
    ''' the status bar.
    ''' </summary>
    Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/GridView/Loading.gif"
    End Sub

    Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite stylesheet on the embedded grid's image collection, then points its two
    ''' loading images at their files.
    ''' </summary>
    Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control92(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
        Me.__BuildControl__control93(__ctrl.LoadingPanelOnStatusBar)
    End Sub

    Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' The lookup grid's filter-control images get only a loading image. No sprite path is set
    ''' here, unlike the standalone filter control builder.
    ''' </summary>
    Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control95(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
    End Sub

    ''' <summary>
    ''' Leaves 5 pixels between a grid column caption and its sort glyph.
    ''' </summary>
    Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Leaves 10 pixels between the grid loading panel's image and its content.
    ''' </summary>
    Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control97(__ctrl.Header)
        Me.__BuildControl__control98(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Progress bars inside grid editors are 25 pixels tall.
    ''' </summary>
    Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Calendar headers in grid editors get 8 pixels of spacing.
    ''' </summary>
    Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Views the grid editor styles as EditorStyles to reach the progress bar and calendar header
    ''' styles.
    ''' </summary>
    Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control100(CType(__ctrl,DevExpress.Web.ASPxEditors.EditorStyles).ProgressBar)
        Me.__BuildControl__control101(CType(__ctrl,DevExpress.Web.ASPxEditors.EditorStyles).CalendarHeader)
    End Sub

    ''' <summary>
    ''' These three builders repeat the drop-down editor's validation styling, 4 pixels each. They
    ''' are separate copies, so editing one set leaves the other unchanged.
    ''' </summary>
    Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(4.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control104(__ctrl.ErrorTextPaddings)
    End Sub

    Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control103(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Root for ASPxGridLookup. It sets editor-level paths, then runs six builders in turn: grid
    ''' properties, grid images, filter images, grid styles, editor styles and validation settings.
    ''' The lookup's embedded grid carries the same values as the GridView region.
    ''' </summary>
    Private Function __BuildControl__control87(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssPostfix = "Youthful"
        CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEditBase).CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        Me.__BuildControl__control88(__ctrl.GridViewProperties)
        Me.__BuildControl__control91(__ctrl.GridViewImages)
        Me.__BuildControl__control94(__ctrl.GridViewImagesFilterControl)
        Me.__BuildControl__control96(__ctrl.GridViewStyles)
        Me.__BuildControl__control99(__ctrl.GridViewStylesEditors)
        Me.__BuildControl__control102(CType(__ctrl,DevExpress.Web.ASPxEditors.ASPxEdit).ValidationSettings)
        Return __ctrl
    End Function

#End Region

#Region "#GridView"
    ''' <summary>
    ''' The GridView region mirrors the lookup's grid settings value for value. A theme change meant
    ''' for both controls must be made in both regions.
    ''' </summary>
    Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/GridView/Loading.gif"
    End Sub

    Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite stylesheet on the grid's image collection, then its main and status-bar
    ''' loading images.
    ''' </summary>
    Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control107(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
        Me.__BuildControl__control108(__ctrl.LoadingPanelOnStatusBar)
    End Sub

    Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/Youthful/Editors/Loading.gif"
    End Sub

    Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control110(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
    End Sub

    Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorImages)
    End Sub

    ''' <summary>
    ''' Sets the grid's loading-panel caption to an empty string.
    ''' </summary>
    Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewLoadingPanelSettings)
        CType(__ctrl,DevExpress.Web.ASPxClasses.SettingsLoadingPanel).Text = ""
    End Sub

    ''' <summary>
    ''' Like the lookup pager, the format holds only {0}, so the current page shows as its bare
    ''' number.
    ''' </summary>
    Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).CurrentPageNumberFormat = "{0}"
    End Sub

    Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderStyle)
        __ctrl.SortingImageSpacing = New System.Web.UI.WebControls.Unit(5.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).ImageSpacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Grid styles touch two parts: 5 pixels of header sort-glyph spacing and 10 pixels of
    ''' loading-panel image spacing.
    ''' </summary>
    Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control115(__ctrl.Header)
        Me.__BuildControl__control116(__ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        __ctrl.Height = New System.Web.UI.WebControls.Unit(25.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(8.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Grid editor styles: a 25-pixel progress bar and 8 pixels of calendar header spacing, the
    ''' same as the lookup's copies.
    ''' </summary>
    Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control118(CType(__ctrl,DevExpress.Web.ASPxEditors.EditorStyles).ProgressBar)
        Me.__BuildControl__control119(CType(__ctrl,DevExpress.Web.ASPxEditors.EditorStyles).CalendarHeader)
    End Sub

    ''' <summary>
    ''' Root for ASPxGridView. It sets the stylesheet and postfix directly on the control, then
    ''' passes seven child objects to their builders before returning the control.
    ''' </summary>
    Private Function __BuildControl__control105(ByVal ctrl as Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        Me.__BuildControl__control106(__ctrl.Images)
        Me.__BuildControl__control109(__ctrl.ImagesFilterControl)
        Me.__BuildControl__control111(__ctrl.ImagesEditors)
        Me.__BuildControl__control112(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control113(__ctrl.SettingsPager)
        Me.__BuildControl__control114(__ctrl.Styles)
        Me.__BuildControl__control117(__ctrl.StylesEditors)
        Return __ctrl
    End Function

#End Region

#Region "#Headline"
    ''' <summary>
    ''' Headline date spacing is 10 pixels, the largest of the headline spacings set here.
    ''' </summary>
    Private Sub __BuildControl__control121(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(10.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Two separate builders set the same 7-pixel spacing on two HeadlinePanelStyle objects. Each
    ''' can be changed alone.
    ''' </summary>
    Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(7.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(7.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' The headline style itself gets 2 pixels of spacing.
    ''' </summary>
    Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyle).Spacing = New System.Web.UI.WebControls.Unit(2.0R, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub

    ''' <summary>
    ''' Sets the headline tail sprite class. It ends in _Youthful to match the theme postfix.
    ''' </summary>
    Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_hlTail_Youthful"
    End Sub

    ''' <summary>
    ''' Aligns the tail image to the bottom, then views the tail properties as ImageProperties to
    ''' reach and set their sprite class.
    ''' </summary>
    Private Sub __BuildControl__control125(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineTailImageProperties)
        __ctrl.Align = System.Web.UI.WebControls.ImageAlign.Bottom
        Me.__BuildControl__control126(CType(__ctrl,DevExpress.Web.ASPxClasses.ImageProperties).SpriteProperties)
    End Sub

#End Region

End Class
End Namespace
