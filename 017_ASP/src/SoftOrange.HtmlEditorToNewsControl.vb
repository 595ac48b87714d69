' Applies the SoftOrange look to DevExpress web controls inside an ASP.NET page theme. Each
' Function receives a Control, casts it with CType to one DevExpress control type, sets its CSS
' postfix, CSS and sprite file paths, sizes and flags, then calls small Subs that fill in nested
' property objects such as Styles, Images, PagerSettings, ValidationSettings or LoadingPanelImage,
' and returns the very instance it was given. The Subs only write to the object passed in and the
' class keeps no fields, so calls share no state. Identical settings are repeated in separate
' Subs, one chain per control, so a change must be made in every chain that should get it.
Imports System
Imports System.Web
Imports DevExpress.Web

Namespace ASP
    Partial Public Class SoftOrange
        Inherits System.Web.UI.PageTheme
        ''' <summary>
        ''' Styles chain for the HTML editor: sets the postfix and CSS path on the style collection,
        ''' then hands its ViewArea sub-style on to __BuildControl__control129 for its own settings.
        ''' </summary>
        Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)
            __ctrl.CssPostfix = "SoftOrange"
            ' The leading ~ is ASP.NET's application-root marker, and {0} is a format slot, so one
            ' pattern can lead to different folders under App_Themes/SoftOrange.
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            Me.__BuildControl__control129(__ctrl.ViewArea)
        End Sub
        Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/HtmlEditor/Loading.gif"
        End Sub
        ''' <summary>
        ''' Image settings for the HTML editor. The loading image comes from the HtmlEditor folder,
        ''' while the file manager chain below takes its loading images from the Web folder.
        ''' </summary>
        Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            Me.__BuildControl__control131(__ctrl.LoadingPanel)
        End Sub
        Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/tvNodeLoading.gif"
        End Sub
        ''' <summary>
        ''' The file manager has two separate loading indicators, one for the whole panel and one
        ''' for a folder node in the tree, and each gets its own ImageProperties object and URL.
        ''' </summary>
        Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)
            Me.__BuildControl__control133(__ctrl.LoadingPanel)
            Me.__BuildControl__control134(__ctrl.FolderContainerNodeLoadingPanel)
        End Sub
        ''' <summary>
        ''' Entry for the HTML editor. CType throws InvalidCastException when ctrl is not an
        ''' ASPxHtmlEditor. For Nothing, CType yields Nothing and the Width assignment then throws
        ''' NullReferenceException. Top-level properties are set first, then the Styles, Images and
        ''' ImagesFileManager chains.
        ''' </summary>
        Private Function __BuildControl__control127(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
            __ctrl = CType(ctrl, DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)
            ' Fixed width of 735 pixels, so the editor keeps that size whatever the width of its
            ' container.
            __ctrl.Width = New System.Web.UI.WebControls.Unit(735, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control128(__ctrl.Styles)
            Me.__BuildControl__control130(__ctrl.Images)
            Me.__BuildControl__control132(__ctrl.ImagesFileManager)
            ' Assigning to the function name sets the return value, so the caller gets back the
            ' same, now styled object, not a copy.
            __BuildControl__control127 = __ctrl
        End Function
        ''' <summary>
        ''' The hyperlink needs only the theme's CSS postfix and stylesheet path and has no nested
        ''' settings.
        ''' </summary>
        Private Function __BuildControl__control135(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink
            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxHyperLink)
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.CssPostfix = "SoftOrange"
            __BuildControl__control135 = __ctrl
        End Function
        Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Gallery images use the theme sprite sheet, and the loading image is set through its own
        ''' helper.
        ''' </summary>
        Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            Me.__BuildControl__control138(__ctrl.LoadingPanel)
        End Sub
        Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        End Sub
        Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryPagerSettings)
            ' "{0}" is a format string that receives the page number, so page 3 is shown as plain
            ' "3" with no surrounding text such as "Page 3 of 7".
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub
        ''' <summary>
        ''' Entry for the image gallery. It follows the same cast, set and return pattern as the
        ''' HTML editor, with Images, Styles and PagerSettings filled in that order.
        ''' </summary>
        Private Function __BuildControl__control136(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery
            __ctrl = CType(ctrl, DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            ' The position is given as the raw underlying value 1 of ImagePosition. The member it
            ' selects is whatever that enum defines for 1.
            __ctrl.LoadingPanelImagePosition = CType(1, DevExpress.Web.ASPxClasses.ImagePosition)
            ' Zero spacing puts the pager panel directly against the gallery content.
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control137(__ctrl.Images)
            Me.__BuildControl__control139(__ctrl.Styles)
            Me.__BuildControl__control140(__ctrl.PagerSettings)
            __BuildControl__control136 = __ctrl
        End Function
        Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
        End Sub
        Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
        End Sub
        ''' <summary>
        ''' The image slider gets only the sprite sheet and stylesheet settings. It sets no loading
        ''' image of its own.
        ''' </summary>
        Private Function __BuildControl__control141(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider
            __ctrl = CType(ctrl, DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            Me.__BuildControl__control142(__ctrl.Images)
            Me.__BuildControl__control143(__ctrl.Styles)
            __BuildControl__control141 = __ctrl
        End Function
        Private Function __BuildControl__control144(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel
            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxLabel)
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __BuildControl__control144 = __ctrl
        End Function
        ''' <summary>
        ''' Four pixels of left padding keep the error text away from the error image, together with
        ''' ImageSpacing in the caller.
        ''' </summary>
        Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        ''' <summary>
        ''' The error frame sets a 4 pixel gap between image and text, then the text paddings
        ''' through the next helper.
        ''' </summary>
        Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control148(__ctrl.ErrorTextPaddings)
        End Sub
        ''' <summary>
        ''' ValidationSettings is reached only to pass its ErrorFrameStyle on. It sets nothing else
        ''' itself.
        ''' </summary>
        Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control147(__ctrl.ErrorFrameStyle)
        End Sub
        ''' <summary>
        ''' The list box loading image comes from the Editors folder, not the Web folder used by the
        ''' other controls here.
        ''' </summary>
        Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Editors/Loading.gif"
        End Sub
        ''' <summary>
        ''' Entry for the list box. After the CSS settings it fills the validation chain and then
        ''' the loading image.
        ''' </summary>
        Private Function __BuildControl__control145(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox
            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxListBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.LoadingPanelImagePosition = CType(1, DevExpress.Web.ASPxClasses.ImagePosition)
            Me.__BuildControl__control146(__ctrl.ValidationSettings)
            Me.__BuildControl__control149(__ctrl.LoadingPanelImage)
            __BuildControl__control145 = __ctrl
        End Function
        Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        Private Function __BuildControl__control150(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
            __ctrl = CType(ctrl, DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.ImagePosition = CType(1, DevExpress.Web.ASPxClasses.ImagePosition)
            __ctrl.CssPostfix = "SoftOrange"
            Me.__BuildControl__control151(__ctrl.Image)
            __BuildControl__control150 = __ctrl
        End Function
        ''' <summary>
        ''' Same 4 pixel padding as the list box chain, but a separate copy, so a change here
        ''' affects only the memo.
        ''' </summary>
        Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control155(__ctrl.ErrorTextPaddings)
        End Sub
        Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control154(__ctrl.ErrorFrameStyle)
        End Sub
        ''' <summary>
        ''' Entry for the memo. It gets the sprite, CSS and validation settings, but unlike the list
        ''' box it sets no loading image.
        ''' </summary>
        Private Function __BuildControl__control152(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo
            __ctrl = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxMemo)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            Me.__BuildControl__control153(__ctrl.ValidationSettings)
            __BuildControl__control152 = __ctrl
        End Function
        ''' <summary>
        ''' Spacing for ordinary menu items is 10 pixels before pop-out images and 8 before
        ''' drop-down buttons. Toolbar items get a tighter 5 pixels for both.
        ''' </summary>
        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.PopOutImageSpacing = New System.Web.UI.WebControls.Unit(10, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ToolbarPopOutImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ToolbarDropDownButtonSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' First menu variant. It sets separators and the border between item and submenu by raw
        ''' enum values (both 1), and spacing through the item style.
        ''' </summary>
        Private Function __BuildControl__control156(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.BorderBetweenItemAndSubMenu = CType(1, DevExpress.Web.ASPxMenu.BorderBetweenItemAndSubMenuMode)
            __ctrl.AutoSeparators = CType(1, DevExpress.Web.ASPxMenu.AutoSeparatorMode)
            ' DefaultBoolean is three-valued, so True here sets the option outright instead of
            ' leaving it to the control's default.
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            Me.__BuildControl__control157(__ctrl.ItemStyle)
            Me.__BuildControl__control158(__ctrl.LoadingPanelImage)
            __BuildControl__control156 = __ctrl
        End Function
        ''' <summary>
        ''' All four offsets are -1, so each submenu of a root item moves by -1 on both axes,
        ''' whether it belongs to the first item or a later one.
        ''' </summary>
        Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = -1
            __ctrl.X = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        End Sub
        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Second menu variant. It stretches to the full container width. With ItemAutoWidth set to
        ''' False, the items are not spread evenly across that width. Separators fill the full item
        ''' height.
        ''' </summary>
        Private Function __BuildControl__control159(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            ' A percentage unit: separators take 100 percent of the item height, not a fixed pixel
            ' count.
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            ' AutoSeparators gets raw value 2 here and in the next menu, against 1 in the first
            ' menu, so the menu variants choose separator placement differently.
            __ctrl.AutoSeparators = CType(2, DevExpress.Web.ASPxMenu.AutoSeparatorMode)
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.ItemAutoWidth = False
            Me.__BuildControl__control160(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control161(__ctrl.ItemStyle)
            Me.__BuildControl__control162(__ctrl.LoadingPanelImage)
            __BuildControl__control159 = __ctrl
        End Function
        ''' <summary>
        ''' Zero border width removes the outer border of the menu in the third variant.
        ''' </summary>
        Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        ''' <summary>
        ''' Only the horizontal offsets are moved by -1 for the first, middle and last items. The
        ''' vertical offsets keep their defaults, unlike the second variant.
        ''' </summary>
        Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = -1
            __ctrl.LastItemX = -1
            __ctrl.FirstItemX = -1
        End Sub
        ''' <summary>
        ''' Wrap False keeps submenu item text on one line instead of breaking it.
        ''' </summary>
        Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False
        End Sub
        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Third menu variant. It carries two CSS classes separated by a space, uses 5 pixel item
        ''' spacing and zero-height separators, then fills the border, offset, submenu style and
        ''' loading image chains.
        ''' </summary>
        Private Function __BuildControl__control163(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.AutoSeparators = CType(2, DevExpress.Web.ASPxMenu.AutoSeparatorMode)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.CssClass = "menuButtons menuButtons_SoftOrange"
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control164(__ctrl.Border)
            Me.__BuildControl__control165(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control166(__ctrl.SubMenuItemStyle)
            Me.__BuildControl__control167(__ctrl.LoadingPanelImage)
            __BuildControl__control163 = __ctrl
        End Function
        Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Fourth menu variant. It differs from the others mainly by its single CSS class and sets
        ''' no spacing or offsets.
        ''' </summary>
        Private Function __BuildControl__control168(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "SoftOrange"
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.CssClass = "menuLinks_SoftOrange"
            Me.__BuildControl__control169(__ctrl.LoadingPanelImage)
            __BuildControl__control168 = __ctrl
        End Function
        Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' The nav bar follows the shared pattern: sprite sheet, stylesheet, postfix and a
        ''' Web-folder loading image.
        ''' </summary>
        Private Function __BuildControl__control170(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar
            __ctrl = CType(ctrl, DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.CssPostfix = "SoftOrange"
            Me.__BuildControl__control171(__ctrl.LoadingPanelImage)
            __BuildControl__control170 = __ctrl
        End Function
        ''' <summary>
        ''' The back-to-top image is drawn from the sprite sheet through a CSS class rather than
        ''' from an image URL.
        ''' </summary>
        Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_BackToTop_SoftOrange"
        End Sub
        ''' <summary>
        ''' This wrapper reaches the image's SpriteProperties so the CSS class can be set on them.
        ''' </summary>
        Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            Me.__BuildControl__control174(__ctrl.SpriteProperties)
        End Sub
        Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' As in the gallery, "{0}" shows the current page as its bare number.
        ''' </summary>
        Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub
        ''' <summary>
        ''' Entry for the news control. It sets the loading position by raw value 1, then the
        ''' back-to-top image, loading image and pager in that order.
        ''' </summary>
        Private Function __BuildControl__control172(ByVal ctrl As Global.System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
            __ctrl = CType(ctrl, DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __ctrl.LoadingPanelImagePosition = CType(1, DevExpress.Web.ASPxClasses.ImagePosition)
            __ctrl.SpriteCssFilePath = "~/App_Themes/SoftOrange/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/SoftOrange/{0}/styles.css"
            __ctrl.CssPostfix = "SoftOrange"
            Me.__BuildControl__control173(__ctrl.BackToTopImage)
            Me.__BuildControl__control175(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control176(__ctrl.PagerSettings)
            __BuildControl__control172 = __ctrl
        End Function
        Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/SoftOrange/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Padding sets all four sides at once to 4 pixels, not only the left side as in the
        ''' validation helpers.
        ''' </summary>
        Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        ''' <summary>
        ''' A 3 pixel solid light gray border, given as width, style and color. Without a Solid
        ''' style the color and width may not appear.
        ''' </summary>
        Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderColor = System.Drawing.Color.LightGray
        End Sub
        ''' <summary>
        ''' ContentStyle exposes its border through a Border wrapper, so the border settings are
        ''' applied through that object.
        ''' </summary>
        Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
            Me.__BuildControl__control181(__ctrl.Border)
        End Sub
    End Class
End Namespace
