Namespace ASP
Partial Public Class RedWine
    Inherits Global.System.Web.UI.PageTheme
    ''' <summary>
    ''' Applies the RedWine look to a filter control that arrives typed as a general Control, and
    ''' returns that same instance. CType throws InvalidCastException if the control is any other
    ''' type. A Nothing argument passes the cast but fails with NullReferenceException on the first
    ''' member access. The DebuggerNonUserCode attribute makes the debugger step over the body under
    ''' Just My Code, and the same holds for every builder below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control67(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxFilterControl = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxFilterControl)
        ' Passes this control's own Images object to a separate builder, which works on it in
        ' place. Nothing is assigned back, so that builder's changes reach the control only
        ' through the shared reference.
        Me.__BuildControl__control68(__ctrl.Images)
        ' The {0} in the path is a placeholder that the control library fills in. One pattern
        ' string can therefore point into different folders under the theme, the way the image
        ' paths below use GridView, Editors and Web. The leading ~ resolves to the application
        ' root.
        __ctrl.Styles.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' The postfix is the suffix added to the control's CSS class names. It matches the
        ' _RedWine ending on the hand-written class names later in this file, so renaming the
        ' theme means changing both.
        __ctrl.Styles.CssPostfix = "RedWine"
        ' The loading panel puts its image to the right of its text. The grid view, grid lookup,
        ' tree list and standalone loading panel do the same, while the list box, gallery, news
        ' control and similar controls use Top.
        __ctrl.SettingsLoadingPanel.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a form layout and returns the same instance. Unlike the filter control above, it sets
    ''' the stylesheet pattern and postfix on the control itself rather than on a Styles sub-object.
    ''' The property path differs by control type, so copying a line from one builder to another may
    ''' not compile.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control72(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxFormLayout.ASPxFormLayout = CType(ctrl, Global.DevExpress.Web.ASPxFormLayout.ASPxFormLayout)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        ' FromArgb with three arguments builds an opaque colour (alpha 255) from red 147, green
        ' 172 and blue 207. Only group box captions get it.
        __ctrl.Styles.LayoutGroupBox.Caption.ForeColor = Global.System.Drawing.Color.FromArgb(147, 172, 207)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a grid lookup, which is an editor with an embedded grid. The GridView-prefixed
    ''' properties reach the inner grid, its filter control and its editors. Their values repeat the
    ''' ones the grid view builder below sets on a standalone grid, so both places must change
    ''' together to keep the two grids looking alike. The ValidationSettings lines style the outer
    ''' editor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control76(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxGridLookup.ASPxGridLookup = CType(ctrl, Global.DevExpress.Web.ASPxGridLookup.ASPxGridLookup)
        ' SpriteCssFilePath names a second stylesheet, sprite.css, for image sprites. It uses the
        ' same {0} folder placeholder as styles.css, so a control with both settings loads two
        ' files from the same folder.
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.GridViewImages.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        ' The embedded grid's loading images come from the GridView folder, but its filter
        ' control's loading image two lines below comes from Editors. Two files with the same
        ' name, Loading.gif, are in use, and swapping one does not change the other.
        __ctrl.GridViewImages.LoadingPanel.Url = "~/App_Themes/RedWine/GridView/Loading.gif"
        __ctrl.GridViewImages.LoadingPanelOnStatusBar.Url = "~/App_Themes/RedWine/GridView/gvLoadingOnStatusBar.gif"
        __ctrl.GridViewImagesFilterControl.LoadingPanel.Url = "~/App_Themes/RedWine/Editors/Loading.gif"
        __ctrl.GridViewProperties.SettingsLoadingPanel.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        ' With the format "{0}" the current page number is printed unchanged: on page 3 the pager
        ' shows 3, with no surrounding text.
        __ctrl.GridViewProperties.SettingsPager.CurrentPageNumberFormat = "{0}"
        ' Unit(8, Pixel) renders as 8px. Most sizes in this file are absolute pixels. The
        ' exceptions are the full-width menu's 100 percent width and the title index's 10.5 point
        ' font.
        __ctrl.GridViewStyles.LoadingPanel.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GridViewStylesEditors.ProgressBar.Height = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GridViewStylesEditors.CalendarHeader.Spacing = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The same 4 px pair of error image spacing and error text left padding also appears on
        ' the list box, memo, text box, token box and the three scheduler editors. A change to one
        ' usually goes with the others.
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a standalone grid view and returns the same instance. The values are identical to the
    ''' grid lookup's GridView-prefixed group above, but here they go on the grid's own Images,
    ''' Styles and StylesEditors objects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control93(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxGridView.ASPxGridView = CType(ctrl, Global.DevExpress.Web.ASPxGridView.ASPxGridView)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        ' Sprite images for the grid are set on its Images object rather than on the control, the
        ' same as the splitter, slider and report toolbar.
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.Images.LoadingPanel.Url = "~/App_Themes/RedWine/GridView/Loading.gif"
        __ctrl.Images.LoadingPanelOnStatusBar.Url = "~/App_Themes/RedWine/GridView/gvLoadingOnStatusBar.gif"
        ' The filter control opened from the grid takes its loading image from the Editors folder,
        ' not the GridView folder used two lines above.
        __ctrl.ImagesFilterControl.LoadingPanel.Url = "~/App_Themes/RedWine/Editors/Loading.gif"
        __ctrl.SettingsLoadingPanel.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        __ctrl.SettingsPager.CurrentPageNumberFormat = "{0}"
        __ctrl.Styles.LoadingPanel.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' These StylesEditors values size the progress bar at 25 px and the calendar header
        ' spacing at 1 px for editors shown inside the grid. The grid lookup sets matching values
        ' through GridViewStylesEditors.
        __ctrl.StylesEditors.ProgressBar.Height = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.StylesEditors.CalendarHeader.Spacing = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a headline control: a 300 maximum length, no tail, the date placed on top, and fixed
    ''' spacings for the date, side panels and header. Returns the same instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control106(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl, Global.DevExpress.Web.ASPxHeadline.ASPxHeadline)
        __ctrl.MaxLength = 300
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.TailPosition = Global.DevExpress.Web.ASPxHeadline.TailPosition.None
        __ctrl.DateVerticalPosition = Global.DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
        ' The spacings 5, 25, 25 and 7 px match the news control builder's item date, right and
        ' left panel, and header spacings. Keep the two in step if both appear on one page.
        __ctrl.DateStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LeftPanelStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.RightPanelStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles an HTML editor at a fixed 723 px width. It sets a colour on the view area border,
    ''' points the editor's loading image at the HtmlEditor folder and the built-in file manager's
    ''' images at the Web folder, then returns the same instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control111(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl, Global.DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        ' The width is an absolute pixel value, not a percentage, so the editor keeps this size
        ' whatever the width of its container.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(723, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Styles.CssPostfix = "RedWine"
        __ctrl.Styles.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        ' Only the border colour is set here, as RGB 163, 192, 232. The border style and width
        ' come from elsewhere.
        __ctrl.Styles.ViewArea.Border.BorderColor = Global.System.Drawing.Color.FromArgb(163, 192, 232)
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.Images.LoadingPanel.Url = "~/App_Themes/RedWine/HtmlEditor/Loading.gif"
        ' The file manager's folder-node loading image, tvNodeLoading.gif in the Web folder, is
        ' the same file the tree view builder uses for its node loading panel.
        __ctrl.ImagesFileManager.LoadingPanel.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        __ctrl.ImagesFileManager.FolderContainerNodeLoadingPanel.Url = "~/App_Themes/RedWine/Web/tvNodeLoading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a hyperlink with only the stylesheet pattern and postfix, and returns the same
    ''' instance. The label, spin edit, time edit, track bar, upload control and validation summary
    ''' builders follow the same minimal pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control121(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxHyperLink)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles an image gallery: the loading image sits above its text, the pager panel spacing is
    ''' zero, and page numbers are shown as plain numbers. The stylesheet is set through Styles and
    ''' the sprite sheet through Images.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control122(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl, Global.DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        ' Top places the loading image above the loading text, unlike the Right placement used by
        ' the grid, filter control and tree list.
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __ctrl.PagerPanelSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.Images.LoadingPanel.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        __ctrl.Styles.CssPostfix = "RedWine"
        __ctrl.Styles.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.PagerSettings.CurrentPageNumberFormat = "{0}"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles an image slider. The sprite path goes on the Images object and the stylesheet and
    ''' postfix on Styles, rather than directly on the control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control127(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl, Global.DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.Styles.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.Styles.CssPostfix = "RedWine"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a label with only the stylesheet pattern and postfix, and returns the same instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control130(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxLabel)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a list box: sprite and stylesheet paths, a Top loading image taken from the Web
    ''' folder, and the shared 4 px error frame values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control131(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxListBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a standalone loading panel. It places the image to the right of the text and takes it
    ''' from the Web folder's Loading.gif, the file most other builders here also use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control136(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl, Global.DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        __ctrl.Image.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a multi-line memo editor with sprite and stylesheet paths and the shared 4 px error
    ''' frame values. No loading panel settings are set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control138(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxMemo)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' This is the first of four builders for ASPxMenu. Each sets a different mix of properties, so
    ''' each menu style is kept by its own builder. This one draws automatic separators between all
    ''' items, while the next two use RootOnly and the fourth leaves AutoSeparators unset.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control142(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.GutterImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' ShowPopOutImages takes DefaultBoolean, a three-state value (True, False, Default), so
        ' plain Boolean True would not fit this property.
        __ctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        __ctrl.AutoSeparators = Global.DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
        __ctrl.ItemStyle.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        ' The 18 px and 12 px item spacings here are repeated in the next menu builder. The
        ' toolbar variants, at 5 px, are set only in this one.
        __ctrl.ItemStyle.PopOutImageSpacing = New Global.System.Web.UI.WebControls.Unit(18, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.DropDownButtonSpacing = New Global.System.Web.UI.WebControls.Unit(12, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.ToolbarPopOutImageSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.ToolbarDropDownButtonSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' All four submenu offset fields are -1, so the first item's submenu and every other
        ' submenu are shifted by -1 on both axes from the default. FirstItemX and FirstItemY are
        ' separate from X and Y, so a change must cover both pairs.
        __ctrl.RootItemSubMenuOffset.FirstItemX = -1
        __ctrl.RootItemSubMenuOffset.X = -1
        __ctrl.RootItemSubMenuOffset.FirstItemY = -1
        __ctrl.RootItemSubMenuOffset.Y = -1
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a full-width menu with a 1 px dark gray border. It has separators between root items
    ''' only, zero item spacing, a light submenu background and the same -1 submenu offsets as the
    ''' previous menu.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control147(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GutterImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.SeparatorWidth = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.SeparatorColor = Global.System.Drawing.Color.DarkGray
        __ctrl.AutoSeparators = Global.DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        ' 100.0! is a Single literal, and with Percentage the menu takes the full width of its
        ' container. ItemAutoWidth set to False stops the items from being widened to fill that
        ' space.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0!, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.ItemAutoWidth = False
        ' Border style, width and colour are set separately. In CSS a border with no style is not
        ' drawn, so Solid is what makes the 1 px dark gray values show.
        __ctrl.Border.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.Border.BorderWidth = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Border.BorderColor = Global.System.Drawing.Color.DarkGray
        ' RGB 249, 249, 249 gives submenus a near-white background, and their separators reuse the
        ' dark gray of the root separators.
        __ctrl.SubMenuStyle.BackColor = Global.System.Drawing.Color.FromArgb(249, 249, 249)
        __ctrl.SubMenuStyle.SeparatorColor = Global.System.Drawing.Color.DarkGray
        __ctrl.RootItemSubMenuOffset.FirstItemX = -1
        __ctrl.RootItemSubMenuOffset.X = -1
        __ctrl.RootItemSubMenuOffset.FirstItemY = -1
        __ctrl.RootItemSubMenuOffset.Y = -1
        __ctrl.ItemStyle.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
        __ctrl.ItemStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.PopOutImageSpacing = New Global.System.Web.UI.WebControls.Unit(18, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.DropDownButtonSpacing = New Global.System.Web.UI.WebControls.Unit(12, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Submenu items use 7 px image spacing, while root items above use 5 px.
        __ctrl.SubMenuItemStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a button-like menu. It has 5 px item spacing, no border, zero separator height and
    ''' submenu items that do not wrap. On top of the postfix-based classes it adds two hand-written
    ''' class names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control152(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.AutoSeparators = Global.DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        __ctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "RedWine"
        ' CssClass holds two class names separated by a space, and both are rendered.
        ' menuButtons_RedWine follows the postfix naming, so it must be renamed along with
        ' CssPostfix.
        __ctrl.CssClass = "menuButtons menuButtons_RedWine"
        ' The separator height is 0 even though AutoSeparators is RootOnly above, so separators
        ' are requested but given no height.
        __ctrl.SeparatorHeight = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Border.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.DropDownButtonSpacing = New Global.System.Web.UI.WebControls.Unit(11, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Only the X offsets are set here, including LastItemX, which no other menu builder uses.
        ' The Y offsets keep their defaults, unlike the two menus above.
        __ctrl.RootItemSubMenuOffset.X = -1
        __ctrl.RootItemSubMenuOffset.LastItemX = -1
        __ctrl.RootItemSubMenuOffset.FirstItemX = -1
        ' Wrap is DefaultBoolean, so False is explicit. Leaving it unset would mean Default, not
        ' False.
        __ctrl.SubMenuItemStyle.Wrap = Global.DevExpress.Utils.DefaultBoolean.False
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a link-style menu with zero item spacing, dark gray separators and the class
    ''' menuLinks_RedWine. AutoSeparators is not set here, so separator placement stays at the
    ''' control's default.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control157(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GutterImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.SeparatorColor = Global.System.Drawing.Color.DarkGray
        __ctrl.CssClass = "menuLinks_RedWine"
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a navigation bar. Its loading image is nbLoading.gif, not the Loading.gif shared by
    ''' most controls in this file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control159(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl, Global.DevExpress.Web.ASPxNavBar.ASPxNavBar)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/nbLoading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a news control: a centred pager with zero panel spacing, item panel, date and header
    ''' spacings matching the headline builder, a Top loading image, and a configured pager.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control161(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl, Global.DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __ctrl.PagerAlign = Global.DevExpress.Web.ASPxDataView.PagerAlign.Center
        __ctrl.PagerPanelSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemRightPanelStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemLeftPanelStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(25, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemDateStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemHeaderStyle.Spacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        __ctrl.PagerSettings.CurrentPageNumberFormat = "{0}"
        ' The summary is hidden, and All, Next, Previous, First and Last are each made visible
        ' with Text set to an empty string. ShowDefaultImages is the only content setting for
        ' those buttons in this method.
        __ctrl.PagerSettings.ShowDefaultImages = True
        __ctrl.PagerSettings.Summary.Visible = False
        __ctrl.PagerSettings.AllButton.Visible = True
        __ctrl.PagerSettings.AllButton.Text = ""
        __ctrl.PagerSettings.NextPageButton.Visible = True
        __ctrl.PagerSettings.NextPageButton.Text = ""
        __ctrl.PagerSettings.PrevPageButton.Visible = True
        __ctrl.PagerSettings.PrevPageButton.Text = ""
        __ctrl.PagerSettings.FirstPageButton.Visible = True
        __ctrl.PagerSettings.FirstPageButton.Text = ""
        __ctrl.PagerSettings.LastPageButton.Visible = True
        __ctrl.PagerSettings.LastPageButton.Text = ""
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a page control. Its tab spacing, paddings and content border match the tab control
    ''' builder below. Only this one also sets a loading panel image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control175(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl, Global.DevExpress.Web.ASPxTabControl.ASPxPageControl)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.TabSpacing = New Global.System.Web.UI.WebControls.Unit(3, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Padding applies to all four sides, and the side-specific values below override left and
        ' right. The result is 2 px top and bottom and 5 px left and right.
        __ctrl.Paddings.Padding = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Paddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Paddings.PaddingRight = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' As with the menu border, Solid style is needed for the 1 px dark gray width and colour
        ' to render around the content area.
        __ctrl.ContentStyle.Border.BorderWidth = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ContentStyle.Border.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.ContentStyle.Border.BorderColor = Global.System.Drawing.Color.DarkGray
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a standalone pager. It shows numeric buttons and the First, Previous, Next and Last
    ''' buttons, hides the summary, and prints page numbers unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control178(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl, Global.DevExpress.Web.ASPxPager.ASPxPager)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.ShowNumericButtons = True
        __ctrl.Summary.Visible = False
        __ctrl.NextPageButton.Visible = True
        __ctrl.PrevPageButton.Visible = True
        __ctrl.FirstPageButton.Visible = True
        __ctrl.LastPageButton.Visible = True
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a site map. It first sets defaults that apply to every level, then replaces the
    ''' per-level list with five explicit entries. Returns the same instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control230(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl = CType(ctrl, Global.DevExpress.Web.ASPxSiteMapControl.ASPxSiteMapControl)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        ' The defaults are 10 px image spacing and 8 px node spacing. The first level entry below
        ' raises its node spacing to 20 px.
        __ctrl.DefaultLevelProperties.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(10, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DefaultLevelProperties.NodeSpacing = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Both padding objects are passed to separate builders that work on them in place. The
        ' first level entry below sets its own paddings directly instead.
        Me.__BuildControl__control232(__ctrl.DefaultLevelProperties.ChildNodesPaddings)
        Me.__BuildControl__control233(__ctrl.DefaultLevelProperties.NodePaddings)
        __ctrl.DefaultLevelProperties.CurrentNodeStyle.Font.Bold = True
        __ctrl.ColumnSeparatorStyle.Width = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ColumnSeparatorStyle.Paddings.Padding = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Clear runs before the Add calls so that the collection holds exactly the five entries
        ' below, at positions 0 to 4. Otherwise they would be appended after any entries the
        ' control already holds.
        __ctrl.LevelProperties.Clear()
        ' The entry at position 0 uses 20 px node spacing and a non-bold font. Its node padding is
        ' 7 px left and 1 px bottom, and its child-node padding is 17 px top, 12 px left and 10 px
        ' bottom.
        Dim levelProperties1 As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties1.NodeSpacing = New Global.System.Web.UI.WebControls.Unit(20, Global.System.Web.UI.WebControls.UnitType.Pixel)
        levelProperties1.Font.Bold = False
        levelProperties1.NodePaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        levelProperties1.NodePaddings.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        levelProperties1.ChildNodesPaddings.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(10, Global.System.Web.UI.WebControls.UnitType.Pixel)
        levelProperties1.ChildNodesPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(12, Global.System.Web.UI.WebControls.UnitType.Pixel)
        levelProperties1.ChildNodesPaddings.PaddingTop = New Global.System.Web.UI.WebControls.Unit(17, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LevelProperties.Add(levelProperties1)
        ' The entries at positions 1 to 4 are identical: each is a fresh object that sets only the
        ' bullet sprite class dxWeb_smBullet_RedWine. That class name carries the same RedWine
        ' suffix as CssPostfix.
        Dim levelProperties2 As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties2.Image.SpriteProperties.CssClass = "dxWeb_smBullet_RedWine"
        __ctrl.LevelProperties.Add(levelProperties2)
        Dim levelProperties3 As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties3.Image.SpriteProperties.CssClass = "dxWeb_smBullet_RedWine"
        __ctrl.LevelProperties.Add(levelProperties3)
        Dim levelProperties4 As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties4.Image.SpriteProperties.CssClass = "dxWeb_smBullet_RedWine"
        __ctrl.LevelProperties.Add(levelProperties4)
        Dim levelProperties5 As New Global.DevExpress.Web.ASPxSiteMapControl.LevelProperties
        levelProperties5.Image.SpriteProperties.CssClass = "dxWeb_smBullet_RedWine"
        __ctrl.LevelProperties.Add(levelProperties5)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a spell checker. Its loading image comes from the SpellChecker folder rather than the
    ''' shared Web one, placed above the text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control253(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker = CType(ctrl, Global.DevExpress.Web.ASPxSpellChecker.ASPxSpellChecker)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/SpellChecker/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a spin editor with sprite and stylesheet paths and the postfix only. No validation or
    ''' loading settings are set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control255(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxSpinEdit = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxSpinEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a splitter. The sprite path goes on its Images object, not on the control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxSplitter.ASPxSplitter = CType(ctrl, Global.DevExpress.Web.ASPxSplitter.ASPxSplitter)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a tab control with the same 3 px tab spacing, 2/5 px paddings and 1 px dark gray
    ''' solid content border as the page control builder above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxTabControl.ASPxTabControl = CType(ctrl, Global.DevExpress.Web.ASPxTabControl.ASPxTabControl)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.TabSpacing = New Global.System.Web.UI.WebControls.Unit(3, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' As in the page control, the all-sides 2 px padding is overridden to 5 px on the left and
        ' right.
        __ctrl.Paddings.Padding = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Paddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Paddings.PaddingRight = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ContentStyle.Border.BorderWidth = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ContentStyle.Border.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.ContentStyle.Border.BorderColor = Global.System.Drawing.Color.DarkGray
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a single-line text box with sprite and stylesheet paths and the shared 4 px error
    ''' frame values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control260(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxTextBox = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxTextBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a time editor with sprite and stylesheet paths and the postfix only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxTimeEdit = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxTimeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a title index, the most detailed builder here. It sets spacing for the filter box,
    ''' groups, index panel and back-to-top link, the index panel font and paddings, column
    ''' separators, group content borders and the disabled text colour.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex = CType(ctrl, Global.DevExpress.Web.ASPxTitleIndex.ASPxTitleIndex)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.FilterBoxSpacing = New Global.System.Web.UI.WebControls.Unit(30, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.GroupSpacing = New Global.System.Web.UI.WebControls.Unit(50, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __ctrl.BackToTopSpacing = New Global.System.Web.UI.WebControls.Unit(3, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The back-to-top image uses a sprite class that ends in _RedWine, like the site map
        ' bullets, and is tied to the theme name in the same way.
        __ctrl.BackToTopImage.SpriteProperties.CssClass = "dxWeb_tiBackToTop_RedWine"
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        __ctrl.FilterBox.InfoText = ""
        ' The filter box is placed on the right, and its info text is set to an empty string.
        __ctrl.FilterBox.HorizontalPosition = Global.DevExpress.Web.ASPxTitleIndex.FilterBoxPosition.Right
        __ctrl.ColumnStyle.Paddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelSeparatorStyle.Height = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelStyle.LineSpacing = New Global.System.Web.UI.WebControls.Unit(22, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' FontUnit wraps a Unit of 10.5 points, and the R suffix makes 10.5 a Double literal. This
        ' is the only point-sized value in the file.
        __ctrl.IndexPanelStyle.Font.Size = New Global.System.Web.UI.WebControls.FontUnit(New Global.System.Web.UI.WebControls.Unit(10.5R, Global.System.Web.UI.WebControls.UnitType.Point))
        __ctrl.IndexPanelStyle.Paddings.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(8, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The index panel has 60 px padding on the left and right, 8 px on the bottom and 0 on
        ' top.
        __ctrl.IndexPanelStyle.Paddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelStyle.Paddings.PaddingRight = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.IndexPanelStyle.Paddings.PaddingTop = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ItemStyle.Paddings.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The current item is explicitly neither bold nor underlined.
        __ctrl.ItemStyle.CurrentItemStyle.Font.Bold = False
        __ctrl.ItemStyle.CurrentItemStyle.Font.Underline = False
        ' Column separators are 15 px wide with 9 px padding on all sides, compared with the site
        ' map's 8 px width and zero padding.
        __ctrl.ColumnSeparatorStyle.Width = New Global.System.Web.UI.WebControls.Unit(15, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ColumnSeparatorStyle.Paddings.Padding = New Global.System.Web.UI.WebControls.Unit(9, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GroupContentStyle.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GroupContentStyle.Paddings.PaddingBottom = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GroupContentStyle.Paddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.GroupContentStyle.Paddings.PaddingTop = New Global.System.Web.UI.WebControls.Unit(9, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The group content bottom border gets colour, style and width separately: RGB 212, 227,
        ' 248, Solid, and 2 px.
        __ctrl.GroupContentStyle.BorderBottom.BorderColor = Global.System.Drawing.Color.FromArgb(212, 227, 248)
        __ctrl.GroupContentStyle.BorderBottom.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.GroupContentStyle.BorderBottom.BorderWidth = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.BackToTopStyle.Paddings.Padding = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Disabled text uses RGB 169, 176, 186.
        __ctrl.DisabledStyle.ForeColor = Global.System.Drawing.Color.FromArgb(169, 176, 186)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a token box with sprite and stylesheet paths, a Top loading image from the Web
    ''' folder, and the shared 4 px error frame values.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control286(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxTokenBox = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxTokenBox)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a track bar with sprite and stylesheet paths and the postfix only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control291(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxTrackBar = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxTrackBar)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a tree list. The stylesheet and postfix go on its Styles object and the sprite path
    ''' and loading image on Images. The loading image comes from the TreeList folder and sits to
    ''' the right of its text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control292(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxTreeList.ASPxTreeList = CType(ctrl, Global.DevExpress.Web.ASPxTreeList.ASPxTreeList)
        __ctrl.Styles.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.Styles.CssPostfix = "RedWine"
        ' Content in the customization window is aligned to the top.
        __ctrl.Styles.CustomizationWindowContent.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Top
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.Images.LoadingPanel.Url = "~/App_Themes/RedWine/TreeList/Loading.gif"
        __ctrl.SettingsLoadingPanel.ImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        ' Tree list page numbers are printed unchanged, as in the grid.
        __ctrl.SettingsPager.CurrentPageNumberFormat = "{0}"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a tree view through its Styles and Images objects. It gives the whole control one
    ''' loading image and individual nodes a separate one, tvNodeLoading.gif.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control299(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxTreeView.ASPxTreeView = CType(ctrl, Global.DevExpress.Web.ASPxTreeView.ASPxTreeView)
        __ctrl.Styles.CssPostfix = "RedWine"
        __ctrl.Styles.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.Images.LoadingPanel.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        __ctrl.Images.NodeLoadingPanel.Url = "~/App_Themes/RedWine/Web/tvNodeLoading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles an upload control with the postfix, sprite path and stylesheet only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control304(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxUploadControl.ASPxUploadControl = CType(ctrl, Global.DevExpress.Web.ASPxUploadControl.ASPxUploadControl)
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a validation summary with the stylesheet pattern and postfix only.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control305(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxEditors.ASPxValidationSummary = CType(ctrl, Global.DevExpress.Web.ASPxEditors.ASPxValidationSummary)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a scheduler month editor. It clears the loading panel text and applies the shared 4
    ''' px error frame values. The two scheduler editors for week days and week of month below set
    ''' the same five properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control306(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.Controls.MonthEdit = CType(ctrl, Global.DevExpress.Web.ASPxScheduler.Controls.MonthEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.LoadingPanelText = ""
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a scheduler recurrence type editor: sprite and stylesheet paths and 2 px text
    ''' spacing, with no validation settings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control311(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit = CType(ctrl, Global.DevExpress.Web.ASPxScheduler.Controls.RecurrenceTypeEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.TextSpacing = New Global.System.Web.UI.WebControls.Unit(2, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a report document map. The stylesheet is set on the control and the sprite path on
    ''' its Images object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control312(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.XtraReports.Web.ReportDocumentMap = CType(ctrl, Global.DevExpress.XtraReports.Web.ReportDocumentMap)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a report parameters panel with the stylesheet, postfix and sprite path all set on the
    ''' control.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control314(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.XtraReports.Web.ReportParametersPanel = CType(ctrl, Global.DevExpress.XtraReports.Web.ReportParametersPanel)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a report toolbar. The postfix and stylesheet go through Styles and the sprite path
    ''' through Images.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control315(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.XtraReports.Web.ReportToolbar = CType(ctrl, Global.DevExpress.XtraReports.Web.ReportToolbar)
        __ctrl.Styles.CssPostfix = "RedWine"
        __ctrl.Styles.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.Images.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a report viewer. It clears the loading panel text, colours that panel's text RGB 48,
    ''' 48, 48, and uses the shared Web loading image.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control318(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.XtraReports.Web.ReportViewer = CType(ctrl, Global.DevExpress.XtraReports.Web.ReportViewer)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.LoadingPanelText = ""
        __ctrl.LoadingPanelStyle.ForeColor = Global.System.Drawing.Color.FromArgb(48, 48, 48)
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Web/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a web chart. Its loading image comes from the Chart folder and sits above the text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control321(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.XtraCharts.Web.WebChartControl = CType(ctrl, Global.DevExpress.XtraCharts.Web.WebChartControl)
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Top
        __ctrl.LoadingPanelImage.Url = "~/App_Themes/RedWine/Chart/Loading.gif"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a scheduler week days editor with the same five settings as the month editor above.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control323(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit = CType(ctrl, Global.DevExpress.Web.ASPxScheduler.Controls.WeekDaysEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.LoadingPanelText = ""
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Styles a scheduler week-of-month editor with the same five settings as the month and week
    ''' days editors.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control328(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
        Dim __ctrl As Global.DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit = CType(ctrl, Global.DevExpress.Web.ASPxScheduler.Controls.WeekOfMonthEdit)
        __ctrl.SpriteCssFilePath = "~/App_Themes/RedWine/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/RedWine/{0}/styles.css"
        __ctrl.CssPostfix = "RedWine"
        __ctrl.LoadingPanelText = ""
        __ctrl.ValidationSettings.ErrorFrameStyle.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ValidationSettings.ErrorFrameStyle.ErrorTextPaddings.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Unlike the functions above, these three Subs receive an image property object, not a
    ''' control. Each sets its Url in place and returns nothing, so the change reaches the caller
    ''' only through the object it passed. This one points a pivot grid image at the header
    ''' background file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control187(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/RedWine/PivotGrid/pcHeaderBack.gif"
    End Sub

    ''' <summary>
    ''' This one takes the general ImageProperties type, not the pivot-grid-specific one, and sets
    ''' the pivot grid folder's Loading.gif.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control188(ByVal __ctrl As Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/RedWine/PivotGrid/Loading.gif"
    End Sub

    ''' <summary>
    ''' This one points a pivot grid image at the PivotGrid folder's own tvNodeLoading.gif, not the
    ''' Web folder file of the same name that the tree view and file manager use.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control189(ByVal __ctrl As Global.DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/RedWine/PivotGrid/tvNodeLoading.gif"
    End Sub
End Class
End Namespace
