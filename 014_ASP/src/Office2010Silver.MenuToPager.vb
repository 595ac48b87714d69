' Applies a fixed Office2010Silver look to several menus, a nav bar, a news control, a page
' control and a pager, and to pivot grid and editor settings objects. Each Function receives a
' control, casts it with CType to its concrete type, sets stylesheet paths, the CSS suffix and
' sizes, and returns the same instance. For nested objects such as styles, images, paddings,
' borders and pager buttons, each Function passes the object to a small Sub that assigns one or a
' few values on it. The Subs keep no state, so order matters only inside a method, where a later
' assignment to the same property wins. Every path is application-relative ("~/") and points into
' the theme's own folder, with "{0}" left in the stylesheet paths as a format placeholder.
Imports System.Web.UI

Namespace ASP
    Partial Public Class Office2010Silver
        Inherits System.Web.UI.PageTheme

        #Region "DevExpress.Web.ASPxMenu.ASPxMenu"
        ''' <summary>
        ''' Styles a full-width menu: width and separator height are both 100 percent, separators
        ''' appear only between root items, and ItemAutoWidth is off. CType throws
        ''' InvalidCastException if ctrl is not a menu of this type, so only a matching control may
        ''' be passed. After the scalar properties are set, the sub-menu style, root offset and
        ''' loading panel objects are handed to helper methods.
        ''' </summary>
        Private Function __BuildControl__control123(ByVal ctrl as System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __t As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __t.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __t.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __t.CssPostfix = "Office2010Silver"
            __t.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            ' The separator takes 100 percent of the menu height here, whereas the button-style
            ' menu below uses 0 pixels, so the two menu looks differ in separator size as well as
            ' class.
            __t.SeparatorHeight = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            __t.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __t.Width = New System.Web.UI.WebControls.Unit(100.0, System.Web.UI.WebControls.UnitType.Percentage)
            __t.ItemAutoWidth = False
            __BuildControl__control124(__t.SubMenuStyle)
            __BuildControl__control125(__t.RootItemSubMenuOffset)
            __BuildControl__control126(__t.LoadingPanelStyle)
            __BuildControl__control127(__t.LoadingPanelImage)
            Return __t
        End Function

        ''' <summary>
        ''' A border width of zero pixels lets the button-style menu draw without an outer border
        ''' frame.
        ''' </summary>
        Private Sub __BuildControl__control129(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The same -1 value goes to X, LastItemX and FirstItemX, so the first, last and middle
        ''' root items all open their sub-menus at one shared horizontal offset. Changing only one
        ''' of them would make that item's sub-menu shift differently from the rest.
        ''' </summary>
        Private Sub __BuildControl__control130(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = -1
            __ctrl.LastItemX = -1
            __ctrl.FirstItemX = -1
        End Sub

        ''' <summary>
        ''' Wrap False keeps each sub-menu item's text on a single line.
        ''' </summary>
        Private Sub __BuildControl__control131(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False
        End Sub

        ''' <summary>
        ''' Every loading panel style helper in this file sets the same 5 pixel gap between the
        ''' image and the text. The value is repeated in each, so changing the theme's spacing means
        ''' editing every copy.
        ''' </summary>
        Private Sub __BuildControl__control132(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Loading images for the menus, nav bar, news control and page control all point to this
        ''' same file in the theme's Web folder, while the pivot grid uses its own folder.
        ''' </summary>
        Private Sub __BuildControl__control133(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Styles the button-style menu: items are 5 pixels apart, separators are zero pixels high
        ''' and the outer border is removed. CssClass holds two space-separated class names, a plain
        ''' "menuButtons" and a suffixed "menuButtons_Office2010Silver", so both general and
        ''' theme-specific rules can apply.
        ''' </summary>
        Private Function __BuildControl__control128(ByVal ctrl as System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __t As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __t.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __t.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __t.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __t.ItemSpacing = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
            __t.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __t.CssPostfix = "Office2010Silver"
            __t.CssClass = "menuButtons menuButtons_Office2010Silver"
            __t.SeparatorHeight = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            ' Border, root offset, sub-menu item style and loading panel are configured through
            ' helpers, each of which sets only the values listed in its own body.
            __BuildControl__control129(__t.Border)
            __BuildControl__control130(__t.RootItemSubMenuOffset)
            __BuildControl__control131(__t.SubMenuItemStyle)
            __BuildControl__control132(__t.LoadingPanelStyle)
            __BuildControl__control133(__t.LoadingPanelImage)
            Return __t
        End Function

        Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Styles the link-style menu with only stylesheet paths, suffix, one CSS class and loading
        ''' panel settings. Width, separators and spacing are left untouched, unlike the other two
        ''' menus.
        ''' </summary>
        Private Function __BuildControl__control134(ByVal ctrl as System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __t As DevExpress.Web.ASPxMenu.ASPxMenu = CType(ctrl, DevExpress.Web.ASPxMenu.ASPxMenu)
            __t.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __t.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __t.CssPostfix = "Office2010Silver"
            __t.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __t.CssClass = "menuLinks_Office2010Silver"
            __BuildControl__control135(__t.LoadingPanelStyle)
            __BuildControl__control136(__t.LoadingPanelImage)
            Return __t
        End Function

        Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Styles the nav bar with the shared stylesheet paths and suffix plus the common loading
        ''' panel spacing and image; no layout sizes are set.
        ''' </summary>
        Private Function __BuildControl__control137(ByVal ctrl as System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __t As DevExpress.Web.ASPxNavBar.ASPxNavBar = CType(ctrl, DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __t.CssPostfix = "Office2010Silver"
            __t.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __t.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __BuildControl__control138(__t.LoadingPanelStyle)
            __BuildControl__control139(__t.LoadingPanelImage)
            Return __t
        End Function

        ''' <summary>
        ''' A spacing of zero pixels places the item date with no gap.
        ''' </summary>
        Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' A fixed 14 pixel line height keeps news content lines evenly spaced regardless of font
        ''' metrics.
        ''' </summary>
        Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
            __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(14.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The item left panel gets 37 pixels of spacing and, through the padding helper, 3 pixels
        ''' of top padding only; the other sides are not assigned here.
        ''' </summary>
        Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
            __ctrl.Spacing = New System.Web.UI.WebControls.Unit(37.0, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control144(__ctrl.Paddings)
        End Sub

        ''' <summary>
        ''' Dates are shown at the top of each item, and the item's tail is kept with its last word
        ''' rather than allowed to wrap onto its own line.
        ''' </summary>
        Private Sub __BuildControl__control145(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
            __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
            __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
        End Sub

        ''' <summary>
        ''' The back-to-top image is drawn from a sprite CSS class instead of a URL, so it depends
        ''' on the sprite stylesheet that the news control loads.
        ''' </summary>
        Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_ncBackToTop_Office2010Silver"
        End Sub

        Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __BuildControl__control147(__ctrl.SpriteProperties)
        End Sub

        ''' <summary>
        ''' The back-to-top link aligns right with 3 pixels between its image and text.
        ''' </summary>
        Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(3.0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        End Sub

        Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub

        Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The summary is hidden, but its position is still set to Right, so turning Visible on
        ''' later places it on the right without further changes.
        ''' </summary>
        Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
            __ctrl.Visible = false
            __ctrl.Position = DevExpress.Web.ASPxPager.PagerButtonPosition.Right
        End Sub

        ''' <summary>
        ''' The All, Next, Prev, First and Last button helpers share one pattern, Visible true and
        ''' Text set to the empty literal; editing one without the others makes the buttons
        ''' inconsistent.
        ''' </summary>
        Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub

        Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub

        Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub

        Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub

        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub

        ''' <summary>
        ''' CurrentPageNumberFormat "{0}" is a String.Format pattern holding only the number, so
        ''' page 3 renders as "3". The pager is placed both above and below the items, default
        ''' images are on, and then the summary and the five navigation buttons are configured in
        ''' turn.
        ''' </summary>
        Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
            __ctrl.CurrentPageNumberFormat = "{0}"
            __ctrl.ShowDefaultImages = True
            __ctrl.Position = System.Web.UI.WebControls.PagerPosition.TopAndBottom
            __BuildControl__control152(__ctrl.Summary)
            __BuildControl__control153(__ctrl.AllButton)
            __BuildControl__control154(__ctrl.NextPageButton)
            __BuildControl__control155(__ctrl.PrevPageButton)
            __BuildControl__control156(__ctrl.FirstPageButton)
            __BuildControl__control157(__ctrl.LastPageButton)
        End Sub

        ''' <summary>
        ''' Equal red, green and blue values (152, 152, 152) give disabled elements a neutral grey
        ''' foreground.
        ''' </summary>
        Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(152, 152, 152)
        End Sub

        ''' <summary>
        ''' Styles the news control: the pager is justified with zero pixels of pager panel spacing.
        ''' Date, content and left panel styles, item settings, back-to-top image and style, loading
        ''' image and style, pager settings and disabled style are each set by their own helper, in
        ''' that order. None of the helpers read a value another one sets, so their order does not
        ''' change the result.
        ''' </summary>
        Private Function __BuildControl__control140(ByVal ctrl as System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __t As DevExpress.Web.ASPxNewsControl.ASPxNewsControl = CType(ctrl, DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __t.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __t.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Justify
            __t.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __t.CssPostfix = "Office2010Silver"
            __t.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control141(__t.ItemDateStyle)
            __BuildControl__control142(__t.ItemContentStyle)
            __BuildControl__control143(__t.ItemLeftPanelStyle)
            __BuildControl__control145(__t.ItemSettings)
            __BuildControl__control146(__t.BackToTopImage)
            __BuildControl__control148(__t.BackToTopStyle)
            __BuildControl__control149(__t.LoadingPanelImage)
            __BuildControl__control150(__t.LoadingPanelStyle)
            __BuildControl__control151(__t.PagerSettings)
            __BuildControl__control158(__t.DisabledStyle)
            Return __t
        End Function

        ''' <summary>
        ''' The all-sides value of 2 pixels is assigned first and the left and right values after
        ''' it, so the sides end at 5 pixels and the top and bottom at 2 pixels. Swapping the order
        ''' could reset the sides to 2.
        ''' </summary>
        Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(2.0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Tab content gets 12 pixels of padding on every side.
        ''' </summary>
        Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New System.Web.UI.WebControls.Unit(12.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' The content frame is a solid 1 pixel border in the color (134, 139, 145).
        ''' </summary>
        Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(134, 139, 145)
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Content style combines the 12 pixel padding and the solid border helpers above.
        ''' </summary>
        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
            __BuildControl__control162(__ctrl.Paddings)
            __BuildControl__control163(__ctrl.Border)
        End Sub

        Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/Web/Loading.gif"
        End Sub

        ''' <summary>
        ''' Styles the page control: tabs sit with zero spacing between them, the control's own
        ''' padding is 2 by 5 pixels, and its content area gets its own padding and border.
        ''' </summary>
        Private Function __BuildControl__control159(ByVal ctrl as System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __t As DevExpress.Web.ASPxTabControl.ASPxPageControl = CType(ctrl, DevExpress.Web.ASPxTabControl.ASPxPageControl)
            __t.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __t.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __t.CssPostfix = "Office2010Silver"
            __t.TabSpacing = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control160(__t.Paddings)
            __BuildControl__control161(__t.ContentStyle)
            __BuildControl__control164(__t.LoadingPanelStyle)
            __BuildControl__control165(__t.LoadingPanelImage)
            Return __t
        End Function

        ''' <summary>
        ''' Separators get no top padding and 1 pixel of bottom padding.
        ''' </summary>
        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(0.0, System.Web.UI.WebControls.UnitType.Pixel)
            __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(1.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Styles the stand-alone pager with the same "{0}" number format as the news pager, 2
        ''' pixels between items, and the separator padding set by the helper above.
        ''' </summary>
        Private Function __BuildControl__control166(ByVal ctrl as System.Web.UI.Control) As Global.System.Web.UI.Control
            Dim __t As DevExpress.Web.ASPxPager.ASPxPager = CType(ctrl, DevExpress.Web.ASPxPager.ASPxPager)
            __t.CurrentPageNumberFormat = "{0}"
            __t.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __t.CssPostfix = "Office2010Silver"
            __t.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __t.ItemSpacing = New System.Web.UI.WebControls.Unit(2.0, System.Web.UI.WebControls.UnitType.Pixel)
            __BuildControl__control167(__t.SeparatorPaddings)
            Return __t
        End Function

        ''' <summary>
        ''' Unlike the other loading images, the pivot grid's image comes from the theme's PivotGrid
        ''' folder.
        ''' </summary>
        Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/PivotGrid/Loading.gif"
        End Sub

        Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/PivotGrid/pcHBack.png"
        End Sub

        Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Silver/PivotGrid/tvNodeLoading.gif"
        End Sub

        ''' <summary>
        ''' Pivot grid images use the shared sprite stylesheet path plus three explicit image URLs,
        ''' one each for the loading panel, the customization fields background and tree view node
        ''' loading.
        ''' </summary>
        Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Silver/{0}/sprite.css"
            __BuildControl__control170(__ctrl.LoadingPanel)
            __BuildControl__control171(__ctrl.CustomizationFieldsBackground)
            __BuildControl__control172(__ctrl.TreeViewNodeLoadingPanel)
        End Sub

        ''' <summary>
        ''' The page number is shown as the plain number, matching the other pagers in this theme.
        ''' </summary>
        Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
            __ctrl.CurrentPageNumberFormat = "{0}"
        End Sub

        ''' <summary>
        ''' The filter popup window never opens narrower than 200 pixels.
        ''' </summary>
        Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsCustomization)
            __ctrl.FilterPopupWindowMinWidth = New System.Web.UI.WebControls.Unit(200.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridLoadingPanelStyle)
            __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5.0, System.Web.UI.WebControls.UnitType.Pixel)
        End Sub

        ''' <summary>
        ''' Pivot grid styles take the same stylesheet path and suffix as the controls above, and
        ''' their loading panel uses the same 5 pixel image spacing.
        ''' </summary>
        Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Silver/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Silver"
            __BuildControl__control176(__ctrl.LoadingPanel)
        End Sub

        ''' <summary>
        ''' ButtonEditCellSpacing takes a plain integer, not a Unit as the other sizes in this file
        ''' do; zero leaves no space between editor cells.
        ''' </summary>
        Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
            __ctrl.ButtonEditCellSpacing = 0
        End Sub

        #End Region

    End Class

End Namespace
