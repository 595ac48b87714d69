' Sets up an Office2010Blue look for several DevExpress web controls: three ASPxMenu variants, an
' ASPxNavBar, an ASPxNewsControl, an ASPxPageControl and an ASPxPager, plus pivot-grid images,
' options and styles and editor styles. Each Function takes a Control, casts it to its concrete
' DevExpress type, assigns theme paths, the CSS postfix and sizes, then passes nested style or
' settings objects read from that control to small Subs, and returns the instance it was given.
' The Subs keep no shared state, since each writes only to the object passed in and the class
' declares no fields. The theme folder path and postfix are repeated as literal strings across the
' methods, so moving or renaming the theme means editing every copy.
Namespace ASP
Partial Public Class Office2010Blue
    Inherits System.Web.UI.PageTheme
    
    ''' <summary>
    ''' Casts the incoming control to ASPxMenu and gives it a full-width layout: Width and
    ''' SeparatorHeight at 100 percent, ItemAutoWidth off, and separators between root items only.
    ''' It then hands four nested objects to the helpers numbered 130 to 133 and returns the same
    ''' control. A control of another type makes CType throw InvalidCastException, and Nothing casts
    ''' to Nothing, so the first property assignment then raises NullReferenceException.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control129(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        __ctrl.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.ItemAutoWidth = false
        Call __BuildControl__control130(__ctrl.SubMenuStyle)
        Call __BuildControl__control131(__ctrl.RootItemSubMenuOffset)
        Call __BuildControl__control132(__ctrl.LoadingPanelStyle)
        Call __BuildControl__control133(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Zeroes the border width of the BorderWrapper it receives; function 134 applies it to its
    ''' menu's Border.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control135(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Gives the first, last and remaining root items the same -1 X offset, so no root position is
    ''' handled differently; function 134 applies it to RootItemSubMenuOffset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control136(ByVal __ctrl As DevExpress.Web.ASPxMenu.ItemSubMenuOffset)
        __ctrl.X = -1
        __ctrl.LastItemX = -1
        __ctrl.FirstItemX = -1
    End Sub
    
    ''' <summary>
    ''' Turns wrapping off for the submenu items of the menu set up in 134, so a long caption stays
    ''' on one line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control137(ByVal __ctrl As DevExpress.Web.ASPxMenu.MenuItemStyle)
        __ctrl.Wrap = DevExpress.Utils.DefaultBoolean.[False]
    End Sub
    
    ''' <summary>
    ''' The 5px ImageSpacing here recurs in 141, 144, 156 and 170, with a pivot-grid counterpart in
    ''' 182, so a change to the loading panel look has to be repeated in each of them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control138(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' The same Web/Loading.gif URL literal appears again in 142, 145, 155 and 171, while 176
    ''' points to a separate copy in the PivotGrid folder.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control139(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Second menu variant: unlike 129 it sets no width, uses 5px item spacing and zero-height
    ''' separators, and adds theme CSS classes. Its Border, RootItemSubMenuOffset, SubMenuItemStyle
    ''' and loading panel objects go to 135 through 139 in that order, and the same control is
    ''' returned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control134(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.AutoSeparators = DevExpress.Web.ASPxMenu.AutoSeparatorMode.RootOnly
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
        __ctrl.CssPostfix = "Office2010Blue"
        ' Two space-separated class names, so both a generic rule and a theme-specific rule can
        ' match the rendered menu.
        __ctrl.CssClass = "menuButtons menuButtons_Office2010Blue"
        ' Separator height is 0 here against 100 percent in 129, even though AutoSeparators is
        ' RootOnly in both.
        __ctrl.SeparatorHeight = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        Call __BuildControl__control135(__ctrl.Border)
        Call __BuildControl__control136(__ctrl.RootItemSubMenuOffset)
        Call __BuildControl__control137(__ctrl.SubMenuItemStyle)
        Call __BuildControl__control138(__ctrl.LoadingPanelStyle)
        Call __BuildControl__control139(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control141(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control142(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Third and lightest menu variant: theme paths, pop-out images and the single class
    ''' menuLinks_Office2010Blue, then the loading panel through 141 and 142. Width, spacing and
    ''' separators keep whatever values the control already has.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control140(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxMenu.ASPxMenu
        __ctrl = CType(ctrl,DevExpress.Web.ASPxMenu.ASPxMenu)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.ShowPopOutImages = DevExpress.Utils.DefaultBoolean.[True]
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssClass = "menuLinks_Office2010Blue"
        Call __BuildControl__control141(__ctrl.LoadingPanelStyle)
        Call __BuildControl__control142(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control144(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control145(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Applies the theme to an ASPxNavBar: only the postfix, the two CSS paths and the loading
    ''' panel through 144 and 145.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control143(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNavBar.ASPxNavBar
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNavBar.ASPxNavBar)
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        Call __BuildControl__control144(__ctrl.LoadingPanelStyle)
        Call __BuildControl__control145(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Removes spacing around a news item's date; 151 moves that date into the item header.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control147(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineDateStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Fixes the line height of news item content at 14px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control148(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlineContentStyle)
        __ctrl.LineHeight = New System.Web.UI.WebControls.Unit(14, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control150(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Gives the news items' left panel 37px spacing and then passes its Paddings to 150, leaving
    ''' the panel with 37px spacing and 3px top padding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control149(ByVal __ctrl As DevExpress.Web.ASPxHeadline.HeadlinePanelStyle)
        __ctrl.Spacing = New System.Web.UI.WebControls.Unit(37, System.Web.UI.WebControls.UnitType.Pixel)
        Call __BuildControl__control150(__ctrl.Paddings)
    End Sub
    
    ''' <summary>
    ''' Places the item date in the header and keeps the item tail attached to the last word of the
    ''' text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control151(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsItemSettings)
        __ctrl.DateVerticalPosition = DevExpress.Web.ASPxHeadline.DateVerticalPosition.Header
        __ctrl.TailPosition = DevExpress.Web.ASPxHeadline.TailPosition.KeepWithLastWord
    End Sub
    
    ''' <summary>
    ''' The back-to-top image is given no Url; its look comes from this sprite CSS class, reached
    ''' from 146 through 152.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control153(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageSpriteProperties)
        __ctrl.CssClass = "dxWeb_ncBackToTop_Office2010Blue"
    End Sub
    
    ''' <summary>
    ''' Only forwards SpriteProperties to 153 and sets nothing on the image itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control152(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        Call __BuildControl__control153(__ctrl.SpriteProperties)
    End Sub
    
    ''' <summary>
    ''' Right-aligns the back-to-top element and puts 3px between its image and text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control154(ByVal __ctrl As DevExpress.Web.ASPxClasses.BackToTopStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(3, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Right
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control155(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control156(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Position is assigned even though Visible is false, so it matters only if the summary is made
    ''' visible again.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control158(ByVal __ctrl As DevExpress.Web.ASPxPager.SummaryProperties)
        __ctrl.Visible = false
        __ctrl.Position = DevExpress.Web.ASPxPager.PagerButtonPosition.Right
    End Sub
    
    ''' <summary>
    ''' The helpers 159 to 163 have identical bodies, making the button visible with Text set to "",
    ''' and differ only in parameter type; a change to one button must be made in its own helper.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control159(ByVal __ctrl As DevExpress.Web.ASPxPager.AllButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control160(ByVal __ctrl As DevExpress.Web.ASPxPager.NextButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control161(ByVal __ctrl As DevExpress.Web.ASPxPager.PrevButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control162(ByVal __ctrl As DevExpress.Web.ASPxPager.FirstButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control163(ByVal __ctrl As DevExpress.Web.ASPxPager.LastButtonProperties)
        __ctrl.Visible = true
        __ctrl.Text = ""
    End Sub
    
    ''' <summary>
    ''' Pager settings for the news control. As a composite format string, "{0}" renders page 3 as
    ''' just "3". The pager is shown at top and bottom with default images. The six calls that
    ''' follow each write to a different sub-object, so their order carries no dependency.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control157(ByVal __ctrl As DevExpress.Web.ASPxNewsControl.NewsControlPagerSettings)
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.ShowDefaultImages = true
        __ctrl.Position = System.Web.UI.WebControls.PagerPosition.TopAndBottom
        Call __BuildControl__control158(__ctrl.Summary)
        Call __BuildControl__control159(__ctrl.AllButton)
        Call __BuildControl__control160(__ctrl.NextPageButton)
        Call __BuildControl__control161(__ctrl.PrevPageButton)
        Call __BuildControl__control162(__ctrl.FirstPageButton)
        Call __BuildControl__control163(__ctrl.LastPageButton)
    End Sub
    
    ''' <summary>
    ''' FromArgb with three arguments yields an opaque colour with alpha 255. Each component passes
    ''' through Byte first, so a constant outside 0 to 255 is rejected at that conversion.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control164(ByVal __ctrl As DevExpress.Web.ASPxClasses.DisabledStyle)
        __ctrl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(178,Byte),Integer), CType(CType(183,Byte),Integer), CType(CType(189,Byte),Integer))
    End Sub
    
    ''' <summary>
    ''' News control setup: justified pager alignment and no spacing around the pager panel, then
    ''' ten helper calls, 147 to 164, covering date, content and left panel styles, item settings,
    ''' back-to-top image and style, loading panel, pager settings and disabled style, before
    ''' returning the same control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control146(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxNewsControl.ASPxNewsControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxNewsControl.ASPxNewsControl)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        ' The PagerAlign enum comes from the ASPxDataView namespace although the control is an
        ' ASPxNewsControl.
        __ctrl.PagerAlign = DevExpress.Web.ASPxDataView.PagerAlign.Justify
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.PagerPanelSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        Call __BuildControl__control147(__ctrl.ItemDateStyle)
        Call __BuildControl__control148(__ctrl.ItemContentStyle)
        Call __BuildControl__control149(__ctrl.ItemLeftPanelStyle)
        Call __BuildControl__control151(__ctrl.ItemSettings)
        Call __BuildControl__control152(__ctrl.BackToTopImage)
        Call __BuildControl__control154(__ctrl.BackToTopStyle)
        Call __BuildControl__control155(__ctrl.LoadingPanelImage)
        Call __BuildControl__control156(__ctrl.LoadingPanelStyle)
        Call __BuildControl__control157(__ctrl.PagerSettings)
        Call __BuildControl__control164(__ctrl.DisabledStyle)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The general Padding is 2px, while PaddingLeft and PaddingRight carry their own 5px values,
    ''' so the horizontal sides do not take the general value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control166(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingLeft = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingRight = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' 12px padding on all sides of the page control's content area; 167 pairs it with the border
    ''' from 169.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control168(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.Padding = New System.Web.UI.WebControls.Unit(12, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' A 1px solid border in an opaque RGB colour built the same way as in 164.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control169(ByVal __ctrl As DevExpress.Web.ASPxClasses.BorderWrapper)
        __ctrl.BorderColor = System.Drawing.Color.FromArgb(CType(CType(133,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(191,Byte),Integer))
        __ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.Solid
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Combines the padding from 168 and the border from 169 on the content area of the page
    ''' control set up in 165.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control167(ByVal __ctrl As DevExpress.Web.ASPxTabControl.ContentStyle)
        Call __BuildControl__control168(__ctrl.Paddings)
        Call __BuildControl__control169(__ctrl.Border)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control170(ByVal __ctrl As DevExpress.Web.ASPxClasses.LoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control171(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/Web/Loading.gif"
    End Sub
    
    ''' <summary>
    ''' Page control setup: zero tab spacing so adjacent tabs touch, outer paddings through 166,
    ''' content area through 167, and the loading panel through 170 and 171.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control165(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxTabControl.ASPxPageControl
        __ctrl = CType(ctrl,DevExpress.Web.ASPxTabControl.ASPxPageControl)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.TabSpacing = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        Call __BuildControl__control166(__ctrl.Paddings)
        Call __BuildControl__control167(__ctrl.ContentStyle)
        Call __BuildControl__control170(__ctrl.LoadingPanelStyle)
        Call __BuildControl__control171(__ctrl.LoadingPanelImage)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Leaves no space above pager separators and 1px below them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control173(ByVal __ctrl As DevExpress.Web.ASPxClasses.Paddings)
        __ctrl.PaddingTop = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.PaddingBottom = New System.Web.UI.WebControls.Unit(1, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Standalone pager: the same "{0}" page format as 157 and 179, 2px between items, and
    ''' separator paddings through 173. Unlike the other control setups it configures no loading
    ''' panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control172(ByVal ctrl As System.Web.UI.Control) As System.Web.UI.Control
        Dim __ctrl As DevExpress.Web.ASPxPager.ASPxPager
        __ctrl = CType(ctrl,DevExpress.Web.ASPxPager.ASPxPager)
        __ctrl.CurrentPageNumberFormat = "{0}"
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        __ctrl.ItemSpacing = New System.Web.UI.WebControls.Unit(2, System.Web.UI.WebControls.UnitType.Pixel)
        Call __BuildControl__control173(__ctrl.SeparatorPaddings)
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Pivot-grid images come from the PivotGrid folder, not the Web folder used by the other
    ''' loading images.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control176(ByVal __ctrl As DevExpress.Web.ASPxClasses.ImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/PivotGrid/Loading.gif"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control177(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/PivotGrid/pcHBack.png"
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control178(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImageProperties)
        __ctrl.Url = "~/App_Themes/Office2010Blue/PivotGrid/tvNodeLoading.gif"
    End Sub
    
    ''' <summary>
    ''' Sets the sprite sheet path for pivot-grid images and then the URLs of three images: the
    ''' loading panel, the customization fields background and the tree view node loading indicator.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control175(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridImages)
        __ctrl.SpriteCssFilePath = "~/App_Themes/Office2010Blue/{0}/sprite.css"
        Call __BuildControl__control176(__ctrl.LoadingPanel)
        Call __BuildControl__control177(__ctrl.CustomizationFieldsBackground)
        Call __BuildControl__control178(__ctrl.TreeViewNodeLoadingPanel)
    End Sub
    
    ''' <summary>
    ''' The same "{0}" format as the other pagers, so page 3 again shows as "3".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control179(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsPager)
        __ctrl.CurrentPageNumberFormat = "{0}"
    End Sub
    
    ''' <summary>
    ''' The filter popup window can be no narrower than 200px.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control180(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridWebOptionsCustomization)
        __ctrl.FilterPopupWindowMinWidth = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Matches the 5px loading panel image spacing used by the other controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control182(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridLoadingPanelStyle)
        __ctrl.ImageSpacing = New System.Web.UI.WebControls.Unit(5, System.Web.UI.WebControls.UnitType.Pixel)
    End Sub
    
    ''' <summary>
    ''' Pivot-grid styles take the same CSS path and postfix as the controls above, then the loading
    ''' panel spacing through 182.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control181(ByVal __ctrl As DevExpress.Web.ASPxPivotGrid.PivotGridStyles)
        __ctrl.CssFilePath = "~/App_Themes/Office2010Blue/{0}/styles.css"
        __ctrl.CssPostfix = "Office2010Blue"
        Call __BuildControl__control182(__ctrl.LoadingPanel)
    End Sub
    
    ''' <summary>
    ''' ButtonEditCellSpacing is a plain integer, not a Unit like the other spacing values, and is
    ''' set to no spacing here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control183(ByVal __ctrl As DevExpress.Web.ASPxEditors.EditorStyles)
        __ctrl.ButtonEditCellSpacing = 0
    End Sub
End Class
End Namespace
