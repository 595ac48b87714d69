Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.Web.ASPxHeadline
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxHtmlEditor
Imports DevExpress.Web.Data
Imports DevExpress.Web.ASPxPager
Imports DevExpress.Web.Internal
Namespace ASP
Partial Public Class iOS
    Inherits System.Web.UI.PageTheme
    
    #Region "Control Skins"
    
    #Region "ASPxHeadline.ASPxHeadline"
    
    ''' <summary>
    ''' Skin for ASPxHeadline. The date is placed below the header, and the tail keeps with the last
    ''' word. It then delegates the date, content and left-panel styles to three helpers and returns
    ''' the control it was given.
    ''' </summary>
    Private Function __BuildControl__control121(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxHeadline.ASPxHeadline
        ' CType throws InvalidCastException if ctrl is another control type. If ctrl is Nothing,
        ' the cast succeeds but the first property assignment below throws NullReferenceException.
        Dim control As DevExpress.Web.ASPxHeadline.ASPxHeadline = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)
        targetControl = control
        ' The "{0}" in this path is passed through unformatted. The same literal is written by
        ' every skin in this class, so all of them point at the same path pattern.
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.BelowHeader
        control.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
        control.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        control.CssPostfix = "iOS"
        ' Control122 to control124 are called by name only here. Their bodies do not appear in
        ' this class, so what they set on these styles cannot be read from this code.
        Me.__BuildControl__control122(control.DateStyle)
        Me.__BuildControl__control123(control.ContentStyle)
        Me.__BuildControl__control124(control.LeftPanelStyle)
        ' targetControl and control hold the same reference, so the caller gets back the very
        ' object it passed in, now modified.
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "HtmlEditor.ASPxHtmlEditor"

    ''' <summary>
    ''' Sets the HTML editor's style postfix and CSS file. The cast to StylesBase reaches members
    ''' declared on that base type.
    ''' </summary>
    Private Sub __BuildControl__control126(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "iOS"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
    End Sub
    
    ''' <summary>
    ''' Points the HTML editor's loading-panel image at the HtmlEditor subfolder's Loading.gif. The
    ''' other skins use the Web or Editors subfolder instead.
    ''' </summary>
    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/HtmlEditor/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the sprite CSS path on the HTML editor images, then hands its LoadingPanel image to
    ''' control128.
    ''' </summary>
    Private Sub __BuildControl__control127(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        ' LoadingPanel is read through the ImagesBase cast. The image object it returns is
        ' modified in place by control128.
        Me.__BuildControl__control128(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Loading image for the HTML editor's file-manager images. It uses the shared Web\Loading.gif.
    ''' </summary>
    Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Tree-node loading image for folders in the file manager. It is the only skin here that uses
    ''' tvNodeLoading.gif.
    ''' </summary>
    Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Web/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Configures the file-manager images used by the HTML editor. It sets two different loading
    ''' images: the general panel one and the folder-node one.
    ''' </summary>
    Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
        Me.__BuildControl__control130(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
        ' FolderContainerNodeLoadingPanel is reached by casting to FileManagerImages. The cast
        ' throws if the object is not of that type.
        Me.__BuildControl__control131(CType(__ctrl,DevExpress.Web.ASPxFileManager.FileManagerImages).FolderContainerNodeLoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxHtmlEditor. It fixes the width and then themes the editor's styles, images and
    ''' file-manager images through three helpers, in that order.
    ''' </summary>
    Private Function __BuildControl__control125(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
        Dim control As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
        targetControl = control
        ' The width is a fixed 700 pixels, so the editor does not follow its container's width
        ' unless a page overrides it.
        control.Width = New System.Web.UI.WebControls.Unit(700, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control126(control.Styles)
        Me.__BuildControl__control127(control.Images)
        Me.__BuildControl__control129(control.ImagesFileManager)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ASPxHyperLink"
    
    ''' <summary>
    ''' Skin for ASPxHyperLink. It only sets the shared CSS path and the "iOS" postfix, and has no
    ''' nested objects.
    ''' </summary>
    Private Function __BuildControl__control132(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxHyperLink
        Dim control As DevExpress.Web.ASPxEditors.ASPxHyperLink = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)
        targetControl = control
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.CssPostfix = "iOS"
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ImageGallery.ASPxImageGallery"
    
    ''' <summary>
    ''' Gallery loading image, using the same Web\Loading.gif as the navbar, news and tab skins.
    ''' </summary>
    Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the sprite path on the gallery images and passes their LoadingPanel image to
    ''' control135.
    ''' </summary>
    Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Me.__BuildControl__control135(CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' Puts 5 pixels between the image and its neighbouring content in a loading panel. The local
    ''' targetControl is assigned but never read.
    ''' </summary>
    Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim targetControl As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        targetControl = __ctrl
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Gallery styles: postfix and CSS file via StylesBase, then the 5 px loading-panel spacing
    ''' from control137.
    ''' </summary>
    Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "iOS"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        Me.__BuildControl__control137(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' With format "{0}" the current page shows as the bare number. For example, page 3 renders as
    ''' "3" with no surrounding text.
    ''' </summary>
    Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
        CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).CurrentPageNumberFormat = "{0}"
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxImageGallery. It applies 1 px pager and item spacing, then images, styles and
    ''' pager settings through three helpers.
    ''' </summary>
    Private Function __BuildControl__control133(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery
        Dim control As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
        targetControl = control
        ' Both spacings are 1 pixel, so gallery items and the pager panel sit almost edge to edge.
        control.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        control.ItemSpacing = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control134(control.Images)
        Me.__BuildControl__control136(control.Styles)
        Me.__BuildControl__control138(control.PagerSettings)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ImageSlider.ASPxImageSlider"
    
    ''' <summary>
    ''' Slider images get only the sprite CSS path; no loading image is set for this control.
    ''' </summary>
    Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagesBase).SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
    End Sub
    
    ''' <summary>
    ''' Slider styles get the same postfix and CSS path pair that the other *Styles helpers use.
    ''' </summary>
    Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssPostfix = "iOS"
        CType(__ctrl,DevExpress.Web.ASPxClasses.StylesBase).CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxImageSlider. It sets nothing on the control itself and only themes its Images
    ''' and Styles objects.
    ''' </summary>
    Private Function __BuildControl__control139(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider
        Dim control As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
        targetControl = control
        Me.__BuildControl__control140(control.Images)
        Me.__BuildControl__control141(control.Styles)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ASPxLabel"
    
    ''' <summary>
    ''' Skin for ASPxLabel, identical in effect to the hyperlink skin: the CSS path and postfix
    ''' only.
    ''' </summary>
    Private Function __BuildControl__control142(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxLabel
        Dim control As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)
        targetControl = control
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.CssPostfix = "iOS"
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ListBox.ASPxListBox"
    
    ''' <summary>
    ''' Loading-panel style for the list box, with 5 px image spacing, matching control137,
    ''' control156, control163 and control175.
    ''' </summary>
    Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim targetControl As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        targetControl = __ctrl
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' The list box loading image comes from the Editors subfolder, unlike the Web\Loading.gif used
    ''' by the navigation controls.
    ''' </summary>
    Private Sub __BuildControl__control145(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Editors/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxListBox. It sets the sprite, CSS and postfix, then the loading-panel style and
    ''' the loading-panel image.
    ''' </summary>
    Private Function __BuildControl__control143(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxListBox
        Dim control As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)
        targetControl = control
        control.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.CssPostfix = "iOS"
        ' LoadingPanelStyle and LoadingPanelImage are separate objects: one gets spacing and the
        ' other a URL.
        Me.__BuildControl__control144(control.LoadingPanelStyle)
        Me.__BuildControl__control145(control.LoadingPanelImage)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ASPxLoadingPanel"
    
    ''' <summary>
    ''' Image shown by the stand-alone loading panel, Web\Loading.gif.
    ''' </summary>
    Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxLoadingPanel. Unlike the other controls, the 5 px image spacing is set directly
    ''' on the control rather than on a LoadingPanelStyle.
    ''' </summary>
    Private Function __BuildControl__control146(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
        Dim control As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
        targetControl = control
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.CssPostfix = "iOS"
        ' The 5 pixels here match the ImageSpacing that the helper Subs give loading panels inside
        ' other controls.
        control.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control147(control.Image)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "Memo.ASPxMemo"
    
    ''' <summary>
    ''' Skin for ASPxMemo: the sprite path, CSS path and postfix, with no nested settings.
    ''' </summary>
    Private Function __BuildControl__control148(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxEditors.ASPxMemo
        Dim control As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
        targetControl = control
        control.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.CssPostfix = "iOS"
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "Menu.ASPxMenu"
    
    ''' <summary>
    ''' Style for root menu items. Pop-out image spacing is 0 and drop-down button spacing is 6 px,
    ''' both for normal menus and toolbar mode.
    ''' </summary>
    Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        Dim targetControl As DevExpress.Web.ASPxMenu.MenuItemStyle
        targetControl = __ctrl
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolbarPopOutImageSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolbarDropDownButtonSpacing = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Style for submenu items. All four spacings are 0, so unlike root items (6 px) a submenu
    ''' item's drop-down button sits flush against its content.
    ''' </summary>
    Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        Dim targetControl As DevExpress.Web.ASPxMenu.MenuItemStyle
        targetControl = __ctrl
        __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolbarPopOutImageSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ToolbarDropDownButtonSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Root-item submenu offset. The same -11 is given to the first item, the last item and the
    ''' general Y, so every root submenu is shifted by the same amount.
    ''' </summary>
    Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemY = -11
        __ctrl.LastItemY = -11
        __ctrl.Y = -11
    End Sub
    
    ''' <summary>
    ''' Same -11 offsets as control152, applied to submenus that open from non-root items, so nested
    ''' levels line up with root ones.
    ''' </summary>
    Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemY = -11
        __ctrl.LastItemY = -11
        __ctrl.Y = -11
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxMenu. It sets paths and postfix, turns off submenu shadows and automatic
    ''' separators, then configures two item styles and two submenu offsets.
    ''' </summary>
    Private Function __BuildControl__control149(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxMenu.ASPxMenu
        Dim control As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        targetControl = control
        control.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.CssPostfix = "iOS"
        ' Shadows are off and AutoSeparatorMode is None, so separators appear only where items
        ' define them.
        control.ShowSubMenuShadow = False
        control.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.None
        ' Root items and submenu items get different styles: 6 px versus 0 px drop-down spacing.
        Me.__BuildControl__control150(control.ItemStyle)
        Me.__BuildControl__control151(control.SubMenuItemStyle)
        ' RootItemSubMenuOffset and ItemSubMenuOffset are set by two separate helpers with
        ' identical values. Changing one level alone means editing only that helper.
        Me.__BuildControl__control152(control.RootItemSubMenuOffset)
        Me.__BuildControl__control153(control.ItemSubMenuOffset)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ASPxNavBar"
    
    ''' <summary>
    ''' Navbar loading image, Web\Loading.gif.
    ''' </summary>
    Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Navbar loading-panel style with the shared 5 px image spacing.
    ''' </summary>
    Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim targetControl As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        targetControl = __ctrl
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxNavBar. It sets the postfix and CSS paths before the loading image and style;
    ''' the assignments are independent of each other.
    ''' </summary>
    Private Function __BuildControl__control154(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxNavBar.ASPxNavBar
        Dim control As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        targetControl = control
        control.CssPostfix = "iOS"
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        Me.__BuildControl__control155(control.LoadingPanelImage)
        Me.__BuildControl__control156(control.LoadingPanelStyle)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "NewsControl.ASPxNewsControl"
    
    ''' <summary>
    ''' Date spacing of 11 px for news items.
    ''' </summary>
    Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        Dim targetControl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle
        targetControl = __ctrl
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' News item text uses a 16 px line height.
    ''' </summary>
    Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
        Dim targetControl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle
        targetControl = __ctrl
        __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(16, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' News item left panel gets 20 px spacing.
    ''' </summary>
    Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        Dim targetControl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle
        targetControl = __ctrl
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(20, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' The news item's date sits below its header, matching the ASPxHeadline skin's
    ''' DateVerticalPosition.
    ''' </summary>
    Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
        __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.BelowHeader
    End Sub
    
    Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub
    
    Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim targetControl As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        targetControl = __ctrl
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' The pager summary is hidden, but its position is still set to Right, so it only takes effect
    ''' if a page makes the summary visible again.
    ''' </summary>
    Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        __ctrl.Visible = False
        __ctrl.Position = DevExpress.Web.ASPxPager.PagerButtonPosition.Right
    End Sub
    
    ''' <summary>
    ''' The All button is shown with empty text; control167 to control170 do the same for the Next,
    ''' Prev, First and Last buttons.
    ''' </summary>
    Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        __ctrl.Visible = True
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        __ctrl.Visible = True
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        __ctrl.Visible = True
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Visible = True
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = True
        __ctrl.Text = ""
    End Sub
    
    ''' <summary>
    ''' News pager: bare page numbers, default images on, pager at the bottom, and then the summary
    ''' and the five navigation buttons configured one by one through the PagerSettingsEx cast.
    ''' </summary>
    Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).CurrentPageNumberFormat = "{0}"
        ' ShowDefaultImages is true here while every button's Text is set to an empty string.
        __ctrl.ShowDefaultImages = True
        __ctrl.Position = System.Web.UI.WebControls.PagerPosition.Bottom
        Me.__BuildControl__control165(CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).Summary)
        Me.__BuildControl__control166(CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).AllButton)
        Me.__BuildControl__control167(CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).NextPageButton)
        Me.__BuildControl__control168(CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).PrevPageButton)
        Me.__BuildControl__control169(CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).FirstPageButton)
        Me.__BuildControl__control170(CType(__ctrl,DevExpress.Web.ASPxPager.PagerSettingsEx).LastPageButton)
    End Sub
    
    ''' <summary>
    ''' Skin for ASPxNewsControl. It centres the pager with 2 px panel spacing and then applies
    ''' seven helpers covering item date, content and left-panel styles, item settings, loading
    ''' image and style, and pager settings.
    ''' </summary>
    Private Function __BuildControl__control157(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
        Dim control As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        targetControl = control
        control.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        ' PagerAlign comes from the ASPxDataView namespace, not ASPxNewsControl.
        control.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Center
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.CssPostfix = "iOS"
        control.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        ' The item styles here use 11, 16 and 20 pixels for date spacing, line height and
        ' left-panel spacing respectively.
        Me.__BuildControl__control158(control.ItemDateStyle)
        Me.__BuildControl__control159(control.ItemContentStyle)
        Me.__BuildControl__control160(control.ItemLeftPanelStyle)
        Me.__BuildControl__control161(control.ItemSettings)
        Me.__BuildControl__control162(control.LoadingPanelImage)
        Me.__BuildControl__control163(control.LoadingPanelStyle)
        ' Pager settings come last and fan out to six further helpers, control165 to control170.
        Me.__BuildControl__control164(control.PagerSettings)
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "ASPxPageControl"
    
    ''' <summary>
    ''' Skin for ASPxPageControl: CSS path, sprite path and postfix only.
    ''' </summary>
    Private Function __BuildControl__control171(ByVal ctrl As Control) As Control
        Dim targetControl As DevExpress.Web.ASPxTabControl.ASPxPageControl
        Dim control As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        targetControl = control
        control.CssFilePath = "~/App_Themes/iOS/{0}/styles.css"
        control.SpriteCssFilePath = "~/App_Themes/iOS/{0}/sprite.css"
        control.CssPostfix = "iOS"
        Return targetControl
    	
    End Function
    
    #End Region
    
    #Region "Tab.TabStyle"
    
    ''' <summary>
    ''' Centres tab content horizontally through the AppearanceStyleBase cast.
    ''' </summary>
    Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxTabControl.TabStyle)
        CType(__ctrl,DevExpress.Web.ASPxClasses.AppearanceStyleBase).HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
    End Sub
    
    ''' <summary>
    ''' Loading image for the Tab.TabStyle region, Web\Loading.gif.
    ''' </summary>
    Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        CType(__ctrl,DevExpress.Web.ASPxClasses.ImagePropertiesBase).Url = "~/App_Themes/iOS/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Loading-panel style with the same 5 px image spacing used throughout this class.
    ''' </summary>
    Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        Dim targetControl As DevExpress.Web.ASPxClasses.LoadingPanelStyle
        targetControl = __ctrl
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    #End Region
    
    #End Region
End Class
End Namespace
