Namespace ASP
Partial Public Class Moderno
    Inherits Global.System.Web.UI.PageTheme

    '''<summary>
    '''__BuildControl__control125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control125(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Applies the theme's settings to an HTML editor control. It casts the incoming control,
        ' sets its width and style paths, and passes each style and image sub-object to a helper
        ' that changes that object in place. It then returns the same instance typed as Control.
        ' If the argument is not an ASPxHtmlEditor, CType throws an InvalidCastException. If the
        ' argument is Nothing, the cast succeeds but the first property set throws a
        ' NullReferenceException.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
        ' Every builder function in this class starts the same way: it casts the general Control
        ' to the concrete control type so the type-specific properties below can be reached.
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        ' This is a fixed width of 723 pixels, so the editor does not stretch with its container.
        ' The menu built in __BuildControl__control168 uses 100 percent instead.
        tctrl.Width = New Global.System.Web.UI.WebControls.Unit(723, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The {0} is a format placeholder left open in the pattern. The same pattern string is
        ' used by every control in this class, so the part that differs per control is filled in
        ' at that slot rather than written here.
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' The postfix and the theme folder named in the path are the same word. Renaming the theme
        ' means changing both, here and in every other builder below.
        tctrl.CssPostfix = "Moderno"
        ' Each helper gets the object returned by the property and changes it in place, so nothing
        ' has to be assigned back to the editor.
        Me.__BuildControl__control126(tctrl.Styles)
        Me.__BuildControl__control129(tctrl.StylesToolbars)
        Me.__BuildControl__control131(tctrl.StylesEditors)
        ' The helper for the file manager styles fans out further, to the toolbar, upload panel
        ' and loading panel styles.
        Me.__BuildControl__control132(tctrl.StylesFileManager)
        ' This sets the sprite sheet path and the loading animation used by the editor itself. The
        ' file manager images on the next line are a separate object with their own loading
        ' images.
        Me.__BuildControl__control136(tctrl.Images)
        Me.__BuildControl__control138(tctrl.ImagesFileManager)
        ' This turns off the default images of the round panel parts used inside the editor.
        Me.__BuildControl__control141(tctrl.PartsRoundPanel)
        ' The return value is the same object that came in, only typed back as Control. The caller
        ' gets no new instance.
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control132(ByVal __ctrl as Global.DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerStyles)
        ' Routes three of the file manager's style groups to their own helpers, one object per
        ' call. Only the loading panel helper is listed in this class.
        Me.__BuildControl__control133(__ctrl.Toolbar)
        Me.__BuildControl__control134(__ctrl.UploadPanel)
        Me.__BuildControl__control135(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control135(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        ' This puts 9 pixels between the loading image and the text of the file manager's loading
        ' panel.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(9, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control136(ByVal __ctrl as Global.DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        ' The sprite path uses the same {0} pattern as the CSS path, so sprites and styles resolve
        ' under the same theme folder.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        ' Only the loading panel image is set on this image group. Every other image in it keeps
        ' whatever the sprite sheet and defaults give it.
        Me.__BuildControl__control137(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control137(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This image comes from the HtmlEditor folder, while the file manager loading images below
        ' come from the Web folder. The two sets can therefore be swapped independently.
        __ctrl.Url = "~/App_Themes/Moderno/HtmlEditor/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control138(ByVal __ctrl as Global.DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
        ' The file manager keeps two loading images: one for a folder node that is still loading
        ' in the folder tree, and one for the general loading panel. Each is set by its own
        ' helper.
        Me.__BuildControl__control139(__ctrl.FolderContainerNodeLoadingPanel)
        Me.__BuildControl__control140(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control139(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' A theme-relative path starting with ~, resolved against the application root. It points
        ' at the tree node loading animation.
        __ctrl.Url = "~/App_Themes/Moderno/Web/tvNodeLoading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control140(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the same Web/Loading.gif used by the gallery, loading panel and menus below.
        ' Replacing that file changes all of them at once.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control141(ByVal __ctrl as Global.DevExpress.Web.ASPxRoundPanel.RoundPanelParts)
        ' Turning off the default images lets the panel rely on its theme styles instead.
        __ctrl.ShowDefaultImages = False
    End Sub
    
    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control142(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Applies the theme's CSS postfix and style path to a hyperlink control and returns it
        ' unchanged otherwise. No sub-objects are touched, so this builder needs no helpers.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxEditors.ASPxHyperLink
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxHyperLink)
        ' The postfix is set before the file path here, while the HTML editor sets the path first.
        ' Both are plain property sets, and the shown code gives no sign that the order matters.
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control143(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures an image gallery. It zeroes the spacing around the pager panel, then has
        ' helpers fill in its images, its styles and its pager settings. The pager helper in turn
        ' configures the All button and the page size item.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxImageGallery.ASPxImageGallery
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        ' A zero-pixel Unit removes the gap between the pager panel and the gallery content.
        tctrl.PagerPanelSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The images come first, but each of the three helpers works on a separate sub-object, so
        ' their order does not affect the result.
        Me.__BuildControl__control144(tctrl.Images)
        Me.__BuildControl__control146(tctrl.Styles)
        Me.__BuildControl__control147(tctrl.PagerSettings)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control144(ByVal __ctrl as Global.DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        ' The gallery gets the same sprite pattern as the other controls, plus its own loading
        ' panel image on the next line.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        ' The loading panel image is a nested ImageProperties object, so it is set through a
        ' separate helper rather than inline.
        Me.__BuildControl__control145(__ctrl.LoadingPanel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control145(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the same shared loading animation from the Web folder.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control146(ByVal __ctrl as Global.DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        ' For the gallery, the postfix and CSS path are set on its Styles object, not on the
        ' control as in most other builders here.
        __ctrl.CssPostfix = "Moderno"
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
    End Sub
    
    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control147(ByVal __ctrl as Global.DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
        ' A format string holding only the placeholder shows the page number bare. For example,
        ' page 3 is rendered as "3", with no surrounding words.
        __ctrl.CurrentPageNumberFormat = "{0}"
        ' The All button and the page size item are sub-objects of the pager settings, so each
        ' gets its own helper.
        Me.__BuildControl__control148(__ctrl.AllButton)
        Me.__BuildControl__control149(__ctrl.PageSizeItemSettings)
    End Sub
    
    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control148(ByVal __ctrl as Global.DevExpress.Web.ASPxPager.AllButtonProperties)
        __ctrl.Text = ""
    End Sub
    
    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control149(ByVal __ctrl as Global.DevExpress.Web.ASPxPager.PageSizeItemSettings)
        ' This makes the page size item of the gallery pager visible.
        __ctrl.Visible = True
    End Sub
    
    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control150(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures an image slider through its Images and Styles sub-objects only. No property
        ' is set directly on the slider.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxImageSlider.ASPxImageSlider
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        ' Only the sprite path is set on the slider images, with no loading image, unlike the
        ' gallery.
        Me.__BuildControl__control151(tctrl.Images)
        Me.__BuildControl__control152(tctrl.Styles)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control151 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control151(ByVal __ctrl as Global.DevExpress.Web.ASPxImageSlider.ImageSliderImages)
        ' This is the same sprite pattern as the other controls, so the slider's sprites come from
        ' the shared theme folder.
        __ctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
    End Sub
    
    '''<summary>
    '''__BuildControl__control152 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control152(ByVal __ctrl as Global.DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
        ' This matches the path and postfix pair used by the gallery styles.
        __ctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        __ctrl.CssPostfix = "Moderno"
    End Sub
    
    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control153(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Applies the theme postfix and CSS path to a label. Like the hyperlink, it has no nested
        ' objects to configure.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxEditors.ASPxLabel
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxLabel)
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control154(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures a list box. It sets its sprite and CSS paths and places its loading image to
        ' the right, then styles the validation error frame and sets the loading image URL through
        ' helpers.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxEditors.ASPxListBox
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxListBox)
        tctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' This places the loading panel image to the right. The URL of that image is set
        ' separately by __BuildControl__control158.
        tctrl.LoadingPanelImagePosition = Global.DevExpress.Web.ASPxClasses.ImagePosition.Right
        ' The validation settings lead to the error frame style, which leads to the error text
        ' paddings. That is three levels, each handled by its own helper.
        Me.__BuildControl__control155(tctrl.ValidationSettings)
        ' The loading image for this editor comes from the Editors folder, not from the Web folder
        ' that the menus and gallery use.
        Me.__BuildControl__control158(tctrl.LoadingPanelImage)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control155(ByVal __ctrl as Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' This forwards only the error frame style. The other validation settings keep their
        ' defaults.
        Me.__BuildControl__control156(__ctrl.ErrorFrameStyle)
    End Sub
    
    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control156(ByVal __ctrl as Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' These are 4 pixels of spacing next to the error image. The memo's error frame in
        ' __BuildControl__control163 uses the same value, so the two editors stay aligned only
        ' while both values are changed together.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The paddings object belongs to the error frame style and is changed in place by the next
        ' helper.
        Me.__BuildControl__control157(__ctrl.ErrorTextPaddings)
    End Sub
    
    '''<summary>
    '''__BuildControl__control157 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control157(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.Paddings)
        ' Only the left padding is set, to 4 pixels. The top, right and bottom paddings keep their
        ' defaults.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control158 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control158(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the Editors-folder loading image, used only by the list box in this class.
        __ctrl.Url = "~/App_Themes/Moderno/Editors/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control159(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures a standalone loading panel. It sets the theme postfix and path, then sets its
        ' image URL through a helper.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' The panel's own image is an ImageProperties object, configured by the helper that
        ' follows.
        Me.__BuildControl__control160(tctrl.Image)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control160(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the shared Web/Loading.gif, the same one used by the menus and the gallery.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control161(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures a memo editor. It sets sprite and CSS paths, then styles its validation error
        ' frame through a two-level helper chain that mirrors the list box's.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxEditors.ASPxMemo
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxEditors.ASPxMemo)
        tctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Unlike the list box, the memo sets no loading image, so only the validation settings are
        ' passed on.
        Me.__BuildControl__control162(tctrl.ValidationSettings)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control162(ByVal __ctrl as Global.DevExpress.Web.ASPxEditors.ValidationSettings)
        ' This forwards the error frame style of the memo, just as __BuildControl__control155 does
        ' for the list box.
        Me.__BuildControl__control163(__ctrl.ErrorFrameStyle)
    End Sub
    
    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control163(ByVal __ctrl as Global.DevExpress.Web.ASPxEditors.ErrorFrameStyle)
        ' These are 4 pixels, the same as the list box's error frame in
        ' __BuildControl__control156.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control164(__ctrl.ErrorTextPaddings)
    End Sub
    
    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control164(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.Paddings)
        ' This is a left padding of 4 pixels, matching __BuildControl__control157 for the list
        ' box.
        __ctrl.PaddingLeft = New Global.System.Web.UI.WebControls.Unit(4, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures the first of four menu setups in this class. This one uses automatic
        ' separators at the root level only, shows pop-out images, uses the theme paths, and sets
        ' a loading image and a submenu offset through helpers.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        ' RootOnly limits the automatic separators to root-level items, so items inside submenus
        ' get none.
        tctrl.AutoSeparators = Global.DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        ' DefaultBoolean has True, False and Default. Setting True shows pop-out images explicitly
        ' instead of leaving the choice to the control's default.
        tctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        tctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        Me.__BuildControl__control166(tctrl.LoadingPanelImage)
        ' This offset applies to every item's submenu, unlike the menus below, which set
        ' RootItemSubMenuOffset.
        Me.__BuildControl__control167(tctrl.ItemSubMenuOffset)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control166(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the shared Web/Loading.gif for this menu's loading panel.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control167(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' The first-item, last-item and general offsets all get X = 1 and Y = -2. Every submenu of
        ' this menu therefore gets the same shift, whatever the position of its item.
        __ctrl.FirstItemX = 1
        __ctrl.FirstItemY = -2
        __ctrl.LastItemX = 1
        __ctrl.LastItemY = -2
        __ctrl.X = 1
        __ctrl.Y = -2
    End Sub
    
    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures a full-width menu. It turns off automatic item width, sets gutter, item and
        ' separator sizes, and uses one separator color. A set of helpers then sets the loading
        ' image, the root submenu offset, the item and submenu item styles, the submenu style and
        ' the border.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        ' With automatic item width off, items are not given equal widths, although the menu
        ' itself spans the full width set below.
        tctrl.ItemAutoWidth = False
        ' This puts 7 pixels between the gutter and item images, the same as the submenu item
        ' ImageSpacing in __BuildControl__control172.
        tctrl.GutterImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' FromArgb with three arguments takes red, green and blue, here 174, 202 and 240. The same
        ' triple is used for the submenu separator in __BuildControl__control173 and the border in
        ' __BuildControl__control174, so all three must change together to stay consistent.
        tctrl.SeparatorColor = Global.System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
        ' Separators are 1 pixel wide, matching the 1-pixel border set in
        ' __BuildControl__control174.
        tctrl.SeparatorWidth = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        tctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' This is 100 percent of the container width, unlike the fixed 723 pixels of the HTML
        ' editor.
        tctrl.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.__BuildControl__control169(tctrl.LoadingPanelImage)
        ' This sets only the root item submenu offset. Submenus opened from nested items keep the
        ' control's default offset.
        Me.__BuildControl__control170(tctrl.RootItemSubMenuOffset)
        ' ItemStyle and SubMenuItemStyle are both MenuItemStyle objects but are configured by
        ' different helpers with different spacings.
        Me.__BuildControl__control171(tctrl.ItemStyle)
        Me.__BuildControl__control172(tctrl.SubMenuItemStyle)
        Me.__BuildControl__control173(tctrl.SubMenuStyle)
        Me.__BuildControl__control174(tctrl.Border)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control169 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control169(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control170(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' The first-item and general offsets get -1 on both axes. LastItemX and LastItemY are not
        ' set, so the last root item keeps its default offset.
        __ctrl.FirstItemX = -1
        __ctrl.FirstItemY = -1
        __ctrl.X = -1
        __ctrl.Y = -1
    End Sub
    
    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control171(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' Sets the spacing around the drop-down button (12 pixels), the pop-out image (18 pixels)
        ' and the item image (5 pixels). The drop-down button spacing of 12 compares with 11 in
        ' the button menu's item style.
        __ctrl.DropDownButtonSpacing = New Global.System.Web.UI.WebControls.Unit(12, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PopOutImageSpacing = New Global.System.Web.UI.WebControls.Unit(18, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(5, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' This centers root item content vertically within each item.
        __ctrl.VerticalAlign = Global.System.Web.UI.WebControls.VerticalAlign.Middle
    End Sub
    
    '''<summary>
    '''__BuildControl__control172 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control172(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' Submenu items get 7 pixels of image spacing, against 5 for root items, so images inside
        ' submenus sit slightly further from their text.
        __ctrl.ImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control173 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control173(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.MenuStyle)
        ' The submenu separator repeats the red, green and blue triple of the menu's own
        ' separator, 174, 202 and 240.
        __ctrl.SeparatorColor = Global.System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
        ' The submenu background uses 249 for red, green and blue alike, so it is a neutral gray.
        __ctrl.BackColor = Global.System.Drawing.Color.FromArgb(CType(CType(249,Byte),Integer), CType(CType(249,Byte),Integer), CType(CType(249,Byte),Integer))
    End Sub
    
    '''<summary>
    '''__BuildControl__control174 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control174(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.BorderWrapper)
        ' The border color uses the same 174, 202, 240 triple as the separators, with a solid
        ' 1-pixel line.
        __ctrl.BorderColor = Global.System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control175 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control175(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures a button-style menu. It has no automatic separators and zero separator
        ' height, two CSS classes, and helpers for the loading image, root submenu offset, item
        ' styles and a zero-width border.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        tctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' With automatic separators off and the separator height below set to 0, this menu shows
        ' no separator lines between items.
        tctrl.AutoSeparators = Global.DevExpress.Web.ASPxMenu.AutoSeparatorMode.None
        tctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        tctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' The class attribute holds two space-separated CSS classes, a plain one and a
        ' theme-suffixed one, so either can be targeted by stylesheets.
        tctrl.CssClass = "menuButtons menuButtons_Moderno"
        tctrl.SeparatorHeight = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control176(tctrl.LoadingPanelImage)
        ' Only the X offsets are set by this helper. The Y offsets of the root submenus keep their
        ' defaults.
        Me.__BuildControl__control177(tctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control178(tctrl.ItemStyle)
        Me.__BuildControl__control179(tctrl.SubMenuItemStyle)
        Me.__BuildControl__control180(tctrl.Border)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control176 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control176(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
    
    '''<summary>
    '''__BuildControl__control177 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control177(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        ' The first-item, last-item and general X offsets are all -1, so every root submenu gets
        ' the same horizontal shift. No Y offset is set.
        __ctrl.FirstItemX = -1
        __ctrl.LastItemX = -1
        __ctrl.X = -1
    End Sub
    
    '''<summary>
    '''__BuildControl__control178 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' The root items of this menu get 11 pixels of drop-down button spacing. Their other item
        ' spacings keep their defaults.
        __ctrl.DropDownButtonSpacing = New Global.System.Web.UI.WebControls.Unit(11, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control179 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control179(ByVal __ctrl as Global.DevExpress.Web.ASPxMenu.MenuItemStyle)
        ' DefaultBoolean.False explicitly stops submenu item text from wrapping, so long captions
        ' stay on one line.
        __ctrl.Wrap = Global.DevExpress.Utils.DefaultBoolean.False
    End Sub
    
    '''<summary>
    '''__BuildControl__control180 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control180(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.BorderWrapper)
        ' A zero-width border removes the menu's frame, unlike the 1-pixel solid border of the
        ' menu in __BuildControl__control168.
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    '''<summary>
    '''__BuildControl__control181 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control181(ByVal ctrl as Global.System.Web.UI.Control) as Global.System.Web.UI.Control
        ' Configures a link-style menu. It uses the same gutter, item and separator settings as
        ' __BuildControl__control168, but without its width, item styles, border or submenu
        ' offset, and adds a single theme-suffixed CSS class.
        Dim __ctrl As Global.System.Web.UI.Control
        Dim tctrl As Global.DevExpress.Web.ASPxMenu.ASPxMenu
        tctrl = CType(ctrl,Global.DevExpress.Web.ASPxMenu.ASPxMenu)
        tctrl.GutterImageSpacing = New Global.System.Web.UI.WebControls.Unit(7, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tctrl.ItemSpacing = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' This is the same red, green and blue triple, 174, 202 and 240, as the other menu
        ' separators, so it must be kept in step with them.
        tctrl.SeparatorColor = Global.System.Drawing.Color.FromArgb(CType(CType(174,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(240,Byte),Integer))
        tctrl.SeparatorWidth = New Global.System.Web.UI.WebControls.Unit(1, Global.System.Web.UI.WebControls.UnitType.Pixel)
        tctrl.ShowPopOutImages = Global.DevExpress.Utils.DefaultBoolean.True
        tctrl.SpriteCssFilePath = "~/App_Themes/Moderno/{0}/sprite.css"
        tctrl.CssPostfix = "Moderno"
        tctrl.CssFilePath = "~/App_Themes/Moderno/{0}/styles.css"
        ' Only one class is set here, whereas the button menu adds both a plain and a suffixed
        ' class.
        tctrl.CssClass = "menuLinks_Moderno"
        ' This menu's only nested setting is its loading image. Every other sub-object keeps its
        ' defaults.
        Me.__BuildControl__control182(tctrl.LoadingPanelImage)
        __ctrl = tctrl
        Return __ctrl
    End Function
    
    '''<summary>
    '''__BuildControl__control182 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control182(ByVal __ctrl as Global.DevExpress.Web.ASPxClasses.ImageProperties)
        ' This is the shared Web/Loading.gif again. A change to that file shows up in every menu
        ' in this class, in the gallery and in the loading panel.
        __ctrl.Url = "~/App_Themes/Moderno/Web/Loading.gif"
    End Sub
End Class
End Namespace
