' Applies the Office2010Black skin to DevExpress web controls within an ASP.NET page theme. Each
' Function takes a plain Control, casts it to one DevExpress type (loading panel, memo, menu, nav
' bar or news control), assigns CSS paths, the class postfix and layout values, and returns the
' same object. Nested settings are handled separately: the Function reads each sub-object (item
' style, sub-menu offset, loading-panel image, pager button and so on) from its property and
' passes it to a small Sub that sets only that object's fields. Every CSS and image path points
' into the App_Themes/Office2010Black folder, and every CssPostfix is Office2010Black. None of
' these builders reads or writes a field of the class.
Option Infer On

Imports System
Imports System.Web.UI
Imports System.Web.UI.WebControls
Namespace ASP
    
    Partial Public Class Office2010Black
        Inherits System.Web.UI.PageTheme
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute marks the method as non-user code, so the debugger steps
        ''' over it by default. The same attribute is on every builder below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control140(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel
            ' CType on a reference of another type throws InvalidCastException, so the caller must
            ' pass an ASPxLoadingPanel. Each builder that follows depends on the same kind of cast
            ' to its own control type.
            __ctrl = CType(ctrl,DevExpress.Web.ASPxLoadingPanel.ASPxLoadingPanel)
            ' The {0} placeholder is kept in the path as given, so the value is a pattern rather
            ' than a single literal file name.
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            ' New Unit(5, UnitType.Pixel) is an absolute 5-pixel length, unlike the percentage
            ' units used by the full-width menu below.
            __ctrl.ImageSpacing = New Unit(5,UnitType.Pixel)
            ' The panel's Image object is passed on for that helper to configure before the
            ' control is returned.
            __BuildControl__control141(__ctrl.Image)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets up a memo editor with the theme's sprite sheet, stylesheet and postfix only. No
        ''' nested style objects are touched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control142(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxEditors.ASPxMemo
            __ctrl = CType(ctrl,DevExpress.Web.ASPxEditors.ASPxMemo)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Called on the ItemStyle of the menu built by __BuildControl__control143. It gives
        ''' pop-out images and drop-down buttons the same 10-pixel gap.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.PopOutImageSpacing = New Unit(10,UnitType.Pixel)
            __ctrl.DropDownButtonSpacing = New Unit(10,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Offsets for that menu's sub-menus: 2 on X for the first item, the last item and the
        ''' rest, while the Y values are not assigned here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control145(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = 2
            __ctrl.LastItemX = 2
            __ctrl.X = 2
        End Sub
        
        ''' <summary>
        ''' Gives the menu's loading panel a 5-pixel image spacing, the same value used for every
        ''' loading panel style in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control146(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New Unit(5,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The app-relative ~ path resolves against the application root, so the GIF must sit in
        ''' the theme's Web folder. All loading-panel image helpers in this class use this same
        ''' file.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Configures a menu that shows separators between all items, root and sub-menu alike. It
        ''' then delegates item style, offset and loading-panel settings to the helpers above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control143(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssPostfix = "Office2010Black"
            ' DefaultBoolean.True sets the value explicitly instead of leaving it at the
            ' DevExpress default.
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.All
            ' The helpers run after the scalar properties are set. Each helper receives the object
            ' returned by the property getter and changes that object's values.
            __BuildControl__control144(__ctrl.ItemStyle)
            __BuildControl__control145(__ctrl.ItemSubMenuOffset)
            __BuildControl__control146(__ctrl.LoadingPanelStyle)
            __BuildControl__control147(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Called on the SubMenuStyle of the full-width menu. A gutter width of 0 pixels leaves no
        ''' gutter column in its sub-menus.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuStyle)
            __ctrl.GutterWidth = New Unit(0,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Root sub-menu offsets for the full-width menu: -1 on X and Y for both the first item and
        ''' the others. This is the opposite sign to the +2 X offset of the first menu, and the last
        ''' item is left unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.FirstItemX = -1
            __ctrl.X = -1
            __ctrl.FirstItemY = -1
            __ctrl.Y = -1
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New Unit(5,UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Builds a menu that stretches to its container: Width and SeparatorHeight are 100
        ''' percent, and separators are drawn only between root items.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control148(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.SeparatorHeight = New Unit(100,UnitType.Percentage)
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __ctrl.Width = New Unit(100,UnitType.Percentage)
            ' With automatic item width turned off, the 100 percent menu width is not shared out
            ' evenly among the items by this setting.
            __ctrl.ItemAutoWidth = False
            ' Sub-menu gutter, root offsets and loading-panel style and image are configured in
            ' this order by four helpers. Each helper writes to a different sub-object.
            __BuildControl__control149(__ctrl.SubMenuStyle)
            __BuildControl__control150(__ctrl.RootItemSubMenuOffset)
            __BuildControl__control151(__ctrl.LoadingPanelStyle)
            __BuildControl__control152(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' A 0-pixel border width is applied to the Border wrapper of the button-style menu, so
        ''' that menu gets no outer border width of its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            __ctrl.BorderWidth = New Unit(0,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Root sub-menu offsets for the button-style menu: -1 on X for the first item, the last
        ''' item and the rest, with Y left unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
            __ctrl.X = -1
            __ctrl.LastItemX = -1
            __ctrl.FirstItemX = -1
        End Sub
        
        ''' <summary>
        ''' Wrap = False applies to that menu's sub-menu items, so their text stays on one line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
            __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.False
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New Unit(5,UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Configures a button-style menu: it adds two CSS classes, 5-pixel spacing between items,
        ''' root-only separators of 0-pixel height, no border, and sub-menu items that do not wrap.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control153(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
            __ctrl.ItemSpacing = New Unit(5,UnitType.Pixel)
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "Office2010Black"
            ' CssClass holds two space-separated class names: a general one and one carrying the
            ' Office2010Black suffix.
            __ctrl.CssClass = "menuButtons menuButtons_Office2010Black"
            __ctrl.SeparatorHeight = New Unit(0,UnitType.Pixel)
            __BuildControl__control154(__ctrl.Border)
            __BuildControl__control155(__ctrl.RootItemSubMenuOffset)
            __BuildControl__control156(__ctrl.SubMenuItemStyle)
            __BuildControl__control157(__ctrl.LoadingPanelStyle)
            __BuildControl__control158(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New Unit(5,UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Configures a link-style menu. Apart from the shared theme paths, it only sets a single
        ''' CSS class and the loading-panel style and image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control159(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
            __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.True
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __ctrl.CssClass = "menuLinks_Office2010Black"
            __BuildControl__control160(__ctrl.LoadingPanelStyle)
            __BuildControl__control161(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New Unit(5,UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        ''' <summary>
        ''' Configures a nav bar with the shared stylesheet, sprite sheet and postfix. It then
        ''' applies the common 5-pixel loading-panel spacing and the Loading.gif image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control162(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar
            __ctrl = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            __BuildControl__control163(__ctrl.LoadingPanelStyle)
            __BuildControl__control164(__ctrl.LoadingPanelImage)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' The news control's item date style gets 0-pixel spacing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
            __ctrl.Spacing = New Unit(0,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Sets a fixed 14-pixel line height for the news item content text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
            __ctrl.LineHeight = New Unit(14,UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.PaddingTop = New Unit(3,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Sets up the left panel of each news item with 37 pixels of spacing and a 3-pixel top
        ''' padding. The padding is set through its own helper on the Paddings object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
            __ctrl.Spacing = New Unit(37,UnitType.Pixel)
            __BuildControl__control169(__ctrl.Paddings)
        End Sub
        
        ''' <summary>
        ''' Places the item date at the top and keeps the item tail attached to the last word of the
        ''' text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
            __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Top
            __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
        End Sub
        
        ''' <summary>
        ''' The back-to-top image comes from a sprite, selected by this CSS class instead of a URL.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control172(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
            __ctrl.CssClass = "dxWeb_ncBackToTop_Office2010Black"
        End Sub
        
        ''' <summary>
        ''' Only the sprite properties of the back-to-top image are set. No Url is assigned here,
        ''' unlike the loading-panel images.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __BuildControl__control172(__ctrl.SpriteProperties)
        End Sub
        
        ''' <summary>
        ''' The back-to-top link is right-aligned, with a 3-pixel gap next to its image.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
            __ctrl.ImageSpacing = New Unit(3,UnitType.Pixel)
            __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control174(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
            __ctrl.Url = "~/App_Themes/Office2010Black/Web/Loading.gif"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
            __ctrl.ImageSpacing = New Unit(5,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' The pager summary is hidden. Its Position is still set to Right, so it has a defined
        ''' place if Visible is turned back on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
            __ctrl.Visible = false
            __ctrl.Position = DevExpress.Web.ASPxPager.PagerButtonPosition.Right
        End Sub
        
        ''' <summary>
        ''' This and the next four helpers follow one pattern for the All, Next, Prev, First and
        ''' Last buttons: each is made visible and its Text is assigned the same literal.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
            __ctrl.Visible = true
            __ctrl.Text = ""
        End Sub
        
        ''' <summary>
        ''' Sets the pager-wide options first. It then passes the summary and each of the five
        ''' navigation buttons to its own helper, in that order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
            ' With the format "{0}", the current page number is shown on its own, so page 3 is
            ' displayed as 3.
            __ctrl.CurrentPageNumberFormat = "{0}"
            __ctrl.ShowDefaultImages = true
            ' TopAndBottom draws the pager both above and below the news items.
            __ctrl.Position = System.Web.UI.WebControls.PagerPosition.TopAndBottom
            __BuildControl__control177(__ctrl.Summary)
            __BuildControl__control178(__ctrl.AllButton)
            __BuildControl__control179(__ctrl.NextPageButton)
            __BuildControl__control180(__ctrl.PrevPageButton)
            __BuildControl__control181(__ctrl.FirstPageButton)
            __BuildControl__control182(__ctrl.LastPageButton)
        End Sub
        
        ''' <summary>
        ''' Sets the pager's base text color to white. The current page number and the page-size
        ''' combo box are set to black by the next helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerStyle)
            __ctrl.ForeColor = System.Drawing.Color.White
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control184(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerTextStyle)
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control186(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerComboBoxStyle)
            __ctrl.ForeColor = System.Drawing.Color.Black
        End Sub
        
        ''' <summary>
        ''' Only the combo box inside the page-size item is styled. The item's own style is
        ''' otherwise left untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control185(ByVal __ctrl As DevExpress.Web.ASPxPager.PagerPageSizeItemStyle)
            __BuildControl__control186(__ctrl.ComboBoxStyle)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control187(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
            ' The three-argument Color.FromArgb makes an opaque color (alpha 255) with red 199,
            ' green 202 and blue 207. Each value goes through a Byte cast, so a value above 255
            ' would throw OverflowException.
            __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(199,Byte),Integer), CType(CType(202,Byte),Integer), CType(CType(207,Byte),Integer))
        End Sub
        
        ''' <summary>
        ''' Configures the news control in one pass: theme paths and pager layout first, then item
        ''' date, content, left panel and settings, back-to-top image and style, loading panel,
        ''' pager settings, pager styles and finally the disabled style.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function __BuildControl__control165(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
            Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
            __ctrl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
            __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Black/{0}/sprite.css"
            ' Justify alignment spreads the pager across its width. PagerPanelSpacing of 0 pixels
            ' then leaves no gap between the pager and the items.
            __ctrl.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Justify
            __ctrl.CssFilePath = "~/App_Themes/Office2010Black/{0}/styles.css"
            __ctrl.CssPostfix = "Office2010Black"
            __ctrl.PagerPanelSpacing = New Unit(0,UnitType.Pixel)
            __BuildControl__control166(__ctrl.ItemDateStyle)
            __BuildControl__control167(__ctrl.ItemContentStyle)
            __BuildControl__control168(__ctrl.ItemLeftPanelStyle)
            __BuildControl__control170(__ctrl.ItemSettings)
            ' BackToTopImage goes to the sprite-based helper, while LoadingPanelImage goes to the
            ' Url-based helper. The two image objects are configured differently.
            __BuildControl__control171(__ctrl.BackToTopImage)
            __BuildControl__control173(__ctrl.BackToTopStyle)
            __BuildControl__control174(__ctrl.LoadingPanelImage)
            __BuildControl__control175(__ctrl.LoadingPanelStyle)
            __BuildControl__control176(__ctrl.PagerSettings)
            __BuildControl__control183(__ctrl.PagerStyle)
            __BuildControl__control184(__ctrl.PagerCurrentPageNumberStyle)
            __BuildControl__control185(__ctrl.PagerPageSizeItemStyle)
            __BuildControl__control187(__ctrl.DisabledStyle)
            Return __ctrl
        End Function
        
        ''' <summary>
        ''' Sets a 2-pixel general padding, then 5-pixel left and right paddings on the same
        ''' Paddings object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control189(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New Unit(2,UnitType.Pixel)
            __ctrl.PaddingLeft = New Unit(5,UnitType.Pixel)
            __ctrl.PaddingRight = New Unit(5,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' A uniform 12-pixel padding is used for the tab content area configured by
        ''' __BuildControl__control190.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control191(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
            __ctrl.Padding = New Unit(12,UnitType.Pixel)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control192(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
            ' This is an opaque color with all three channels at 72. Together with the Solid style
            ' and the 1-pixel width, it draws a single-line border.
            __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer), CType(CType(72,Byte),Integer))
            __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
            __ctrl.BorderWidth = New Unit(1,UnitType.Pixel)
        End Sub
        
        ''' <summary>
        ''' Styles tab control content in two steps: 12-pixel padding first, then a 1-pixel solid
        ''' border. Each step sets a separate sub-object of the ContentStyle.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub __BuildControl__control190(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
            __BuildControl__control191(__ctrl.Paddings)
            __BuildControl__control192(__ctrl.Border)
        End Sub
        
    End Class
    
End Namespace
