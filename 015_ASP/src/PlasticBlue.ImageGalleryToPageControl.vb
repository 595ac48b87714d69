' Applies PlasticBlue appearance settings to DevExpress web controls as part of an ASP.NET page
' theme. Each Function takes a general Control, casts it to one specific DevExpress type, and
' assigns stylesheet paths, the CSS postfix and layout values. It then passes nested property
' objects such as styles, images, offsets and paddings to small Sub helpers, and returns the same
' instance it received. Control only flows downward: a Function calls its helpers, which may call
' further helpers. The shown members keep no state of their own, so a call changes only the
' control passed in. Helpers with identical bodies are kept separate per caller, so editing one
' changes just that caller's control.
Namespace ASP
    Partial Public Class PlasticBlue
        Inherits System.Web.UI.PageTheme

        ''' <summary>
        ''' Sets the image shown while the gallery is loading. The leading ~ resolves against the
        ''' application root, so the path works from pages in any folder. The DebuggerNonUserCode
        ''' attribute on this and every other member makes the debugger step over them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/dvLoading.gif"
        End Sub

        ''' <summary>
        ''' Configures the gallery's Images object. The sprite stylesheet path keeps a {0}
        ''' placeholder that the control fills with a folder name; if it were filled with Web, the
        ''' result would be ~/App_Themes/PlasticBlue/Web/sprite.css. The loading-panel image is
        ''' handed to the helper above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            Me.__BuildControl__control134(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' Leaves a 6 pixel gap next to the image inside the gallery's loading panel. Unit(6,
        ''' Pixel) renders as 6px.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Sets white text for the gallery's pager area.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub

        ''' <summary>
        ''' Sets black text for the page-size combo box. This is assigned explicitly, so the combo
        ''' box text differs from the white pager foreground set just above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerComboBoxStyle)
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub

        ''' <summary>
        ''' Only descends one level, into the combo box style of the page-size item; the item style
        ''' itself is left at its defaults.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
            Me.__BuildControl__control139(__ctrl.ComboBoxStyle)
        End Sub

        ''' <summary>
        ''' Sets the gallery's stylesheet and postfix and then its three sub-styles. The postfix
        ''' matches the _PlasticBlue suffix on class names used elsewhere in this theme, such as
        ''' dxWeb_nbItemBullet_PlasticBlue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxImageGallery.ImageGalleryStyles)
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            Me.__BuildControl__control136(__ctrl.LoadingPanel)
            Me.__BuildControl__control137(__ctrl.Pager)
            Me.__BuildControl__control138(__ctrl.PagerPageSizeItem)
        End Sub

        ''' <summary>
        ''' Entry point for ASPxImageGallery. It puts 3 pixels between the pager panel and the items
        ''' and 3 pixels between items, then fills Images and Styles. Those two touch separate
        ''' objects, so their order does not matter. It returns the same instance it received.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control132(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            ' CType throws InvalidCastException if the control is not an ASPxImageGallery or a
            ' subclass of it. A Nothing argument passes the cast and fails on the next property
            ' assignment.
            Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl, DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control133(__ctrl.Images)
            Me.__BuildControl__control135(__ctrl.Styles)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets only the sprite path for the slider's images; no loading image is assigned here,
        ''' unlike the gallery.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
        End Sub

        ''' <summary>
        ''' Uses the same stylesheet path and postfix pair as every other control in this theme, so
        ''' all of them read one styles.css per folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
        End Sub

        ''' <summary>
        ''' Entry point for ASPxImageSlider. It sets no spacing or size, so layout stays at the
        ''' control's defaults, and only the two stylesheet paths are themed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control140(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl, DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            Me.__BuildControl__control141(__ctrl.Images)
            Me.__BuildControl__control142(__ctrl.Styles)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Entry point for ASPxLabel. The label has no nested objects to theme, so the method calls
        ''' no helpers and sets just the stylesheet and postfix.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control143(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxLabel)
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            Return __ctrl
        End Function

        ''' <summary>
        ''' Indents the validation error text by 4 pixels on the left; the other three sides keep
        ''' their defaults.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Puts 4 pixels between the error image and the error text, then adds a 4 pixel left
        ''' padding to the text itself. The total visual gap is therefore about 8 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control147(__ctrl.ErrorTextPaddings)
        End Sub

        ''' <summary>
        ''' Pass-through that exists because the error frame style sits one level below
        ''' ValidationSettings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control145(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control146(__ctrl.ErrorFrameStyle)
        End Sub

        ''' <summary>
        ''' Uses the loading image from the Editors folder rather than the Web folder used by the
        ''' gallery, menus and panels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Editors/Loading.gif"
        End Sub

        ''' <summary>
        ''' Entry point for ASPxListBox. Validation appearance is reached through a three-level
        ''' chain: control145 calls control146, which calls control147. The loading image is set
        ''' last, through a separate helper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control144(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxListBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            Me.__BuildControl__control145(__ctrl.ValidationSettings)
            Me.__BuildControl__control148(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Points the loading panel at the same dvLoading.gif as the image gallery. It has its own
        ''' copy, so changing the gallery image does not change this one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/dvLoading.gif"
        End Sub

        ''' <summary>
        ''' Entry point for the standalone ASPxLoadingPanel. Here the image sits on the control's
        ''' Image property, not on a LoadingPanelImage sub-object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control149(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl, DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            Me.__BuildControl__control150(__ctrl.Image)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Same 4 pixel left indent as control147, kept separate so the memo's error text can be
        ''' tuned on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Mirrors control146 for the memo: 4 pixel image spacing plus a 4 pixel text indent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxEditors.ErrorFrameStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(4, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control154(__ctrl.ErrorTextPaddings)
        End Sub

        ''' <summary>
        ''' Pass-through from the memo's ValidationSettings to its error frame style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            Me.__BuildControl__control153(__ctrl.ErrorFrameStyle)
        End Sub

        ''' <summary>
        ''' Entry point for ASPxMemo. It reuses the list box's validation layout through its own
        ''' helper chain but, unlike the list box, assigns no loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control151(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxMemo)
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            Me.__BuildControl__control152(__ctrl.ValidationSettings)
            Return __ctrl
        End Function

        ''' <summary>
        ''' For the menu item style, a drop-down button gets 13 pixels of spacing, while the
        ''' toolbar-mode pop-out image and drop-down button each get 5 pixels.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(13, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ToolbarPopOutImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ToolbarDropDownButtonSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Shifts submenus of root items 1 pixel horizontally. X, FirstItemX and LastItemX get the
        ''' same value, so the first, middle and last root items all open their submenus at the same
        ''' offset. The Y values are left untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = 1
            __ctrl.LastItemX = 1
            __ctrl.FirstItemX = 1
        End Sub

        ''' <summary>
        ''' For deeper submenus, moves the popup 1 pixel up for every item position. X values are
        ''' left at their defaults, the reverse of the root offset above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.LastItemY = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        End Sub

        ''' <summary>
        ''' Loading image for this menu, taken from the Web folder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Entry point for the first ASPxMenu skin. RootItemSubMenuOffset and ItemSubMenuOffset are
        ''' distinct objects: control157 handles the first level of popups and control158 handles
        ''' every level below it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control155(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            ' RootOnly draws automatic separators between top-level items only; the All setting
            ' used by the other menu skins also separates submenu items.
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            Me.__BuildControl__control156(__ctrl.ItemStyle)
            Me.__BuildControl__control157(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control158(__ctrl.ItemSubMenuOffset)
            Me.__BuildControl__control159(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Shifts root submenus by -1 in both axes for the first item and the general case.
        ''' LastItemX and LastItemY are not set, so the last root item keeps the control's default
        ''' offset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = -1
            __ctrl.X = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        End Sub

        ''' <summary>
        ''' Only the 13 pixel drop-down button spacing is themed here; the toolbar spacings from
        ''' control156 are not repeated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(13, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Entry point for the second ASPxMenu skin, which spans the full width of its container
        ''' and separates every item. ShowPopOutImages uses the three-state DefaultBoolean, and True
        ''' forces the arrows on instead of leaving the control's default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control160(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            ' A percentage height makes each separator as tall as the item row; 100% renders as
            ' 100%.
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.ItemAutoWidth = False
            Me.__BuildControl__control161(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control162(__ctrl.ItemStyle)
            Me.__BuildControl__control163(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' A zero-width border removes the menu's outer frame. Only the width is set, so the style
        ''' and colour stay at their defaults.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Shifts root submenus 1 pixel left for the first, middle and last items alike, with no
        ''' vertical change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = -1
            __ctrl.LastItemX = -1
            __ctrl.FirstItemX = -1
        End Sub

        ''' <summary>
        ''' Keeps submenu item text on one line. Wrap is the three-state DefaultBoolean, and False
        ''' overrides the control's default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Entry point for the button-style ASPxMenu. It uses 5 pixels between items and automatic
        ''' separators everywhere, but with SeparatorHeight at 0 pixels, so the separators take no
        ''' height.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control164(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "PlasticBlue"
            ' Two space-separated class names, both written into the rendered class attribute. The
            ' second carries the same _PlasticBlue suffix as the CssPostfix.
            __ctrl.CssClass = "menuButtons menuButtons_PlasticBlue"
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            ' Border, root submenu offset, submenu item style and loading image are separate
            ' sub-objects, so these four calls can run in any order.
            Me.__BuildControl__control165(__ctrl.Border)
            Me.__BuildControl__control166(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control167(__ctrl.SubMenuItemStyle)
            Me.__BuildControl__control168(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Loading image for the links menu.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Entry point for the links-style ASPxMenu. Beyond the stylesheet paths, it themes only
        ''' the pop-out arrows, a single CSS class and the loading image; separators and spacing
        ''' keep their defaults.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control169(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssClass = "menuLinks_PlasticBlue"
            Me.__BuildControl__control170(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Uses the navigation bar's own loading image, nbLoading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/nbLoading.gif"
        End Sub

        ''' <summary>
        ''' Defines the item bullet by a CSS class rather than an image Url, so its look comes from
        ''' whichever loaded stylesheet defines that class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxClasses.ItemImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_nbItemBullet_PlasticBlue"
        End Sub

        ''' <summary>
        ''' Pass-through from the navigation bar's ItemImage to its sprite properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxClasses.ItemImageProperties)
            Me.__BuildControl__control174(__ctrl.SpriteProperties)
        End Sub

        ''' <summary>
        ''' Entry point for ASPxNavBar. It sets the stylesheet paths, then the loading image, then
        ''' the bullet sprite class for items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control171(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl, DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            Me.__BuildControl__control172(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control173(__ctrl.ItemImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Loading image for the news control, ncLoading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/ncLoading.gif"
        End Sub

        ''' <summary>
        ''' Zero spacing places the item date directly against the neighbouring content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Puts 7 pixels of spacing on item headers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(7, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Shows the date in the item header and keeps the trailing tail together with the last
        ''' word of the text, so a line break cannot separate them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
            __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Header
            __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
        End Sub

        ''' <summary>
        ''' Puts 6 pixels next to the image in the news control's loading panel, the same value the
        ''' gallery uses.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(6, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Entry point for ASPxNewsControl. Each of its five helpers touches a different sub-object
        ''' (loading image, date style, header style, item settings and loading panel style), so
        ''' their order does not affect the result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control175(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl, DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            __ctrl.CssPostfix = "PlasticBlue"
            Me.__BuildControl__control176(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control177(__ctrl.ItemDateStyle)
            Me.__BuildControl__control178(__ctrl.ItemHeaderStyle)
            Me.__BuildControl__control179(__ctrl.ItemSettings)
            Me.__BuildControl__control180(__ctrl.LoadingPanelStyle)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Pads the page control 5 pixels left and right and 3 pixels at the top. The bottom is not
        ''' set and keeps its default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Loading image for the page control, tcLoading.gif.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/PlasticBlue/Web/tcLoading.gif"
        End Sub

        ''' <summary>
        ''' Entry point for ASPxPageControl. It sets the stylesheet paths, then the paddings above,
        ''' then the loading image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Function __BuildControl__control181(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxPageControl)
            __ctrl.CssFilePath = "~/App_Themes/PlasticBlue/{0}/styles.css"
            __ctrl.CssPostfix = "PlasticBlue"
            __ctrl.SpriteCssFilePath = "~/App_Themes/PlasticBlue/{0}/sprite.css"
            Me.__BuildControl__control182(__ctrl.Paddings)
            Me.__BuildControl__control183(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Sets the caption of the pager's All button.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
            __ctrl.Text = "All"
        End Sub

        ''' <summary>
        ''' Sets the Next button caption; the &gt; character is part of the literal text, not
        ''' markup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
            __ctrl.Text = "Next >"
        End Sub

    End Class

End Namespace
