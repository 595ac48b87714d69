Namespace ASP
Partial Public Class Moderno
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Applies the Moderno look to a drop-down edit: the control passed in is cast, its spacing,
    ''' CSS postfix and stylesheet paths are set, its validation settings are handed to a helper,
    ''' and the same object is returned so the caller keeps working with the styled instance.
    ''' </summary>
    Private Function __BuildControl__control64(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        ' CType throws InvalidCastException if the control is not an ASPxDropDownEdit, so this
        ' builder must only receive that editor type.
        Dim obj As DevExpress.Web.ASPxEditors.ASPxDropDownEdit = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxDropDownEdit)
        obj.Spacing = 0
        ' The path keeps its "{0}" placeholder unformatted; nothing here substitutes it, so
        ' whatever reads SpriteCssFilePath has to fill it in. The leading "~" makes it relative to
        ' the application root.
        obj.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        obj.CssPostfix = "Moderno"
        obj.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control65(obj.ValidationSettings)
        ' Assigning to the function name sets the return value; the object returned is the same
        ' one received, now styled.
        __BuildControl__control64 = obj
    End Function

    ''' <summary>
    ''' Gives the file manager toolbar style a fixed height of 46 pixels; the "!" suffix makes the
    ''' literal a Single, the type the Unit constructor takes here.
    ''' </summary>
    Private Sub __BuildControl__control70(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(46.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Height = unit
    End Sub

    ''' <summary>
    ''' Fixes the upload panel height at 50 pixels, four pixels taller than the toolbar set just
    ''' above.
    ''' </summary>
    Private Sub __BuildControl__control71(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerPanelStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxFileManager.FileManagerPanelStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(50.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Height = unit
    End Sub

    ''' <summary>
    ''' Sets 9 pixels of image spacing on the file manager loading panel, one pixel more than the 8
    ''' used for both grid loading panels further down.
    ''' </summary>
    Private Sub __BuildControl__control72(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(9.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.ImageSpacing = unit
    End Sub

    ''' <summary>
    ''' Styles the file manager's style collection with the same postfix and stylesheet path as the
    ''' control itself, then delegates the toolbar, upload panel and loading panel to their own
    ''' helpers.
    ''' </summary>
    Private Sub __BuildControl__control69(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerStyles)
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control70(__ctrl.Toolbar)
        Me.__BuildControl__control71(__ctrl.UploadPanel)
        Me.__BuildControl__control72(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Gives the details-view command column a fixed width of 46 pixels.
    ''' </summary>
    Private Sub __BuildControl__control74(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerGridViewCommandColumnStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxFileManager.FileManagerGridViewCommandColumnStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(46.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Width = unit
    End Sub

    ''' <summary>
    ''' Only passes the command column on; the details-view styles get no other setting in this
    ''' theme.
    ''' </summary>
    Private Sub __BuildControl__control73(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerDetailsViewStyles)
        Me.__BuildControl__control74(__ctrl.CommandColumn)
    End Sub

    ''' <summary>
    ''' Sets a 24-pixel thumbnail size for the file list's details view, reached through
    ''' __BuildControl__control75.
    ''' </summary>
    Private Sub __BuildControl__control76(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerFileListDetailsViewSettings)
        Dim __ctrl0 As DevExpress.Web.ASPxFileManager.FileManagerFileListDetailsViewSettings = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(24.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.ThumbnailSize = unit
    End Sub

    Private Sub __BuildControl__control75(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerSettingsFileList)
        Me.__BuildControl__control76(__ctrl.DetailsViewSettings)
    End Sub

    ''' <summary>
    ''' Points the folder container's node-loading image at a file under the theme's Web folder
    ''' rather than at the sprite.
    ''' </summary>
    Private Sub __BuildControl__control78(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Web/tvNodeLoading.gif"
    End Sub

    Private Sub __BuildControl__control79(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite stylesheet for the file manager images, then overrides two loading-panel
    ''' images with explicit GIF URLs.
    ''' </summary>
    Private Sub __BuildControl__control77(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control78(__ctrl.FolderContainerNodeLoadingPanel)
        Me.__BuildControl__control79(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Themes an ASPxFileManager: sets its own CSS path and postfix, then runs four helpers over
    ''' its styles, details-view styles, file list settings and images before returning the same
    ''' control.
    ''' </summary>
    Private Function __BuildControl__control68(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim obj As DevExpress.Web.ASPxFileManager.ASPxFileManager = CType(ctrl,DevExpress.Web.ASPxFileManager.ASPxFileManager)
        obj.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        obj.CssPostfix = "Moderno"
        Me.__BuildControl__control69(obj.Styles)
        Me.__BuildControl__control73(obj.StylesDetailsView)
        Me.__BuildControl__control75(obj.SettingsFileList)
        Me.__BuildControl__control77(obj.Images)
        __BuildControl__control68 = obj
    End Function

    ''' <summary>
    ''' Shares its GIF with __BuildControl__control95 and __BuildControl__control114, so all three
    ''' editor loading panels show one image.
    ''' </summary>
    Private Sub __BuildControl__control82(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite path for the filter control's images and swaps in an explicit loading-panel
    ''' GIF.
    ''' </summary>
    Private Sub __BuildControl__control81(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control82(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Gives the filter control's style collection the same postfix and stylesheet path as the
    ''' control.
    ''' </summary>
    Private Sub __BuildControl__control83(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlStyles)
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
    End Sub

    ''' <summary>
    ''' Themes an ASPxFilterControl with the standard path and postfix, then styles its images and
    ''' styles; the cast throws if another control type is passed.
    ''' </summary>
    Private Function __BuildControl__control80(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim obj As DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxFilterControl)
        obj.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        obj.CssPostfix = "Moderno"
        Me.__BuildControl__control81(obj.Images)
        Me.__BuildControl__control83(obj.Styles)
        __BuildControl__control80 = obj
    End Function

    ''' <summary>
    ''' Only sets the stylesheet path and postfix; no nested style objects of the form layout are
    ''' touched.
    ''' </summary>
    Private Function __BuildControl__control84(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim obj As DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl,DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        obj.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        obj.CssPostfix = "Moderno"
        __BuildControl__control84 = obj
    End Function

    Private Sub __BuildControl__control87(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        ' The format string is only the placeholder, so the current page number is shown without
        ' any surrounding text.
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    Private Sub __BuildControl__control88(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewSettings)
        ' Draws only vertical grid lines, between columns, and no horizontal ones between rows.
        __ctrl.GridLines = System.Web.UI.WebControls.GridLines.Vertical
    End Sub

    ''' <summary>
    ''' Keeps the header filter popup from being smaller than 280 by 150 pixels.
    ''' </summary>
    Private Sub __BuildControl__control90(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderFilterPopupSettings)
        Dim __ctrl0 As DevExpress.Web.ASPxGridView.GridViewHeaderFilterPopupSettings = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(280.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.MinWidth = unit
        Dim __ctrl1 As DevExpress.Web.ASPxGridView.GridViewHeaderFilterPopupSettings = __ctrl
        ' Reusing the unit variable does not change MinWidth, because Unit is a structure and was
        ' copied when assigned above.
        unit = New System.Web.UI.WebControls.Unit(150.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl1.MinHeight = unit
    End Sub

    Private Sub __BuildControl__control89(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings)
        Me.__BuildControl__control90(__ctrl.HeaderFilter)
    End Sub

    ''' <summary>
    ''' Styles the grid embedded in the lookup: pager format, grid lines and header filter popup,
    ''' each through its own helper.
    ''' </summary>
    Private Sub __BuildControl__control86(ByVal __ctrl As DevExpress.Web.ASPxGridLookup.GridViewProperties)
        Me.__BuildControl__control87(__ctrl.SettingsPager)
        Me.__BuildControl__control88(__ctrl.Settings)
        Me.__BuildControl__control89(__ctrl.SettingsPopup)
    End Sub

    ''' <summary>
    ''' Sets the image shown in the status bar while loading; the next helper sets the separate main
    ''' loading panel image.
    ''' </summary>
    Private Sub __BuildControl__control92(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    Private Sub __BuildControl__control93(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite path for the lookup grid's images, then gives both loading images explicit
    ''' URLs under the GridView folder.
    ''' </summary>
    Private Sub __BuildControl__control91(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control92(__ctrl.LoadingPanelOnStatusBar)
        Me.__BuildControl__control93(__ctrl.LoadingPanel)
    End Sub

    Private Sub __BuildControl__control95(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"
    End Sub

    ''' <summary>
    ''' Styles only the loading panel of the lookup's filter control images, with no sprite path,
    ''' unlike __BuildControl__control81.
    ''' </summary>
    Private Sub __BuildControl__control94(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control95(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Sets 8 pixels of image spacing for the lookup grid's loading panel.
    ''' </summary>
    Private Sub __BuildControl__control97(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(8.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.ImageSpacing = unit
    End Sub

    ''' <summary>
    ''' Unlike __BuildControl__control115, this sets no CSS postfix or path on the lookup's grid
    ''' styles, only the loading panel.
    ''' </summary>
    Private Sub __BuildControl__control96(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        Me.__BuildControl__control97(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Sets 1 pixel of spacing for calendar headers in the lookup grid's editors, against 16 pixels
    ''' for the footer in the next helper.
    ''' </summary>
    Private Sub __BuildControl__control99(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Spacing = unit
    End Sub

    Private Sub __BuildControl__control100(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(16.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Spacing = unit
    End Sub

    ''' <summary>
    ''' Sets a 41-pixel progress bar height for the lookup grid's editors; the standalone grid uses
    ''' 36 pixels in __BuildControl__control120, so the two differ.
    ''' </summary>
    Private Sub __BuildControl__control101(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.ProgressBarStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(41.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Height = unit
    End Sub

    ''' <summary>
    ''' Styles three editor parts of the lookup grid, calendar header, calendar footer and progress
    ''' bar, each through its own helper.
    ''' </summary>
    Private Sub __BuildControl__control98(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control99(__ctrl.CalendarHeader)
        Me.__BuildControl__control100(__ctrl.CalendarFooter)
        Me.__BuildControl__control101(__ctrl.ProgressBar)
    End Sub

    ''' <summary>
    ''' Sets only the left padding, 4 pixels, of the error text; the other sides stay as they are.
    ''' </summary>
    Private Sub __BuildControl__control104(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        Dim __ctrl0 As DevExpress.Web.ASPxClasses.Paddings = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.PaddingLeft = unit
    End Sub

    ''' <summary>
    ''' Sets 4 pixels between the error image and the error text, then pads that text through
    ''' __BuildControl__control104.
    ''' </summary>
    Private Sub __BuildControl__control103(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.ErrorFrameStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(4.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.ImageSpacing = unit
        Me.__BuildControl__control104(__ctrl.ErrorTextPaddings)
    End Sub

    ''' <summary>
    ''' Reaches the error frame through the lookup's validation settings, which it leaves otherwise
    ''' unchanged.
    ''' </summary>
    Private Sub __BuildControl__control102(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
        Me.__BuildControl__control103(__ctrl.ErrorFrameStyle)
    End Sub

    ''' <summary>
    ''' Themes an ASPxGridLookup: casts the control, sets spacing, sprite, postfix and stylesheet,
    ''' then styles its embedded grid's properties, images, filter images, styles, editor styles and
    ''' validation through six helpers, returning the same object.
    ''' </summary>
    Private Function __BuildControl__control85(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim obj As DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl,DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        ' Spacing is a plain integer here, not a Unit, so zero means no spacing of whatever unit
        ' the control applies.
        obj.Spacing = 0
        obj.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        obj.CssPostfix = "Moderno"
        obj.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control86(obj.GridViewProperties)
        Me.__BuildControl__control91(obj.GridViewImages)
        Me.__BuildControl__control94(obj.GridViewImagesFilterControl)
        Me.__BuildControl__control96(obj.GridViewStyles)
        Me.__BuildControl__control98(obj.GridViewStylesEditors)
        Me.__BuildControl__control102(obj.ValidationSettings)
        __BuildControl__control85 = obj
    End Function

    ''' <summary>
    ''' Same format as __BuildControl__control87, here for the standalone grid's pager, so changing
    ''' one does not change the other.
    ''' </summary>
    Private Sub __BuildControl__control106(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub

    Private Sub __BuildControl__control107(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewSettings)
        __ctrl.GridLines = System.Web.UI.WebControls.GridLines.Vertical
    End Sub

    ''' <summary>
    ''' Repeats the 280 by 150 pixel minimum from __BuildControl__control90 for the standalone
    ''' grid's header filter popup.
    ''' </summary>
    Private Sub __BuildControl__control109(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewHeaderFilterPopupSettings)
        Dim __ctrl0 As DevExpress.Web.ASPxGridView.GridViewHeaderFilterPopupSettings = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(280.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.MinWidth = unit
        Dim __ctrl1 As DevExpress.Web.ASPxGridView.GridViewHeaderFilterPopupSettings = __ctrl
        unit = New System.Web.UI.WebControls.Unit(150.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl1.MinHeight = unit
    End Sub

    ''' <summary>
    ''' Passes only the header filter settings of the grid popup on for sizing.
    ''' </summary>
    Private Sub __BuildControl__control108(ByVal __ctrl As DevExpress.Web.ASPxGridView.ASPxGridViewPopupControlSettings)
        Me.__BuildControl__control109(__ctrl.HeaderFilter)
    End Sub

    ''' <summary>
    ''' Uses the same status-bar GIF as the lookup's grid, set separately.
    ''' </summary>
    Private Sub __BuildControl__control111(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/GridView/gvLoadingOnStatusBar.gif"
    End Sub

    Private Sub __BuildControl__control112(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/GridView/Loading.gif"
    End Sub

    ''' <summary>
    ''' Sets the sprite path and both loading GIFs for the standalone grid's images.
    ''' </summary>
    Private Sub __BuildControl__control110(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        Me.__BuildControl__control111(__ctrl.LoadingPanelOnStatusBar)
        Me.__BuildControl__control112(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Points at the shared editors loading GIF.
    ''' </summary>
    Private Sub __BuildControl__control114(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"
    End Sub

    Private Sub __BuildControl__control113(ByVal __ctrl As DevExpress.Web.ASPxEditors.FilterControlImages)
        Me.__BuildControl__control114(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Gives the grid's loading panel 8 pixels of image spacing, matching the lookup.
    ''' </summary>
    Private Sub __BuildControl__control116(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxClasses.LoadingPanelStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(8.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.ImageSpacing = unit
    End Sub

    ''' <summary>
    ''' Unlike the lookup's version, this also gives the grid's style collection the Moderno postfix
    ''' and stylesheet path before styling the loading panel.
    ''' </summary>
    Private Sub __BuildControl__control115(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewStyles)
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control116(__ctrl.LoadingPanel)
    End Sub

    ''' <summary>
    ''' Calendar header spacing of 1 pixel, the same as for the lookup.
    ''' </summary>
    Private Sub __BuildControl__control118(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Spacing = unit
    End Sub

    ''' <summary>
    ''' Calendar footer spacing of 16 pixels, the same as for the lookup.
    ''' </summary>
    Private Sub __BuildControl__control119(ByVal __ctrl As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.CalendarHeaderFooterStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(16.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Spacing = unit
    End Sub

    ''' <summary>
    ''' Sets the progress bar height for the standalone grid's editors to 36 pixels, five less than
    ''' the lookup's 41.
    ''' </summary>
    Private Sub __BuildControl__control120(ByVal __ctrl As DevExpress.Web.ASPxEditors.ProgressBarStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxEditors.ProgressBarStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(36.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Height = unit
    End Sub

    ''' <summary>
    ''' Runs the three editor helpers for the standalone grid, one per editor part.
    ''' </summary>
    Private Sub __BuildControl__control117(ByVal __ctrl As DevExpress.Web.ASPxGridView.GridViewEditorStyles)
        Me.__BuildControl__control118(__ctrl.CalendarHeader)
        Me.__BuildControl__control119(__ctrl.CalendarFooter)
        Me.__BuildControl__control120(__ctrl.ProgressBar)
    End Sub

    ''' <summary>
    ''' Themes an ASPxGridView the same way as the lookup's embedded grid: sets path and postfix,
    ''' then configures pager, settings, popup, images, filter images, styles and editor styles
    ''' before returning the control.
    ''' </summary>
    Private Function __BuildControl__control105(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim obj As DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl,DevExpress.Web.ASPxGridView.ASPxGridView)
        obj.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        obj.CssPostfix = "Moderno"
        Me.__BuildControl__control106(obj.SettingsPager)
        Me.__BuildControl__control107(obj.Settings)
        Me.__BuildControl__control108(obj.SettingsPopup)
        Me.__BuildControl__control110(obj.Images)
        Me.__BuildControl__control113(obj.ImagesFilterControl)
        Me.__BuildControl__control115(obj.Styles)
        Me.__BuildControl__control117(obj.StylesEditors)
        __BuildControl__control105 = obj
    End Function

    ''' <summary>
    ''' Leaves 5 pixels of spacing next to the headline date.
    ''' </summary>
    Private Sub __BuildControl__control122(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxHeadline.HeadlineDateStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(5.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Spacing = unit
    End Sub

    ''' <summary>
    ''' Gives the left panel 25 pixels of spacing; the right panel gets the same value from a
    ''' separate helper, so both must be edited to keep them equal.
    ''' </summary>
    Private Sub __BuildControl__control123(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(25.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Spacing = unit
    End Sub

    Private Sub __BuildControl__control124(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(25.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Spacing = unit
    End Sub

    ''' <summary>
    ''' Themes an ASPxHeadline: sets a length limit and tail position, the postfix and stylesheet,
    ''' then styles the date and both side panels.
    ''' </summary>
    Private Function __BuildControl__control121(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim obj As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
        ' 300 is the value given to the headline's MaxLength; changing it here changes it for
        ' every headline built with this builder.
        obj.MaxLength = 300
        ' Chooses the KeepWithLastWord tail position from the library's TailPosition enumeration.
        obj.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
        obj.CssPostfix = "Moderno"
        obj.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control122(obj.DateStyle)
        Me.__BuildControl__control123(obj.LeftPanelStyle)
        Me.__BuildControl__control124(obj.RightPanelStyle)
        __BuildControl__control121 = obj
    End Function

    ''' <summary>
    ''' Sets a zero-pixel border width on the wrapper passed in, which for the HTML editor is its
    ''' view area border.
    ''' </summary>
    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        Dim __ctrl0 As DevExpress.Web.ASPxClasses.BorderWrapper = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(0.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.BorderWidth = unit
    End Sub

    ''' <summary>
    ''' Reaches the view area border and sets nothing else on the view area style.
    ''' </summary>
    Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)
        Me.__BuildControl__control128(__ctrl.Border)
    End Sub

    ''' <summary>
    ''' Sets the HTML editor's postfix and stylesheet path on its style collection, then styles the
    ''' view area.
    ''' </summary>
    Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control127(__ctrl.ViewArea)
    End Sub

    ''' <summary>
    ''' Leaves 1 pixel between toolbar items.
    ''' </summary>
    Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.ToolbarStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxHtmlEditor.ToolbarStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(1.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.ItemSpacing = unit
    End Sub

    ''' <summary>
    ''' Styles only the toolbar entry of the toolbar styles.
    ''' </summary>
    Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.ToolbarsStyles)
        Me.__BuildControl__control130(__ctrl.Toolbar)
    End Sub

    ''' <summary>
    ''' ButtonEditCellSpacing takes an integer rather than a Unit; zero removes the spacing between
    ''' button edit cells in the HTML editor's editors.
    ''' </summary>
    Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorEditorStyles)
        __ctrl.ButtonEditCellSpacing = 0
    End Sub

    ''' <summary>
    ''' Same 46-pixel toolbar height as __BuildControl__control70, set again for a separate file
    ''' manager style object.
    ''' </summary>
    Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxFileManager.FileManagerToolbarStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(46.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Height = unit
    End Sub

    ''' <summary>
    ''' Same 50-pixel panel height as __BuildControl__control71, set again for a separate file
    ''' manager panel style.
    ''' </summary>
    Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxFileManager.FileManagerPanelStyle)
        Dim __ctrl0 As DevExpress.Web.ASPxFileManager.FileManagerPanelStyle = __ctrl
        Dim unit As System.Web.UI.WebControls.Unit = New System.Web.UI.WebControls.Unit(50.0!, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl0.Height = unit
    End Sub

End Class
End Namespace
