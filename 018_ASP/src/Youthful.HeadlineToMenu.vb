' Applies one theme's look to several kinds of DevExpress web controls: the headline, HTML editor,
' hyperlink, image gallery, image slider, label, list box, loading panel, memo and menu. Each
' Function receives a plain Control, casts it to one concrete control type, sets CSS file paths, a
' CSS postfix, spacings and image URLs, and returns the same instance. Each Function hands the
' nested objects it reads off the control (styles, images, validation settings, submenu offsets)
' to small Subs, which set properties on whatever object they are given. No method keeps state, so
' the only coupling is which builder passes which property to which Sub.
Namespace ASP
Partial Public Class Youthful
    Inherits System.Web.UI.PageTheme


    ''' <summary>
    ''' Builds the headline skin by casting the argument, setting its paths and enum-valued
    ''' positions, and then passing five sub-objects to the numbered helpers in turn. The caller
    ''' gets back the very object it passed in, now typed as Control again.
    ''' </summary>
    Private Function __BuildControl__control120(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxHeadline.ASPxHeadline
        ' CType throws InvalidCastException if the control is not an ASPxHeadline. A Nothing
        ' argument passes the cast and then fails with NullReferenceException on the next
        ' assignment, so callers must supply a real control of this exact family.
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHeadline.ASPxHeadline)

        ' The "{0}" is kept literally in the path string and is never formatted here. Every
        ' builder in this class uses the same two patterns, styles.css and sprite.css, so a folder
        ' rename has to be repeated in each of them.
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        ' Raw integers are cast straight into the enum, so the chosen member depends only on the
        ' enum's numeric values. Keep the number and the cast together when changing these
        ' settings.
        __ctrl.DateHorizontalPosition = CType(2, DevExpress.Web.ASPxHeadline.DateHorizontalPosition)
        __ctrl.TailPosition = CType(2, DevExpress.Web.ASPxHeadline.TailPosition)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        ' The helpers only assign properties on the object the getter returns. Any setting a
        ' helper makes therefore ends up on this headline's own style objects.
        Me.__BuildControl__control121(__ctrl.DateStyle)
        Me.__BuildControl__control122(__ctrl.LeftPanelStyle)
        Me.__BuildControl__control123(__ctrl.RightPanelStyle)
        Me.__BuildControl__control124(__ctrl.HeaderStyle)
        Me.__BuildControl__control125(__ctrl.TailImage)
        Return __ctrl

    End Function

    ''' <summary>
    ''' Points the loading image at the HtmlEditor folder. The Web and Editors folders supply the
    ''' other Loading.gif files in this class, so each control family can be given its own image.
    ''' </summary>
    Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/HtmlEditor/Loading.gif"

    End Sub

    ''' <summary>
    ''' Sets the sprite sheet for the editor's images, then configures the loading-panel image
    ''' through __BuildControl__control129.
    ''' </summary>
    Private Sub __BuildControl__control128(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control129(__ctrl.LoadingPanel)

    End Sub

    Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"

    End Sub

    Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/tvNodeLoading.gif"

    End Sub

    ''' <summary>
    ''' The file-manager images take two loading pictures from the Web folder: a general one for the
    ''' panel, and tvNodeLoading.gif for folder-tree nodes that are still expanding.
    ''' </summary>
    Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorFileManagerImages)

        Me.__BuildControl__control131(__ctrl.LoadingPanel)
        Me.__BuildControl__control132(__ctrl.FolderContainerNodeLoadingPanel)

    End Sub

    Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditorLoadingPanelSettings)

        __ctrl.Text = ""

    End Sub

    Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorCommonViewAreaStyle)

        ' The three-argument FromArgb produces an opaque color (alpha 255) with red 211, green 228
        ' and blue 166. It applies only to the border of the editor's view area.
        __ctrl.Border.BorderColor = System.Drawing.Color.FromArgb((CType(211,Integer)),(CType(228,Integer)),(CType(166,Integer)))

    End Sub

    ''' <summary>
    ''' Sets the CSS pair on the editor's Styles collection instead of on the control, then adjusts
    ''' the view-area border through __BuildControl__control135.
    ''' </summary>
    Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxHtmlEditor.HtmlEditorStyles)

        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        Me.__BuildControl__control135(__ctrl.ViewArea)

    End Sub

    ''' <summary>
    ''' Gives the HTML editor a fixed width, then configures its images, its file-manager images,
    ''' its loading-panel text and its styles, in that order. Each call touches a different
    ''' property, so reordering them changes nothing.
    ''' </summary>
    Private Function __BuildControl__control127(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor
        __ctrl = CType(ctrl,DevExpress.Web.ASPxHtmlEditor.ASPxHtmlEditor)

        ' A pixel Unit of 735 gives the editor a fixed width that does not follow its container.
        ' This differs from the second menu builder, which uses a percentage.
        __ctrl.Width = New System.Web.UI.WebControls.Unit((CType(735,Double)), System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control128(__ctrl.Images)
        Me.__BuildControl__control130(__ctrl.ImagesFileManager)
        Me.__BuildControl__control133(__ctrl.SettingsLoadingPanel)
        Me.__BuildControl__control134(__ctrl.Styles)
        Return __ctrl

    End Function

    ''' <summary>
    ''' The hyperlink needs only the CSS file and postfix. It has no images or nested styles to
    ''' configure.
    ''' </summary>
    Private Function __BuildControl__control136(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxHyperLink
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxHyperLink)

        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        Return __ctrl

    End Function

    Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"

    End Sub

    ''' <summary>
    ''' The gallery's Images object carries the sprite path and, through __BuildControl__control139,
    ''' the Web-folder loading image.
    ''' </summary>
    Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        Me.__BuildControl__control139(__ctrl.LoadingPanel)

    End Sub

    ''' <summary>
    ''' Three pixels separate the loading image from its text in the gallery. The error frames of
    ''' the list box and memo use four pixels instead.
    ''' </summary>
    Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit((CType(3,Double)), System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)

        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        Me.__BuildControl__control141(__ctrl.LoadingPanel)

    End Sub

    ''' <summary>
    ''' Packs gallery items one pixel apart and puts no gap before the pager panel. The loading
    ''' image is placed at the bottom, and then the images and styles helpers run.
    ''' </summary>
    Private Function __BuildControl__control137(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageGallery.ASPxImageGallery)

        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit((CType(1,Double)), System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit((CType(0,Double)), System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        Me.__BuildControl__control138(__ctrl.Images)
        Me.__BuildControl__control140(__ctrl.Styles)
        Return __ctrl

    End Function

    Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"

    End Sub

    Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)

        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"

    End Sub

    ''' <summary>
    ''' The image slider only receives sprite and CSS paths through its Images and Styles objects.
    ''' No sizes or spacings are set for it.
    ''' </summary>
    Private Function __BuildControl__control142(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider
        __ctrl = CType(ctrl,DevExpress.Web.ASPxImageSlider.ASPxImageSlider)

        Me.__BuildControl__control143(__ctrl.Images)
        Me.__BuildControl__control144(__ctrl.Styles)
        Return __ctrl

    End Function

    Private Function __BuildControl__control145(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxLabel)

        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        Return __ctrl

    End Function

    Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit((CType(4,Double)), System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    ''' <summary>
    ''' Sets four pixels between the error image and its text, and four pixels of left padding on
    ''' the error text through __BuildControl__control149.
    ''' </summary>
    Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit((CType(4,Double)), System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control149(__ctrl.ErrorTextPaddings)

    End Sub

    ''' <summary>
    ''' Reaches the error frame through ValidationSettings, so the spacing applies only where the
    ''' list box shows validation errors.
    ''' </summary>
    Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

        Me.__BuildControl__control148(__ctrl.ErrorFrameStyle)

    End Sub

    Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Editors/Loading.gif"

    End Sub

    ''' <summary>
    ''' Sets the list box's CSS and sprite paths and puts its loading image at the bottom. It then
    ''' styles the validation error frame and sets the Editors-folder loading picture.
    ''' </summary>
    Private Function __BuildControl__control146(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxListBox)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.LoadingPanelImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        Me.__BuildControl__control147(__ctrl.ValidationSettings)
        Me.__BuildControl__control150(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function

    Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"

    End Sub

    ''' <summary>
    ''' The standalone loading panel uses the Web-folder Loading.gif and places it at the bottom,
    ''' like the gallery and list-box loading panels.
    ''' </summary>
    Private Function __BuildControl__control151(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
        __ctrl = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)

        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.ImagePosition = DevExpress.Web.ASPxClasses.ImagePosition.Bottom
        Me.__BuildControl__control152(__ctrl.Image)
        Return __ctrl

    End Function

    Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)

        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit((CType(4,Double)), System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    ''' <summary>
    ''' Repeats the list box's error-frame values of 4px for both image spacing and padding, but as
    ''' separate methods. Changing __BuildControl__control148 or __BuildControl__control149 does not
    ''' affect the memo, and the reverse is also true.
    ''' </summary>
    Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)

        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit((CType(4,Double)), System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control156(__ctrl.ErrorTextPaddings)

    End Sub

    Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)

        Me.__BuildControl__control155(__ctrl.ErrorFrameStyle)

    End Sub

    ''' <summary>
    ''' The memo gets the same sprite and CSS pair as the other editors, plus its own copy of the
    ''' validation error-frame chain.
    ''' </summary>
    Private Function __BuildControl__control153(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo
        __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        Me.__BuildControl__control154(__ctrl.ValidationSettings)
        Return __ctrl

    End Function

    ''' <summary>
    ''' A ten-pixel gap separates the item text from its drop-down button.
    ''' __BuildControl__control164 sets the same value for the second menu skin.
    ''' </summary>
    Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)

        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit((CType(10,Double)), System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)

        ' Root submenus are moved by -1 on X for the first item, the last item and all other
        ' items. Y keeps whatever value it already had.
        __ctrl.FirstItemX = -1
        __ctrl.LastItemX = -1
        __ctrl.X = -1

    End Sub

    Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)

        ' Nested submenus get X of 1 and Y of -1 in all three cases (first item, last item, other
        ' items), so their shift differs from the root-level offset set in
        ' __BuildControl__control159.
        __ctrl.FirstItemX = 1
        __ctrl.FirstItemY = -1
        __ctrl.LastItemX = 1
        __ctrl.LastItemY = -1
        __ctrl.X = 1
        __ctrl.Y = -1

    End Sub

    Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"

    End Sub

    ''' <summary>
    ''' Defines the first menu skin. It uses auto-separator mode 1, hides submenu shadows, and
    ''' applies distinct offsets for root and nested submenus. Unlike the other menu builders it
    ''' sets no CssClass, so only the postfix-based classes apply.
    ''' </summary>
    Private Function __BuildControl__control157(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)

        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssPostfix = "Youthful"
        __ctrl.AutoSeparators = CType(1, DevExpress.Web.ASPxMenu.AutoSeparatorMode)
        __ctrl.ShowSubMenuShadow = False
        Me.__BuildControl__control158(__ctrl.ItemStyle)
        Me.__BuildControl__control159(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control160(__ctrl.ItemSubMenuOffset)
        Me.__BuildControl__control161(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function

    ''' <summary>
    ''' Unlike __BuildControl__control159, this offset sets Y as well as X, but only for the first
    ''' item and the general case. LastItemX and LastItemY keep their existing values.
    ''' </summary>
    Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)

        __ctrl.FirstItemX = -1
        __ctrl.X = -1
        __ctrl.FirstItemY = -1
        __ctrl.Y = -1

    End Sub

    Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)

        __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit((CType(10,Double)), System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"

    End Sub

    ''' <summary>
    ''' Defines a menu skin that fills its container. Width and separator height are both 100
    ''' percent, and ItemAutoWidth is False, so items do not size themselves to share the width.
    ''' Pop-out images are forced on.
    ''' </summary>
    Private Function __BuildControl__control162(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)

        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "Youthful"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        ' A percentage Unit of 100 makes each separator as tall as the menu row, whereas the
        ' button-style menu below sets its separators to 0 pixels.
        __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit((CType(100,Double)), System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.AutoSeparators = CType(2, DevExpress.Web.ASPxMenu.AutoSeparatorMode)
        __ctrl.Width = New System.Web.UI.WebControls.Unit((CType(100,Double)), System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.ItemAutoWidth = False
        Me.__BuildControl__control163(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control164(__ctrl.ItemStyle)
        Me.__BuildControl__control165(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function

    Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)

        ' A zero-pixel border width removes the menu's outer border for this skin.
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit((CType(0,Double)), System.Web.UI.WebControls.UnitType.Pixel)

    End Sub

    ''' <summary>
    ''' Moves root submenus by -1 on X for every item position and leaves Y untouched, the same
    ''' values as __BuildControl__control159 but in a separate method.
    ''' </summary>
    Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)

        __ctrl.X = -1
        __ctrl.LastItemX = -1
        __ctrl.FirstItemX = -1

    End Sub

    Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)

        ' DefaultBoolean.False turns text wrapping off for submenu items, so long captions stay on
        ' one line.
        __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False

    End Sub

    Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"

    End Sub

    ''' <summary>
    ''' Defines a button-style menu. It uses five-pixel item spacing, zero-height separators and no
    ''' border, and stops submenu text from wrapping. CssClass holds two space-separated class
    ''' names, so the markup carries both a plain class and a theme-suffixed one.
    ''' </summary>
    Private Function __BuildControl__control166(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)

        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.AutoSeparators = CType(2, DevExpress.Web.ASPxMenu.AutoSeparatorMode)
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit((CType(5,Double)), System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "Youthful"
        __ctrl.CssClass = "menuButtons menuButtons_Youthful"
        __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit((CType(0,Double)), System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control167(__ctrl.Border)
        Me.__BuildControl__control168(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control169(__ctrl.SubMenuItemStyle)
        Me.__BuildControl__control170(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function

    Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/Loading.gif"

    End Sub

    ''' <summary>
    ''' Defines a link-style menu that adds only the menuLinks_Youthful class and a loading image on
    ''' top of the shared paths. It sets no spacing or offsets.
    ''' </summary>
    Private Function __BuildControl__control171(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control

        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)

        __ctrl.CssFilePath = "~/App_Themes/Youthful/{0}/styles.css"
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "Youthful"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Youthful/{0}/sprite.css"
        __ctrl.CssClass = "menuLinks_Youthful"
        Me.__BuildControl__control172(__ctrl.LoadingPanelImage)
        Return __ctrl

    End Function

    ''' <summary>
    ''' Sets a repeated background picture for a nav-bar group header. The repeat mode comes from
    ''' casting the integer 3 into the enum, as in the two other background helpers below.
    ''' </summary>
    Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)

        __ctrl.ImageUrl = "~/App_Themes/Youthful/Web/nbGroupHeaderCBack.gif"
        __ctrl.Repeat = CType(3, DevExpress.Web.ASPxClasses.BackgroundImageRepeat)

    End Sub

    Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxNavBar.GroupHeaderStyle)

        Me.__BuildControl__control175(__ctrl.BackgroundImage)

    End Sub

    Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)

        __ctrl.Url = "~/App_Themes/Youthful/Web/nbLoading.gif"

    End Sub

    ''' <summary>
    ''' Points the item image at a sprite through a CSS class, so the bullet comes from the sprite
    ''' sheet and not from a separate image URL.
    ''' </summary>
    Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxClasses.ItemImageSpriteProperties)

        __ctrl.CssClass = "dxWeb_nbItemBullet_Youthful"

    End Sub

    ''' <summary>
    ''' Only the sprite properties of the item image are set, through __BuildControl__control178.
    ''' </summary>
    Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxClasses.ItemImageProperties)

        Me.__BuildControl__control178(__ctrl.SpriteProperties)

    End Sub

    Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)

        __ctrl.ImageUrl = "~/App_Themes/Youthful/Web/nbGroupHeaderHBack.gif"
        __ctrl.Repeat = CType(3, DevExpress.Web.ASPxClasses.BackgroundImageRepeat)

    End Sub

    ''' <summary>
    ''' Sets the hover background image through __BuildControl__control181, separately from the
    ''' normal background, so hovering swaps the picture.
    ''' </summary>
    Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxClasses.AppearanceSelectedStyle)

        Me.__BuildControl__control181(__ctrl.BackgroundImage)

    End Sub

    Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackgroundImage)

        __ctrl.ImageUrl = "~/App_Themes/Youthful/Web/nbGroupHeaderBack.gif"
        __ctrl.Repeat = CType(3, DevExpress.Web.ASPxClasses.BackgroundImageRepeat)

    End Sub

    ''' <summary>
    ''' Sets the hover background before the normal one, but because they are different properties
    ''' the order has no effect. The hover picture is nbGroupHeaderHBack.gif and the normal one is
    ''' nbGroupHeaderBack.gif.
    ''' </summary>
    Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxNavBar.GroupHeaderStyle)

        Me.__BuildControl__control180(__ctrl.HoverStyle)
        Me.__BuildControl__control182(__ctrl.BackgroundImage)

    End Sub


End Class
End Namespace
