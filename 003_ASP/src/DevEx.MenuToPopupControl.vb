' Applies fixed DevEx theme settings to DevExpress web controls in a class deriving from
' PageTheme: two menu variants, a nav bar, a news control, a page control, a pager, a pivot grid
' and a popup control. Each Function takes a Control, casts it to one concrete DevExpress type,
' assigns scalar properties and returns the same instance. It hands sub-objects such as
' LoadingPanelStyle, Paddings or PagerSettings to small Sub helpers, which set one or two values
' on them. The helpers share no state, and every value is a constant written inline. Most controls
' point CssFilePath and SpriteCssFilePath at templates under ~/App_Themes/DevEx, and use
' Web/Loading.gif as the loading image with 5 pixel image spacing.
Imports System.Web.UI
Imports DevExpress.Web.ASPxMenu
Imports DevExpress.Web.ASPxClasses
Imports DevExpress.Web.ASPxNavBar
Imports DevExpress.Web.ASPxClasses.Internal

Namespace ASP
Partial Public Class DevEx
    Inherits System.Web.UI.PageTheme

    ''' <summary>
    ''' Sets a 5 pixel gap for the loading panel's image; the same value is repeated in the loading
    ''' panel helpers of every other control, so a theme-wide change has to touch each copy.
    ''' </summary>
    Private Sub __BuildControl__control134(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    ''' <summary>
    ''' The leading ~ is resolved by ASP.NET against the application root, so the image is looked up
    ''' under App_Themes/DevEx/Web of the running site.
    ''' </summary>
    Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Configures the menu variant whose items are styled as buttons. CType throws
    ''' InvalidCastException if the control is not an ASPxMenu, and a Nothing argument passes the
    ''' cast but fails with NullReferenceException on the first property set. The {0} in both CSS
    ''' paths is stored as written; nothing here formats it.
    ''' </summary>
    Private Function __BuildControl__control130(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        ' Separators are placed between root items only, and SeparatorHeight is set to 0 pixels
        ' further down, unlike the 100 percent used by the other menu builder.
        __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        __ctrl.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "DevEx"
        ' CssClass holds two space-separated class names, so the rules for both menuButtons and
        ' menuButtons_DevEx apply to the rendered element.
        __ctrl.CssClass = "menuButtons menuButtons_DevEx"
        __ctrl.SeparatorHeight = System.Web.UI.WebControls.Unit.Pixel(0)
        ' The nested helpers run after the scalar settings; each receives the object returned by
        ' the property getter and sets values on it directly, so they return nothing.
        Me.__BuildControl__control131(__ctrl.Border)
        Me.__BuildControl__control132(__ctrl.RootItemSubMenuOffset)
        Me.__BuildControl__control133(__ctrl.SubMenuItemStyle)
        Me.__BuildControl__control134(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control135(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Configures the second menu variant, styled as links. It sets no AutoSeparators, ItemSpacing,
    ''' Border or submenu offset, and uses the single class menuLinks_DevEx.
    ''' </summary>
    Private Function __BuildControl__control136(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
        __ctrl.CssPostfix = "DevEx"
        ' Percentage(100) expresses the separator height relative to its container rather than as
        ' a fixed pixel size.
        __ctrl.SeparatorHeight = System.Web.UI.WebControls.Unit.Percentage(100)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssClass = "menuLinks_DevEx"
        Me.__BuildControl__control137(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control138(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    Private Sub __BuildControl__control140(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Configures a nav bar with only the shared theme paths, CSS postfix and loading panel
    ''' settings; no layout values are changed.
    ''' </summary>
    Private Function __BuildControl__control139(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        __ctrl.CssPostfix = "DevEx"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        Me.__BuildControl__control140(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control141(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    Private Sub __BuildControl__control143(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(0)
    End Sub
    
    Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
        __ctrl.LineHeight = System.Web.UI.WebControls.Unit.Pixel(14)
    End Sub
    
    Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = System.Web.UI.WebControls.Unit.Pixel(3)
    End Sub
    
    ''' <summary>
    ''' Gives the news item's left panel 37 pixels of spacing, and through the nested Paddings
    ''' helper a 3 pixel top padding.
    ''' </summary>
    Private Sub __BuildControl__control145(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = System.Web.UI.WebControls.Unit.Pixel(37)
        Me.__BuildControl__control146(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Places the item date at the top and keeps the item tail with the last word of the text.
    ''' </summary>
    Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
        __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
        __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
    End Sub
    
    Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_ncBackToTop_DevEx"
    End Sub
    
    ''' <summary>
    ''' The back-to-top image gets no Url here; only the CSS class of its sprite is assigned,
    ''' through the nested SpriteProperties helper.
    ''' </summary>
    Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Me.__BuildControl__control149(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Aligns the back-to-top element to the right with 3 pixels between its image and its text.
    ''' </summary>
    Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(3)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
    End Sub
    
    Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    ''' <summary>
    ''' Hides the pager summary; its Position is still set to Right, which only shows if Visible is
    ''' later switched back on.
    ''' </summary>
    Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        __ctrl.Visible = false
        __ctrl.Position = DevExpress.Web.ASPxPager.PagerButtonPosition.Right
    End Sub
    
    ''' <summary>
    ''' Shows the All button and overwrites its Text; the four helpers that follow apply the same
    ''' pair to the Next, Prev, First and Last buttons.
    ''' </summary>
    Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    ''' <summary>
    ''' Puts the news pager above the items with a plain {0} page number format and default button
    ''' images, then passes the summary and each of the five buttons to its own helper.
    ''' </summary>
    Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.ShowDefaultImages = true
        __ctrl.Position = System.Web.UI.WebControls.PagerPosition.Top
        Me.__BuildControl__control154(__ctrl.Summary)
        Me.__BuildControl__control155(__ctrl.AllButton)
        Me.__BuildControl__control156(__ctrl.NextPageButton)
        Me.__BuildControl__control157(__ctrl.PrevPageButton)
        Me.__BuildControl__control158(__ctrl.FirstPageButton)
        Me.__BuildControl__control159(__ctrl.LastPageButton)
    End Sub
    
    Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        ' FromArgb with three arguments gives an opaque colour (alpha 255) with red 177, green 177
        ' and blue 184, used as the text colour of the disabled style.
        __ctrl.ForeColor = System.Drawing.Color.FromArgb((CType(177,Integer)), (CType(177,Integer)), (CType(184,Integer)))
    End Sub
    
    ''' <summary>
    ''' Configures the news control: the pager is justified in its panel with 1 pixel of panel
    ''' spacing. Ten helpers then cover the date, content, left panel, item settings, back-to-top
    ''' image and style, loading panel, pager and disabled styles. The date spacing is set to 0 and
    ''' the content line height to 14 pixels.
    ''' </summary>
    Private Function __BuildControl__control142(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Justify
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.PagerPanelSpacing = System.Web.UI.WebControls.Unit.Pixel(1)
        Me.__BuildControl__control143(__ctrl.ItemDateStyle)
        Me.__BuildControl__control144(__ctrl.ItemContentStyle)
        Me.__BuildControl__control145(__ctrl.ItemLeftPanelStyle)
        Me.__BuildControl__control147(__ctrl.ItemSettings)
        Me.__BuildControl__control148(__ctrl.BackToTopImage)
        Me.__BuildControl__control150(__ctrl.BackToTopStyle)
        Me.__BuildControl__control151(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control152(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control153(__ctrl.PagerSettings)
        Me.__BuildControl__control160(__ctrl.DisabledStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The general Padding of 2 pixels is set together with 5 pixel left and right values, so the
    ''' left and right sides carry their own value while top and bottom have only the general one.
    ''' </summary>
    Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = System.Web.UI.WebControls.Unit.Pixel(2)
        __ctrl.PaddingLeft = System.Web.UI.WebControls.Unit.Pixel(5)
        __ctrl.PaddingRight = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = System.Web.UI.WebControls.Unit.Pixel(12)
    End Sub
    
    ''' <summary>
    ''' Draws a 1 pixel solid border in opaque RGB 157, 160, 170 around the tab content area.
    ''' </summary>
    Private Sub __BuildControl__control165(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderColor = System.Drawing.Color.FromArgb((CType(157,Integer)), (CType(160,Integer)), (CType(170,Integer)))
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = System.Web.UI.WebControls.Unit.Pixel(1)
    End Sub
    
    ''' <summary>
    ''' The content area gets 12 pixels of padding on every side plus the border set by the helper
    ''' above.
    ''' </summary>
    Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Me.__BuildControl__control164(__ctrl.Paddings)
        Me.__BuildControl__control165(__ctrl.Border)
    End Sub
    
    Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Configures a page control: the outer control gets the mixed 2 and 5 pixel paddings, while
    ''' the content area gets its own paddings and border, then the usual loading panel settings.
    ''' </summary>
    Private Function __BuildControl__control161(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.CssPostfix = "DevEx"
        Me.__BuildControl__control162(__ctrl.Paddings)
        Me.__BuildControl__control163(__ctrl.ContentStyle)
        Me.__BuildControl__control166(__ctrl.LoadingPanelStyle)
        Me.__BuildControl__control167(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets separator padding to 0 on top and 1 pixel at the bottom; left and right are not
    ''' assigned here.
    ''' </summary>
    Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = System.Web.UI.WebControls.Unit.Pixel(0)
        __ctrl.PaddingBottom = System.Web.UI.WebControls.Unit.Pixel(1)
    End Sub
    
    ''' <summary>
    ''' Configures a stand-alone pager with the same {0} page number format as the news pager, 2
    ''' pixel item spacing and no loading panel settings.
    ''' </summary>
    Private Function __BuildControl__control168(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.ItemSpacing = System.Web.UI.WebControls.Unit.Pixel(2)
        Me.__BuildControl__control169(__ctrl.SeparatorPaddings)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The pivot grid uses its own loading image under PivotGrid, not the Web/Loading.gif used by
    ''' the other controls.
    ''' </summary>
    Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/PivotGrid/Loading.gif"
    End Sub
    
    Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/PivotGrid/pcHBack.png"
    End Sub
    
    Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/PivotGrid/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' On the pivot grid the sprite path is set on Images, and the CSS path and postfix on Styles,
    ''' rather than on the control itself as in the other builders.
    ''' </summary>
    Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        Me.__BuildControl__control172(__ctrl.LoadingPanel)
        Me.__BuildControl__control173(__ctrl.CustomizationFieldsBackground)
        Me.__BuildControl__control174(__ctrl.TreeViewNodeLoadingPanel)
    End Sub
    
    Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsCustomization)
        ' Keeps the pivot grid's filter popup window at a minimum width of 200 pixels.
        __ctrl.FilterPopupWindowMinWidth = System.Web.UI.WebControls.Unit.Pixel(200)
    End Sub
    
    Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridLoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        Me.__BuildControl__control178(__ctrl.LoadingPanel)
    End Sub
    
    Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
        ' ButtonEditCellSpacing takes a plain integer here rather than a Unit, so no Unit.Pixel
        ' call is involved.
        __ctrl.ButtonEditCellSpacing = 0
    End Sub
    
    ''' <summary>
    ''' Configures a pivot grid purely through its option and style sub-objects. No property on the
    ''' grid itself is assigned; images, pager format, filter popup width, styles and editor styles
    ''' each go to one helper.
    ''' </summary>
    Private Function __BuildControl__control170(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPivotGrid.ASPxPivotGrid)
        Me.__BuildControl__control171(__ctrl.Images)
        Me.__BuildControl__control175(__ctrl.OptionsPager)
        Me.__BuildControl__control176(__ctrl.OptionsCustomization)
        Me.__BuildControl__control177(__ctrl.Styles)
        Me.__BuildControl__control179(__ctrl.StylesEditors)
        Return __ctrl
    End Function
    
    Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/DevEx/Web/Loading.gif"
    End Sub
    
    Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = System.Web.UI.WebControls.Unit.Pixel(5)
    End Sub
    
    ''' <summary>
    ''' Configures a popup control with hot tracking switched off, plus the shared theme paths and
    ''' loading panel settings.
    ''' </summary>
    Private Function __BuildControl__control180(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPopupControl.ASPxPopupControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPopupControl.ASPxPopupControl)
        __ctrl.CssFilePath = "~/App_Themes/DevEx/{0}/styles.css"
        __ctrl.CssPostfix = "DevEx"
        __ctrl.SpriteCssFilePath = "~/App_Themes/DevEx/{0}/sprite.css"
        __ctrl.EnableHotTrack = false
        Me.__BuildControl__control181(__ctrl.LoadingPanelImage)
        Me.__BuildControl__control182(__ctrl.LoadingPanelStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Puts 10 pixels before both the pop-out image and the drop-down button of a menu item.
    ''' </summary>
    Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.PopOutImageSpacing = System.Web.UI.WebControls.Unit.Pixel(10)
        __ctrl.DropDownButtonSpacing = System.Web.UI.WebControls.Unit.Pixel(10)
    End Sub
    
    ''' <summary>
    ''' Sets the submenu offset to 2 for the first item, the last item and the rest via X; the
    ''' helper below assigns the identical three values to another ItemSubMenuOffset.
    ''' </summary>
    Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    
    Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.FirstItemX = 2
        __ctrl.LastItemX = 2
        __ctrl.X = 2
    End Sub
    
End Class
End Namespace
