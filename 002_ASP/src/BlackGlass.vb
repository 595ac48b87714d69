' Applies the BlackGlass skin to DevExpress web controls from a partial PageTheme class. Each
' Function takes a control, casts it to one specific control type, sets its stylesheet path,
' sprite path and CSS postfix, and returns that same instance. Nested settings objects such as
' images, styles, validation settings, borders and submenu offsets are passed to small Subs that
' set one or two properties each. The only state the methods share is repeated string literals and
' pixel values, so changing a path or colour means editing every copy. Call order matters only
' where two helpers write to the same object.
Imports System.Web
Imports System.Web.UI
Imports DevExpress.Web.Internal
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxClasses.Internal
Imports DevExpress.Web
Imports DevExpress.Web.ASPxTreeList

Namespace ASP
    Partial Public Class BlackGlass
        Inherits System.Web.UI.PageTheme
        ''' <summary>
        ''' Styles an image gallery. The control is cast to ASPxImageGallery, its pager-panel
        ''' spacing is set, and its Images and Styles objects are passed to their helpers. CType
        ''' raises InvalidCastException if the caller passes any other control type, so each of
        ''' these functions must be paired with the matching control.
        ''' </summary>
        Private Function __BuildControl__control126(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageGallery.ASPxImageGallery = CType(ctrl, DevExpress.Web.ASPxImageGallery.ASPxImageGallery)
            ' A width of Unit(0, Pixel) leaves no gap at the pager panel. The news control below
            ' uses 15 px for the same setting.
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control127(__ctrl.Images)
            Me.__BuildControl__control129(__ctrl.Styles)
            ' parent is only the cast control again. The caller gets back the instance it passed
            ' in, now styled, and not a new control.
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' The "{0}" slot in this template is filled in by the control library. That lets every
        ''' control in this class share the same sprite.css and styles.css path strings.
        ''' </summary>
        Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
        End Sub
        ''' <summary>
        ''' CssPostfix and CssFilePath are set as a pair on every styled control here. The postfix
        ''' selects the skin's class names and the stylesheet supplies the rules for them.
        ''' </summary>
        Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxImageSlider.ImageSliderStyles)
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
        End Sub
        ''' <summary>
        ''' Image slider variant of the gallery pattern: only the Images and Styles helpers run, and
        ''' the slider's own properties are not changed.
        ''' </summary>
        Private Function __BuildControl__control130(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxImageSlider.ASPxImageSlider = CType(ctrl, DevExpress.Web.ASPxImageSlider.ASPxImageSlider)
            Me.__BuildControl__control131(__ctrl.Images)
            Me.__BuildControl__control132(__ctrl.Styles)
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' Labels get only the postfix and stylesheet. No sprite file and no nested settings are
        ''' configured for them.
        ''' </summary>
        Private Function __BuildControl__control133(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxLabel = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxLabel)
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' The list box and the memo each set this same validation error text through their own
        ''' helper. To reword it, change both.
        ''' </summary>
        Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            __ctrl.ErrorText = "Error has occurred"
        End Sub
        ''' <summary>
        ''' The list box takes its loading image from the Editors folder. The loading panel, menus,
        ''' navbar, news control and page control use the copy in the Web folder.
        ''' </summary>
        Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Editors/Loading.gif"
        End Sub
        ''' <summary>
        ''' List box setup: paths and postfix first, then validation text, then loading image. These
        ''' steps are independent of each other, so their order is free.
        ''' </summary>
        Private Function __BuildControl__control134(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxListBox = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxListBox)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            Me.__BuildControl__control135(__ctrl.ValidationSettings)
            Me.__BuildControl__control136(__ctrl.LoadingPanelImage)
            parent = __ctrl
            Return parent
        End Function
        Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Loading panel: the panel's Image, not a LoadingPanelImage property, receives the
        ''' Web-folder Loading.gif.
        ''' </summary>
        Private Function __BuildControl__control137(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel = CType(ctrl, DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            Me.__BuildControl__control138(__ctrl.Image)
            parent = __ctrl
            Return parent
        End Function
        Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxEditors.ValidationSettings)
            __ctrl.ErrorText = "Error has occurred"
        End Sub
        Private Function __BuildControl__control139(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo = CType(ctrl, DevExpress.Web.ASPxEditors.ASPxMemo)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            Me.__BuildControl__control140(__ctrl.ValidationSettings)
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' Spacings for the first menu variant: 11 px for drop-down buttons and 8 px for toolbar
        ''' pop-out images and toolbar drop-down buttons. The full-width menu's helper sets only the
        ''' 11 px value.
        ''' </summary>
        Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            With __ctrl
                .DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
                .ToolbarPopOutImageSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
                .ToolbarDropDownButtonSpacing = New System.Web.UI.WebControls.Unit(8, System.Web.UI.WebControls.UnitType.Pixel)
            End With
        End Sub
        ''' <summary>
        ''' The general, first-item and last-item horizontal offsets are all -1. A submenu therefore
        ''' opens at the same horizontal shift whichever root item it comes from.
        ''' </summary>
        Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = -1
            __ctrl.LastItemX = -1
            __ctrl.FirstItemX = -1
        End Sub
        Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' First menu variant. AutoSeparators.All requests separators at every menu level, while
        ''' the three later menus use RootOnly. DefaultBoolean.True forces pop-out images on instead
        ''' of leaving the library default.
        ''' </summary>
        Private Function __BuildControl__control141(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            Me.__BuildControl__control142(__ctrl.ItemStyle)
            Me.__BuildControl__control143(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control144(__ctrl.LoadingPanelImage)
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' This offset set is the only one here that also moves Y. The general and first-item cases
        ''' both get -1 on each axis, while LastItemX is left unset.
        ''' </summary>
        Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = -1
            __ctrl.X = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        End Sub
        Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.DropDownButtonSpacing = New System.Web.UI.WebControls.Unit(11, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Full-width menu: Width is 100% of its container and separators span 100% of the item
        ''' height. ItemAutoWidth False stops the library from sizing items automatically across
        ''' that width.
        ''' </summary>
        Private Function __BuildControl__control145(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
            __ctrl.ItemAutoWidth = False
            Me.__BuildControl__control146(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control147(__ctrl.ItemStyle)
            Me.__BuildControl__control148(__ctrl.LoadingPanelImage)
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' A zero-pixel border removes the frame around the button menu, leaving its look to the
        ''' CSS classes assigned in the calling function.
        ''' </summary>
        Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        ''' <summary>
        ''' Same -1 horizontal offsets as the first menu, repeated here so the button menu positions
        ''' its submenus the same way.
        ''' </summary>
        Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = -1
            __ctrl.LastItemX = -1
            __ctrl.FirstItemX = -1
        End Sub
        Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False
        End Sub
        Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Button menu. CssClass holds two space-separated classes, a generic one and a
        ''' skin-specific one. Separators are RootOnly but 0 px high, and root items are 5 px apart.
        ''' </summary>
        Private Function __BuildControl__control149(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.CssClass = "menuButtons menuButtons_BlackGlass"
            __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
            Me.__BuildControl__control150(__ctrl.Border)
            Me.__BuildControl__control151(__ctrl.RootItemSubMenuOffset)
            Me.__BuildControl__control152(__ctrl.SubMenuItemStyle)
            Me.__BuildControl__control153(__ctrl.LoadingPanelImage)
            parent = __ctrl
            Return parent
        End Function
        Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Link menu: besides the shared paths and postfix it sets only its own CSS class and
        ''' loading image, with no offsets or separator settings.
        ''' </summary>
        Private Function __BuildControl__control154(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssClass = "menuLinks_BlackGlass"
            Me.__BuildControl__control155(__ctrl.LoadingPanelImage)
            parent = __ctrl
            Return parent
        End Function
        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Navbar: shared paths, postfix and Web-folder loading image, with nothing
        ''' control-specific.
        ''' </summary>
        Private Function __BuildControl__control156(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl, DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            Me.__BuildControl__control157(__ctrl.LoadingPanelImage)
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' Zero spacing for each news item's date style.
        ''' </summary>
        Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        ''' <summary>
        ''' Turns bold off on the current page number in the news pager, so it matches the other
        ''' page numbers' weight unless CSS says otherwise.
        ''' </summary>
        Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.Font.Bold = False
        End Sub
        ''' <summary>
        ''' Removes the news control's outer border by style alone. The width and colour are left
        ''' untouched.
        ''' </summary>
        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        End Sub
        ''' <summary>
        ''' Sets the left padding to 0 px in the pager panel's Paddings, reached through the helper
        ''' just below.
        ''' </summary>
        Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxDataView.DataViewContentStyle)
            Me.__BuildControl__control163(__ctrl.Paddings)
        End Sub
        ''' <summary>
        ''' Separate helper for the summary style's Paddings. The panel and summary paddings are
        ''' different objects, so each needs its own assignment.
        ''' </summary>
        Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub
        Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            Me.__BuildControl__control165(__ctrl.Paddings)
        End Sub
        ''' <summary>
        ''' Text shown as the tail link after each news item.
        ''' </summary>
        Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
            __ctrl.TailText = "More"
        End Sub
        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
            __ctrl.Text = ""
        End Sub
        Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
            __ctrl.Text = ""
        End Sub
        ''' <summary>
        ''' Summary is the one pager part with two texts. Both its general text and its all-pages
        ''' text are assigned.
        ''' </summary>
        Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
            __ctrl.AllPagesText = ""
            __ctrl.Text = ""
        End Sub
        Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
            __ctrl.Text = ""
        End Sub
        Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
            __ctrl.Text = ""
        End Sub
        Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
            __ctrl.Text = ""
        End Sub
        ''' <summary>
        ''' With CurrentPageNumberFormat "{0}" the current page shows as the bare number, so page 3
        ''' renders as "3". Each of the six helpers then sets the text of one pager part.
        ''' </summary>
        Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            Me.__BuildControl__control169(__ctrl.AllButton)
            Me.__BuildControl__control170(__ctrl.FirstPageButton)
            Me.__BuildControl__control171(__ctrl.Summary)
            Me.__BuildControl__control172(__ctrl.LastPageButton)
            Me.__BuildControl__control173(__ctrl.NextPageButton)
            Me.__BuildControl__control174(__ctrl.PrevPageButton)
        End Sub
        ''' <summary>
        ''' News control: items sit 30 px apart and the pager panel 15 px away. Eight helpers then
        ''' style dates, the current page number, the border, the pager panel and summary, the item
        ''' tail text, the loading image and the pager parts.
        ''' </summary>
        Private Function __BuildControl__control158(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl, DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(15, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(30, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.CssPostfix = "BlackGlass"
            Me.__BuildControl__control159(__ctrl.ItemDateStyle)
            Me.__BuildControl__control160(__ctrl.PagerCurrentPageNumberStyle)
            Me.__BuildControl__control161(__ctrl.Border)
            Me.__BuildControl__control162(__ctrl.PagerPanelStyle)
            Me.__BuildControl__control164(__ctrl.PagerSummaryStyle)
            Me.__BuildControl__control166(__ctrl.ItemSettings)
            Me.__BuildControl__control167(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control168(__ctrl.PagerSettings)
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' Alternate text for the page control's loading image. The Url is assigned by a separate
        ''' helper.
        ''' </summary>
        Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.AlternateText = "Loading ..."
        End Sub
        ''' <summary>
        ''' 1 px solid border. The three-argument FromArgb overload sets alpha to 255, so RGB (78,
        ''' 79, 81) is an opaque dark grey.
        ''' </summary>
        Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(78, 79, 81)
        End Sub
        ''' <summary>
        ''' The page control's content border is reached through ContentStyle.Border, one level
        ''' deeper than the menu and news control borders.
        ''' </summary>
        Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
            Me.__BuildControl__control178(__ctrl.Border)
        End Sub
        Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/Web/Loading.gif"
        End Sub
        ''' <summary>
        ''' Page control: the same LoadingPanelImage goes to two helpers, one setting AlternateText
        ''' and the other Url. Neither overwrites the other, so the image ends up with both,
        ''' whichever runs first.
        ''' </summary>
        Private Function __BuildControl__control175(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxPageControl)
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            Me.__BuildControl__control176(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control179(__ctrl.LoadingPanelImage)
            Me.__BuildControl__control177(__ctrl.ContentStyle)
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' Pager: uses the same "{0}" page number format as the news pager, so a current page of 7
        ''' shows as "7", along with the shared paths and postfix.
        ''' </summary>
        Private Function __BuildControl__control180(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim parent As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl, DevExpress.Web.ASPxPager.ASPxPager)
            __ctrl.CurrentPageNumberFormat = "{0}"
            __ctrl.CssFilePath = "~/App_Themes/BlackGlass/{0}/styles.css"
            __ctrl.CssPostfix = "BlackGlass"
            __ctrl.SpriteCssFilePath = "~/App_Themes/BlackGlass/{0}/sprite.css"
            parent = __ctrl
            Return parent
        End Function
        ''' <summary>
        ''' Background image for the pivot grid customization form, kept in the PivotGrid folder.
        ''' </summary>
        Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/PivotGrid/pgCustomizationFormBackground.gif"
        End Sub
        ''' <summary>
        ''' The pivot grid has its own Loading.gif in the PivotGrid folder, separate from the Web
        ''' and Editors copies.
        ''' </summary>
        Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/BlackGlass/PivotGrid/Loading.gif"
        End Sub
    End Class
End Namespace
